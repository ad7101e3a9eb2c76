''' <summary>
''' Holds one stock requisition as a mutable record. Its header carries identifiers, dates, document
''' numbering, requester text, and approval, rejection and reception flags with their notes, and two
''' nested line types hang off it. The properties read and write their backing fields directly, with
''' no validation, defaulting or cross-field checks, so whatever a caller assigns is exactly what
''' the next reader gets. Product lines go in Detalles as DetalleBE rows and kardex links go in
''' Movimientos as MovimientoBE rows. Both lists start as Nothing and must be assigned before they
''' are enumerated or added to.
''' </summary>
Public Class Requerimiento_Kardex_BE

    Private _IdRequerimiento As Int32
    Private _IdAlmacen As Int32
    Private _IdProveedor As Int32
    Private _IdPersona_cliente As Int32
    Private _IdTipo_Transferencia As Int32
    ''' <summary>
    ''' Date fields that are never assigned hold Date.MinValue, so a reader cannot tell "not given"
    ''' from that value unless callers agree on a rule.
    ''' </summary>
    Private _Fecha_Requerimiento As Date
    Private _Codigo_Documento As String
    ''' <summary>
    ''' Codigo_Documento is free text, but Numero_Serie and Numero_Documento are Int32, so a series
    ''' typed as 001 is stored as 1 and any leading zeros must be restored when the number is
    ''' formatted.
    ''' </summary>
    Private _Numero_Serie As Int32
    Private _Numero_Documento As Int32
    Private _IdPersona As Int32
    Private _Nombre_Solicitante As String
    Private _Centro_Costo As String
    Private _Area_Trabajo As String
    Private _IdAuditoria As Int32
    ''' <summary>
    ''' The Flag_ fields are plain strings, and nothing here stops Flag_Aprobado and Flag_Rechazado
    ''' from both being set. Any exclusivity between approval, rejection and reception has to be
    ''' enforced by whoever fills the object.
    ''' </summary>
    Private _Flag_Aprobado As String
    Private _Fecha_Entrega As Date
    Private _Codigo_Estado As String
    Private _Obs As String
    Private _Tipo_Persona As Int32
    Private _Obs_Aprobado As String
    Private _Flag_Rechazado As String
    Private _Obs_Rechazado As String
    Private _Flag_Recepcionado As String
    Private _Obs_Recepcionado As String
    Private _Obs_ReEnviado As String
    Private _IdProyecto As Int32
    ''' <summary>
    ''' Neither list is created here, so on a new instance both are Nothing, and calling
    ''' Detalles.Add before assigning a list throws NullReferenceException.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    Private _Movimientos As List(Of MovimientoBE)
    ''' <summary>
    ''' These fields are lower case with a leading underscore. Because Visual Basic names are
    ''' case-insensitive, the underscore is what keeps _idlocal_origen from clashing with the
    ''' Idlocal_origen property.
    ''' </summary>
    Private _idlocal_origen As Int32
    Private _idlocal_destino As Int32
    ''' <summary>
    ''' IdAlmacen_origen and IdAlmacen_destino are stored independently of IdAlmacen, and nothing
    ''' copies or compares them, so one record can carry all three with different values.
    ''' </summary>
    Private _idalmacen_origen As Int32
    Private _idalmacen_destino As Int32
    Private _idinterface As Int32
    Private _idtipo_reposicion As Int32
    ''' <summary>
    ''' NroItems is a separate counter, not derived from Detalles.Count. After three rows are added
    ''' to Detalles, NroItems still reads 0 until it is set.
    ''' </summary>
    Private _NroItems As Int32

    Public Property IdRequerimiento() As Int32
        Get
            Return _IdRequerimiento
        End Get
        Set(ByVal value As Int32)
            _IdRequerimiento = value
        End Set
    End Property
    Public Property IdAlmacen() As Int32
        Get
            Return _IdAlmacen
        End Get
        Set(ByVal value As Int32)
            _IdAlmacen = value
        End Set
    End Property
    Public Property IdProveedor() As Int32
        Get
            Return _IdProveedor
        End Get
        Set(ByVal value As Int32)
            _IdProveedor = value
        End Set
    End Property
    Public Property IdPersona_cliente() As Int32
        Get
            Return _IdPersona_cliente
        End Get
        Set(ByVal value As Int32)
            _IdPersona_cliente = value
        End Set
    End Property
    Public Property IdTipo_Transferencia() As Int32
        Get
            Return _IdTipo_Transferencia
        End Get
        Set(ByVal value As Int32)
            _IdTipo_Transferencia = value
        End Set
    End Property
    Public Property Fecha_Requerimiento() As Date
        Get
            Return _Fecha_Requerimiento
        End Get
        Set(ByVal value As Date)
            _Fecha_Requerimiento = value
        End Set
    End Property
    Public Property Codigo_Documento() As String 
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String )
            _Codigo_Documento = value
        End Set
    End Property
    Public Property Numero_Serie() As Int32 
        Get
            Return _Numero_Serie
        End Get
        Set(ByVal value As Int32 )
            _Numero_Serie = value
        End Set
    End Property
    Public Property Numero_Documento() As Int32
        Get
            Return _Numero_Documento
        End Get
        Set(ByVal value As Int32)
            _Numero_Documento = value
        End Set
    End Property
    Public Property IdPersona() As Int32
        Get
            Return _IdPersona
        End Get
        Set(ByVal value As Int32)
            _IdPersona = value
        End Set
    End Property
    Public Property Nombre_Solicitante() As String
        Get
            Return _Nombre_Solicitante
        End Get
        Set(ByVal value As String)
            _Nombre_Solicitante = value
        End Set
    End Property
    Public Property Centro_Costo() As String
        Get
            Return _Centro_Costo
        End Get
        Set(ByVal value As String)
            _Centro_Costo = value
        End Set
    End Property
    Public Property Area_Trabajo() As String
        Get
            Return _Area_Trabajo
        End Get
        Set(ByVal value As String)
            _Area_Trabajo = value
        End Set
    End Property
    Public Property IdAuditoria() As Int32
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Int32)
            _IdAuditoria = value
        End Set
    End Property
    Public Property Flag_Aprobado() As String
        Get
            Return _Flag_Aprobado
        End Get
        Set(ByVal value As String)
            _Flag_Aprobado = value
        End Set
    End Property
    Public Property Fecha_Entrega() As Date
        Get
            Return _Fecha_Entrega
        End Get
        Set(ByVal value As Date)
            _Fecha_Entrega = value
        End Set
    End Property
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property
    Public Property Obs() As String
        Get
            Return _Obs
        End Get
        Set(ByVal value As String)
            _Obs = value
        End Set
    End Property
    Public Property Tipo_Persona() As Int32
        Get
            Return _Tipo_Persona
        End Get
        Set(ByVal value As Int32)
            _Tipo_Persona = value
        End Set
    End Property
    Public Property Obs_Aprobado() As String
        Get
            Return _Obs_Aprobado
        End Get
        Set(ByVal value As String)
            _Obs_Aprobado = value
        End Set
    End Property
    Public Property Flag_Rechazado() As String
        Get
            Return _Flag_Rechazado
        End Get
        Set(ByVal value As String)
            _Flag_Rechazado = value
        End Set
    End Property
    Public Property Obs_Rechazado() As String
        Get
            Return _Obs_Rechazado
        End Get
        Set(ByVal value As String)
            _Obs_Rechazado = value
        End Set
    End Property
    Public Property Flag_Recepcionado() As String
        Get
            Return _Flag_Recepcionado
        End Get
        Set(ByVal value As String)
            _Flag_Recepcionado = value
        End Set
    End Property
    Public Property Obs_Recepcionado() As String
        Get
            Return _Obs_Recepcionado
        End Get
        Set(ByVal value As String)
            _Obs_Recepcionado = value
        End Set
    End Property
    Public Property Obs_ReEnviado() As String
        Get
            Return _Obs_ReEnviado
        End Get
        Set(ByVal value As String)
            _Obs_ReEnviado = value
        End Set
    End Property
    Public Property IdProyecto() As Int32
        Get
            Return _IdProyecto
        End Get
        Set(ByVal value As Int32)
            _IdProyecto = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the stored list itself, so adding or removing rows through it changes
    ''' this requisition's lines directly.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal value As List(Of DetalleBE))
            ' The setter keeps the caller's list reference rather than a copy, so later changes
            ' the caller makes to that list show up here too.
            _Detalles = value 
        End Set
    End Property
    Public Property Movimientos() As List(Of MovimientoBE)
        Get
            Return _Movimientos
        End Get
        Set(ByVal value As List(Of MovimientoBE))
            _Movimientos = value
        End Set
    End Property
    Public Property Idlocal_origen() As Int32
        Get
            Return _idlocal_origen
        End Get
        Set(ByVal value As Int32)
            _idlocal_origen = value
        End Set
    End Property
    Public Property Idlocal_destino() As Int32
        Get
            Return _idlocal_destino
        End Get
        Set(ByVal value As Int32)
            _idlocal_destino = value
        End Set
    End Property
    Public Property IdAlmacen_origen() As Int32
        Get
            Return _idalmacen_origen
        End Get
        Set(ByVal value As Int32)
            _idalmacen_origen = value
        End Set
    End Property
    Public Property IdAlmacen_destino() As Int32
        Get
            Return _idalmacen_destino
        End Get
        Set(ByVal value As Int32)
            _idalmacen_destino = value
        End Set
    End Property
    Public Property Idinterface() As Int32
        Get
            Return _idinterface
        End Get
        Set(ByVal value As Int32)
            _idinterface = value
        End Set
    End Property
    Public Property Idtipo_reposicion() As Int32
        Get
            Return _idtipo_reposicion
        End Get
        Set(ByVal value As Int32)
            _idtipo_reposicion = value
        End Set
    End Property
    Public Property NroItems() As Int32
        Get
            Return _NroItems
        End Get
        Set(ByVal value As Int32)
            _NroItems = value
        End Set
    End Property

    ''' <summary>
    ''' One requested product line. Outside this class it is named
    ''' Requerimiento_Kardex_BE.DetalleBE, and it is a different type from
    ''' TomaInventario_BE.DetalleBE and TransformacionesBE.DetalleBE despite the shared name.
    ''' </summary>
    Public Class DetalleBE
        Private _Codigo_Producto As String
        Private _Cantidad As Decimal
        Private _Partida As String
        ''' <summary>
        ''' Cantidad_Atendida sits beside Cantidad with no bound between them. A line with Cantidad
        ''' 10 can be given Cantidad_Atendida 12 and keeps both values unchanged.
        ''' </summary>
        Private _Cantidad_Atendida As Decimal
        Private _idmaquinaria As Int32

        Public Property Idmaquinaria() As Int32
            Get
                Return _idmaquinaria
            End Get
            Set(ByVal value As Int32)
                _idmaquinaria = value
            End Set
        End Property
        Public Property Codigo_Producto() As String
            Get
                Return _Codigo_Producto
            End Get
            Set(ByVal value As String)
                _Codigo_Producto = value
            End Set
        End Property
        Public Property Cantidad() As Decimal
            Get
                Return _Cantidad
            End Get
            Set(ByVal value As Decimal)
                _Cantidad = value
            End Set
        End Property
        Public Property Partida() As String
            Get
                Return _Partida
            End Get
            Set(ByVal value As String)
                _Partida = value
            End Set
        End Property
        Public Property Cantidad_Atendida() As Decimal
            Get
                Return _Cantidad_Atendida
            End Get
            Set(ByVal value As Decimal)
                _Cantidad_Atendida = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a product code with a kardex id and a Secuencia integer. None of these are checked
    ''' against Detalles or for uniqueness, so matching a movement to its line by Codigo_Producto is
    ''' left to the caller.
    ''' </summary>
    Public Class MovimientoBE
        Private _Codigo_Producto As String
        Private _Secuencia As Int32
        Private _IdKardex As Int32

        Public Property Codigo_Producto() As String
            Get
                Return _Codigo_Producto
            End Get
            Set(ByVal value As String)
                _Codigo_Producto = value
            End Set
        End Property
        Public Property Secuencia() As Int32
            Get
                Return _Secuencia
            End Get
            Set(ByVal value As Int32)
                _Secuencia = value
            End Set
        End Property
        Public Property IdKardex() As Int32
            Get
                Return _IdKardex
            End Get
            Set(ByVal value As Int32)
                _IdKardex = value
            End Set
        End Property

    End Class

End Class
