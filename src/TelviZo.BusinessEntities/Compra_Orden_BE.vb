''' <summary>
''' Carries an order header as plain settable properties, with nested types for its lines
''' (DetalleBE, each holding its own DetalleDistribucionBE list), MovimientoBE rows,
''' CriteriosExterior_BE rows and Avance_BE rows. No member computes, validates or synchronises
''' anything: amounts, taxes, discounts and quantities are stored exactly as assigned, and values
''' repeated between header, lines and child rows (dates, IdOrden copies, project and almacen IDs)
''' are independent copies. The class declares no constructor, so each of its list properties starts
''' as Nothing and has to be assigned before items are added. Callers outside the class own all
''' consistency between fields.
''' </summary>
Public Class Compra_Orden_BE

    ''' <summary>
    ''' One line of the order, reached from outside as Compra_Orden_BE.DetalleBE. Its values are set
    ''' by the caller and kept as given, with no cross-field checks.
    ''' </summary>
    Public Class DetalleBE

        Private _Codigo_Producto As String
        Private _Descripcion_Articulo As String
        Private _Marca As String
        ''' <summary>
        ''' Flag fields are free text: any string, including Nothing, is accepted. Code that
        ''' compares them should handle Nothing as well as the expected flag values.
        ''' </summary>
        Private _Flag_Inafecto As String
        ''' <summary>
        ''' Decimal and Integer fields start at 0, so an unset quantity or price cannot be told
        ''' apart from an explicit zero.
        ''' </summary>
        Private _Cantidad As Decimal
        Private _Precio_Unitario As Decimal
        Private _Porc_Descuento As Decimal
        ''' <summary>
        ''' Precio_Total is stored, not derived. With Cantidad 5, Precio_Unitario 2 and
        ''' Porc_Descuento 10, it still reads 0 until a caller assigns it.
        ''' </summary>
        Private _Precio_Total As Decimal
        ''' <summary>
        ''' Nothing ties Cantidad_Atendida to Cantidad. A line with Cantidad 10 accepts
        ''' Cantidad_Atendida 12 without complaint.
        ''' </summary>
        Private _Cantidad_Atendida As Decimal
        Private _Importe_Ajuste As Decimal
        Private _Obs As String
        Private _Codigo_UniMed As String
        Private _Codigo_Estado As String

        ''' <summary>
        ''' IdSolicitud and Cantidad_Atendida_Solicitud form an independent pair. An IdSolicitud of
        ''' 0 is also the unset default, so 0 cannot mark a real link.
        ''' </summary>
        Private _IdSolicitud As Integer
        Private _Cantidad_Atendida_Solicitud As Decimal

        ''' <summary>
        ''' Same pattern for IdProforma and Cantidad_Atendida_Proforma. These values are kept
        ''' separately from Cantidad_Atendida and are not summed into it.
        ''' </summary>
        Private _IdProforma As Integer
        Private _Cantidad_Atendida_Proforma As Decimal

        ''' <summary>
        ''' Starts as Nothing, because nothing here creates the list. The sum of the distributions'
        ''' Cantidad_Solicitada is not checked against Cantidad: a line with Cantidad 10 and
        ''' distributions of 6 and 3 is kept as is.
        ''' </summary>
        Private _Distribuciones As List(Of DetalleDistribucionBE)
        Private _idalmacen As Integer
        ''' <summary>
        ''' An unset Date reads Date.MinValue rather than Nothing. Check for that value before
        ''' treating it as a real delivery date.
        ''' </summary>
        Private _fecha_entrega As Date
        Private _centro_costo As String
        Private _partida As String
        Private _flag_complementario As String
        Private _cuenta As String
        ''' <summary>
        ''' Independent of _IdSolicitud. Setting one of them leaves the other unchanged.
        ''' </summary>
        Private _numero_solicitud As Integer
        Private _idmquinaria As Integer
        Private _flag_acuerdo As String
        ''' <summary>
        ''' Auto-implemented properties sit alongside the explicit ones and behave the same way:
        ''' plain storage with a hidden backing field.
        ''' </summary>
        Public Property idproyecto As Int32
        Public Property flag_inventario As String

        Public Property Flag_acuerdo() As String
            Get
                Return _flag_acuerdo
            End Get
            Set(ByVal value As String)
                _flag_acuerdo = value
            End Set
        End Property

        ''' <summary>
        ''' The property name is used as it stands, since other code binds to it.
        ''' </summary>
        Public Property Idmquinaria() As Integer
            Get
                Return _idmquinaria
            End Get
            Set(ByVal value As Integer)
                _idmquinaria = value
            End Set
        End Property

        Public Property Numero_solicitud() As Integer
            Get
                Return _numero_solicitud
            End Get
            Set(ByVal value As Integer)
                _numero_solicitud = value
            End Set
        End Property

        Public Property Cuenta() As String
            Get
                Return _cuenta
            End Get
            Set(ByVal value As String)
                _cuenta = value
            End Set
        End Property


        Public Property Flag_complementario() As String
            Get
                Return _flag_complementario
            End Get
            Set(ByVal value As String)
                _flag_complementario = value
            End Set
        End Property

        Public Property Partida() As String
            Get
                Return _partida
            End Get
            Set(ByVal value As String)
                _partida = value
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

        Public Property Descripcion_Articulo() As String
            Get
                Return _Descripcion_Articulo
            End Get
            Set(ByVal value As String)
                _Descripcion_Articulo = value
            End Set
        End Property

        Public Property Marca() As String
            Get
                Return _Marca
            End Get
            Set(ByVal value As String)
                _Marca = value
            End Set
        End Property

        Public Property Flag_Inafecto() As String
            Get
                Return _Flag_Inafecto
            End Get
            Set(ByVal value As String)
                _Flag_Inafecto = value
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

        Public Property Precio_Unitario() As Decimal
            Get
                Return _Precio_Unitario
            End Get
            Set(ByVal value As Decimal)
                _Precio_Unitario = value
            End Set
        End Property

        Public Property Porc_Descuento() As Decimal
            Get
                Return _Porc_Descuento
            End Get
            Set(ByVal value As Decimal)
                _Porc_Descuento = value
            End Set
        End Property

        Public Property Precio_Total() As Decimal
            Get
                Return _Precio_Total
            End Get
            Set(ByVal value As Decimal)
                _Precio_Total = value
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

        Public Property Importe_Ajuste() As Decimal
            Get
                Return _Importe_Ajuste
            End Get
            Set(ByVal value As Decimal)
                _Importe_Ajuste = value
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

        Public Property Codigo_UniMed() As String
            Get
                Return _Codigo_UniMed
            End Get
            Set(ByVal value As String)
                _Codigo_UniMed = value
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

        Public Property IdSolicitud() As Integer
            Get
                Return _IdSolicitud
            End Get
            Set(ByVal value As Integer)
                _IdSolicitud = value
            End Set
        End Property

        Public Property Cantidad_Atendida_Solicitud() As Decimal
            Get
                Return _Cantidad_Atendida_Solicitud
            End Get
            Set(ByVal value As Decimal)
                _Cantidad_Atendida_Solicitud = value
            End Set
        End Property

        Public Property IdProforma() As Integer
            Get
                Return _IdProforma
            End Get
            Set(ByVal value As Integer)
                _IdProforma = value
            End Set
        End Property

        Public Property Cantidad_Atendida_Proforma() As Decimal
            Get
                Return _Cantidad_Atendida_Proforma
            End Get
            Set(ByVal value As Decimal)
                _Cantidad_Atendida_Proforma = value
            End Set
        End Property

        ''' <summary>
        ''' The getter hands back the stored list reference itself, so calling Add on the result
        ''' changes this line's distributions directly. The setter replaces the reference.
        ''' </summary>
        Public Property Distribuciones As List(Of DetalleDistribucionBE)
            Get
                Return _Distribuciones
            End Get
            Set(value As List(Of DetalleDistribucionBE))
                _Distribuciones = value
            End Set
        End Property

        Public Property idalmacen As Integer
            Get
                Return _idalmacen
            End Get
            Set(value As Integer)
                _idalmacen = value
            End Set
        End Property

        Public Property fecha_entrega As Date
            Get
                Return _fecha_entrega
            End Get
            Set(value As Date)
                _fecha_entrega = value
            End Set
        End Property

        Public Property Centro_costo As String
            Get
                Return _centro_costo
            End Get
            Set(value As String)
                _centro_costo = value
            End Set
        End Property

        ''' <summary>
        ''' One distribution row of a line. Its Partida, IdAlmacen, Centro_Costo, IdProyecto and
        ''' Fecha_Entrega are separate from the same-named DetalleBE values and are not filled from
        ''' them.
        ''' </summary>
        Public Class DetalleDistribucionBE

            Private _Secuencia As Integer
            Private _Partida As String
            Private _IdAlmacen As Integer
            Private _Cantidad_Solicitada As Decimal
            Private _Centro_Costo As String
            Private _IdProyecto As Integer
            Private _Fecha_Entrega As Date
            ''' <summary>
            ''' Typed String despite the Id prefix. Compare it as text, not as a number.
            ''' </summary>
            Private _IdCentroGestion As String
            ''' <summary>
            ''' Repeats the product code of the parent line. Nothing copies it from
            ''' DetalleBE.Codigo_Producto, so the caller must set it.
            ''' </summary>
            Private _codigo_producto As String
            Private _importe As Decimal
            ''' <summary>
            ''' Integer, so only whole percentages fit, unlike the Decimal Porcentaje on the header.
            ''' A fractional value needs a conversion, and CInt rounds half to even: 32.5 becomes
            ''' 32.
            ''' </summary>
            Private _porcentaje As Integer

            Public Property Porcentaje As Integer
                Get
                    Return _porcentaje
                End Get
                Set(value As Integer)
                    _porcentaje = value
                End Set
            End Property

            Public Property Importe As Decimal
                Get
                    Return _importe
                End Get
                Set(value As Decimal)
                    _importe = value
                End Set
            End Property

            Public Property Codigo_producto As String
                Get
                    Return _codigo_producto
                End Get
                Set(value As String)
                    _codigo_producto = value
                End Set
            End Property

            ''' <summary>
            ''' Nothing assigns or checks Secuencia. Callers number the distributions themselves,
            ''' and duplicates are accepted.
            ''' </summary>
            Public Property Secuencia() As Integer
                Get
                    Return _Secuencia
                End Get
                Set(ByVal value As Integer)
                    _Secuencia = value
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

            Public Property IdAlmacen() As Integer
                Get
                    Return _IdAlmacen
                End Get
                Set(ByVal value As Integer)
                    _IdAlmacen = value
                End Set
            End Property

            Public Property Cantidad_Solicitada() As Decimal
                Get
                    Return _Cantidad_Solicitada
                End Get
                Set(ByVal value As Decimal)
                    _Cantidad_Solicitada = value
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

            Public Property IdProyecto() As Integer
                Get
                    Return _IdProyecto
                End Get
                Set(ByVal value As Integer)
                    _IdProyecto = value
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

            Public Property IdCentroGestion() As String
                Get
                    Return _IdCentroGestion
                End Get
                Set(ByVal value As String)
                    _IdCentroGestion = value
                End Set
            End Property

        End Class

    End Class

    ''' <summary>
    ''' One criterion row of an order. Its idorden is a separate copy and is not filled from the
    ''' owning order's IdOrden.
    ''' </summary>
    Public Class CriteriosExterior_BE

        Public Property idorden As Int32
        Public Property idcriterio As Int32
        Public Property observacion As String
        ''' <summary>
        ''' Like the other flags, this is unvalidated text.
        ''' </summary>
        Public Property flag_impresion As String

    End Class

    ''' <summary>
    ''' One progress entry of an order. Its porcentaje and importe_total are stored independently,
    ''' and neither is computed from the other or from the order's totals.
    ''' </summary>
    Public Class Avance_BE

        Public Property idorden As Int32
        Public Property fecha As DateTime
        Public Property porcentaje As Decimal
        Public Property importe_total As Decimal
        Public Property obs As String


    End Class

    ''' <summary>
    ''' Identifies a line by value (Codigo_Producto plus Secuencia) rather than by a DetalleBE
    ''' reference, paired with an IdKardex. Matching it to a detail line therefore depends on those
    ''' values agreeing.
    ''' </summary>
    Public Class MovimientoBE

        Private _Codigo_Producto As String
        Private _Secuencia As Integer
        Private _IdKardex As Integer

        Public Property Codigo_Producto() As String
            Get
                Return _Codigo_Producto
            End Get
            Set(ByVal value As String)
                _Codigo_Producto = value
            End Set
        End Property

        Public Property Secuencia() As Integer
            Get
                Return _Secuencia
            End Get
            Set(ByVal value As Integer)
                _Secuencia = value
            End Set
        End Property

        Public Property IdKardex() As Integer
            Get
                Return _IdKardex
            End Get
            Set(ByVal value As Integer)
                _IdKardex = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Integer IDs default to 0, which is what an order that has never been assigned an ID reports.
    ''' </summary>
    Private _IdOrden As Integer
    Private _Numero_Orden As Integer
    Private _IdPersona As Integer
    Private _Tipo_Persona As Integer
    ''' <summary>
    ''' The three header dates default to Date.MinValue. They are unrelated to the per-line and
    ''' per-distribution delivery dates.
    ''' </summary>
    Private _Fecha_Emision As Date
    Private _Fecha_Entrega As Date
    Private _Fecha_Vencimiento As Date
    Private _Codigo_ForPag As String
    Private _Codigo_Moneda As String
    Private _Condicion_Pago As String
    Private _Direccion_Entrega As String
    ''' <summary>
    ''' Defaults to 0. Multiplying by an unset Tipo_Cambio gives 0, and dividing a Decimal by it
    ''' throws DivideByZeroException.
    ''' </summary>
    Private _Tipo_Cambio As Decimal
    ''' <summary>
    ''' Stored as given. No scale (fraction or percent) is enforced here, and changing it does not
    ''' update Importe_Impuesto.
    ''' </summary>
    Private _Porc_Impuesto As Decimal
    ''' <summary>
    ''' Header amounts are plain stored values. For example, setting Importe_SubTotal 100 and
    ''' Importe_Impuesto 18 leaves Importe_Total at 0 until it is assigned too.
    ''' </summary>
    Private _Importe_SubTotal As Decimal
    Private _Importe_Inafecto As Decimal
    Private _Importe_Descuento As Decimal
    Private _Importe_Impuesto As Decimal
    Private _Importe_Total As Decimal
    Private _Observacion As String
    Private _Importe_Ajuste As Decimal
    ''' <summary>
    ''' Free-text flag. Changing it does not recompute any amount.
    ''' </summary>
    Private _Incluye_Impuesto As String
    Private _Local_Exterior As String
    Private _IdAuditoria As Integer
    Private _titulo_uso As String
    Private _Codigo_Estado As String
    Private _Flag_Aprobado As String
    Private _Obs_Aprobado As String
    Private _importe_descuento_global As Decimal
    ''' <summary>
    ''' Starts as Nothing, like _Movimientos. Assign a list before adding lines.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    Private _Movimientos As List(Of MovimientoBE)
    Private _referencia As String
    Private _area_trabajo As String
    Private _usuario_aprobador As String
    Private _flag_comparativo As String
    Private _idproyecto As Integer
    ''' <summary>
    ''' No range check: 0, 13 or negative months are all accepted.
    ''' </summary>
    Private _mes_gasto As Integer

    Public Property idadjuntar As Integer
    Public Property Flag_PreDistribuida As String
    Private _idbandeja As Integer
    Private _usuario_creador As String
    Private _aprobador_multiple As String
    ''' <summary>
    ''' The name is used exactly as declared, since other code binds to it.
    ''' </summary>
    Public Property flag_enviado_torbetor As String

    ''' <summary>
    ''' Decimal at header level, unlike the Integer Porcentaje on DetalleDistribucionBE.
    ''' </summary>
    Public Property Porcentaje As Decimal
    Public Property IdTipo_Costeo_Importacion As Integer
    Public Property IdTipo_Embarque As Integer

    Private _usuario_aprobacion As String

    ''' <summary>
    ''' The backing field _codigo_documento is declared further down. VB resolves class members
    ''' regardless of where they appear in the class.
    ''' </summary>
    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property
    Public Property usuario_aprobacion() As String
        Get
            Return _usuario_aprobacion
        End Get
        Set(ByVal value As String)
            _usuario_aprobacion = value
        End Set
    End Property

    Public Property flag_sin_interface() As String
        Get
            Return _flag_sin_interface
        End Get
        Set(ByVal value As String)
            _flag_sin_interface = value
        End Set
    End Property

    Public Property Aprobador_multiple() As String
        Get
            Return _aprobador_multiple
        End Get
        Set(ByVal value As String)
            _aprobador_multiple = value
        End Set
    End Property

    Public Property Usuario_creador() As String
        Get
            Return _usuario_creador
        End Get
        Set(ByVal value As String)
            _usuario_creador = value
        End Set
    End Property

    Public Property Idbandeja() As Integer
        Get
            Return _idbandeja
        End Get
        Set(ByVal value As Integer)
            _idbandeja = value
        End Set
    End Property

    Public Property Mes_gasto() As Integer
        Get
            Return _mes_gasto
        End Get
        Set(ByVal value As Integer)
            _mes_gasto = value
        End Set
    End Property

    Public Property Idproyecto() As Integer
        Get
            Return _idproyecto
        End Get
        Set(ByVal value As Integer)
            _idproyecto = value
        End Set
    End Property

    Public Property IdOrden() As Integer
        Get
            Return _IdOrden
        End Get
        Set(ByVal value As Integer)
            _IdOrden = value
        End Set
    End Property

    Public Property Numero_Orden() As Integer
        Get
            Return _Numero_Orden
        End Get
        Set(ByVal value As Integer)
            _Numero_Orden = value
        End Set
    End Property

    Public Property IdPersona() As Integer
        Get
            Return _IdPersona
        End Get
        Set(ByVal value As Integer)
            _IdPersona = value
        End Set
    End Property

    Public Property Tipo_Persona() As Integer
        Get
            Return _Tipo_Persona
        End Get
        Set(ByVal value As Integer)
            _Tipo_Persona = value
        End Set
    End Property

    Public Property Fecha_Emision() As Date
        Get
            Return _Fecha_Emision
        End Get
        Set(ByVal value As Date)
            _Fecha_Emision = value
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

    Public Property Fecha_Vencimiento() As Date
        Get
            Return _Fecha_Vencimiento
        End Get
        Set(ByVal value As Date)
            _Fecha_Vencimiento = value
        End Set
    End Property

    Public Property Codigo_ForPag() As String
        Get
            Return _Codigo_ForPag
        End Get
        Set(ByVal value As String)
            _Codigo_ForPag = value
        End Set
    End Property

    Public Property Codigo_Moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(ByVal value As String)
            _Codigo_Moneda = value
        End Set
    End Property

    Public Property Condicion_Pago() As String
        Get
            Return _Condicion_Pago
        End Get
        Set(ByVal value As String)
            _Condicion_Pago = value
        End Set
    End Property

    Public Property Direccion_Entrega() As String
        Get
            Return _Direccion_Entrega
        End Get
        Set(ByVal value As String)
            _Direccion_Entrega = value
        End Set
    End Property

    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal value As Decimal)
            _Tipo_Cambio = value
        End Set
    End Property

    Public Property Porc_Impuesto() As Decimal
        Get
            Return _Porc_Impuesto
        End Get
        Set(ByVal value As Decimal)
            _Porc_Impuesto = value
        End Set
    End Property

    Public Property Importe_SubTotal() As Decimal
        Get
            Return _Importe_SubTotal
        End Get
        Set(ByVal value As Decimal)
            _Importe_SubTotal = value
        End Set
    End Property

    Public Property Importe_Inafecto() As Decimal
        Get
            Return _Importe_Inafecto
        End Get
        Set(ByVal value As Decimal)
            _Importe_Inafecto = value
        End Set
    End Property

    Public Property Importe_Descuento() As Decimal
        Get
            Return _Importe_Descuento
        End Get
        Set(ByVal value As Decimal)
            _Importe_Descuento = value
        End Set
    End Property

    Public Property Importe_Impuesto() As Decimal
        Get
            Return _Importe_Impuesto
        End Get
        Set(ByVal value As Decimal)
            _Importe_Impuesto = value
        End Set
    End Property

    Public Property Importe_Total() As Decimal
        Get
            Return _Importe_Total
        End Get
        Set(ByVal value As Decimal)
            _Importe_Total = value
        End Set
    End Property

    Public Property Observacion() As String
        Get
            Return _Observacion
        End Get
        Set(ByVal value As String)
            _Observacion = value
        End Set
    End Property

    Public Property Importe_Ajuste() As Decimal
        Get
            Return _Importe_Ajuste
        End Get
        Set(ByVal value As Decimal)
            _Importe_Ajuste = value
        End Set
    End Property

    Public Property Incluye_Impuesto() As String
        Get
            Return _Incluye_Impuesto
        End Get
        Set(ByVal value As String)
            _Incluye_Impuesto = value
        End Set
    End Property

    Public Property Local_Exterior() As String
        Get
            Return _Local_Exterior
        End Get
        Set(ByVal value As String)
            _Local_Exterior = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes _NroOrdenOrigen, which is the field declared as _nroordenorigen. VB
    ''' identifiers are case-insensitive, so both spellings name the same field, and adding another
    ''' field that differs only by case would not compile.
    ''' </summary>
    Public Property NroOrdenOrigen() As String
        Get
            Return _NroOrdenOrigen
        End Get
        Set(ByVal value As String)
            _NroOrdenOrigen = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from IdOrden. Setting one of them does not change the other.
    ''' </summary>
    Public Property IdOrden_Origen() As Integer
        Get
            Return _IdOrden_Origen
        End Get
        Set(ByVal value As Integer)
            _IdOrden_Origen = value
        End Set
    End Property

    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property

    Public Property titulo_uso() As String
        Get
            Return _titulo_uso
        End Get
        Set(ByVal value As String)
            _titulo_uso = value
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

    Public Property Flag_Aprobado() As String
        Get
            Return _Flag_Aprobado
        End Get
        Set(ByVal value As String)
            _Flag_Aprobado = value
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

    ''' <summary>
    ''' Kept apart from Importe_Descuento and from the per-line Porc_Descuento. None of these is
    ''' derived from the others.
    ''' </summary>
    Public Property Importe_descuento_global() As Decimal
        Get
            Return _importe_descuento_global
        End Get
        Set(ByVal value As Decimal)
            _importe_descuento_global = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored list reference, so changes made through it affect this order directly.
    ''' Assigning replaces the list without merging it into the existing one.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal value As List(Of DetalleBE))
            _Detalles = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until assigned. Its MovimientoBE rows refer to lines only through product code and
    ''' sequence.
    ''' </summary>
    Public Property Movimientos() As List(Of MovimientoBE)
        Get
            Return _Movimientos
        End Get
        Set(ByVal value As List(Of MovimientoBE))
            _Movimientos = value
        End Set
    End Property

    Public Property referencia As String
        Get
            Return _referencia
        End Get
        Set(value As String)
            _referencia = value
        End Set
    End Property

    Public Property area_trabajo As String
        Get
            Return _area_trabajo
        End Get
        Set(value As String)
            _area_trabajo = value
        End Set
    End Property

    Public Property Usuario_aprobador As String
        Get
            Return _usuario_aprobador
        End Get
        Set(value As String)
            _usuario_aprobador = value
        End Set
    End Property

    Public Property Flag_comparativo As String
        Get
            Return _flag_comparativo
        End Get
        Set(value As String)
            _flag_comparativo = value
        End Set
    End Property

    ''' <summary>
    ''' Typed as IList, so an array can be assigned here. Calling Add on an array throws
    ''' NotSupportedException.
    ''' </summary>
    Public Property criterios As IList(Of CriteriosExterior_BE)

    Public Property avances As IList(Of Avance_BE)

    ''' <summary>
    ''' The retention and perception values are stored independently. With porc_retencion 3 and
    ''' Importe_Total 1000, importe_retencion still reads 0 until a caller sets it.
    ''' </summary>
    Public Property porc_retencion As Decimal

    Public Property importe_retencion As Decimal

    Public Property importe_percepcion As Decimal

    Private _nroordenorigen As String
    Private _IdOrden_Origen As Integer
    Private _codigo_documento As String
    Private _flag_sin_interface As String
    Private _solicitante As String

    Public Property Solicitante As String
        Get
            Return _solicitante
        End Get
        Set(value As String)
            _solicitante = value
        End Set
    End Property

    Private _flag_complementaria As String
    ''' <summary>
    ''' Header-level flag, separate from DetalleBE.Flag_complementario. Neither value is copied into
    ''' the other.
    ''' </summary>
    Public Property flag_complementaria As String
        Get
            Return _flag_complementaria
        End Get
        Set(value As String)
            _flag_complementaria = value
        End Set
    End Property
End Class
