' Defines a plain data holder for a purchase request, nested three levels deep: the request keeps
' its lines in Detalles, and each line keeps its shares in Distribuciones. Outside code names the
' nested types as Compra_Solicitud_BE.DetalleBE and
' Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE. Every property reads and writes only its
' own private backing field, and no member reads another, so properties may be set in any order.
' There are no constructors, so fields start at their type defaults: 0 for Integer and Decimal,
' Nothing for String and List, and the Date default for dates.
Imports System.Collections.Generic
''' <summary>
''' A purchase request header with its lines in Detalles. Each line can be split further through
''' Distribuciones. Values are stored as given, with no validation.
''' </summary>
Public Class Compra_Solicitud_BE
  ''' <summary>
  ''' IdSolicitud and Numero_Solicitud are two separate Integers that nothing links. Both read 0
  ''' until assigned.
  ''' </summary>
  Private _IdSolicitud As Integer
  Public Property IdSolicitud() As Integer
    Get
      Return Me._IdSolicitud
    End Get
    Set(ByVal value As Integer)
      Me._IdSolicitud = value
    End Set
  End Property
  Private _Numero_Solicitud As Integer
  Public Property Numero_Solicitud() As Integer
    Get
      Return Me._Numero_Solicitud
    End Get
    Set(ByVal value As Integer)
      Me._Numero_Solicitud = value
    End Set
  End Property
  ''' <summary>
  ''' IdPersona is stored as given and reads 0 until set. Nothing ties it to the per-line
  ''' IdPersona_Proveedor_Ref.
  ''' </summary>
  Private _IdPersona As Integer
  Public Property IdPersona() As Integer
    Get
      Return Me._IdPersona
    End Get
    Set(ByVal value As Integer)
      Me._IdPersona = value
    End Set
  End Property
  ''' <summary>
  ''' An Integer code with no range check here.
  ''' </summary>
  Private _Tipo_Persona As Integer
  Public Property Tipo_Persona() As Integer
    Get
      Return Me._Tipo_Persona
    End Get
    Set(ByVal value As Integer)
      Me._Tipo_Persona = value
    End Set
  End Property
  ''' <summary>
  ''' Date is a value type, so an unset date holds the Date default rather than Nothing. Nothing
  ''' orders Fecha_Solicitud against Fecha_entrega, and neither is tied to the per-line
  ''' Fecha_Entrega values.
  ''' </summary>
  Private _Fecha_Solicitud As Date
  Public Property Fecha_Solicitud() As Date
    Get
      Return Me._Fecha_Solicitud
    End Get
    Set(ByVal value As Date)
      Me._Fecha_Solicitud = value
    End Set
  End Property
  Private _Fecha_entrega As Date
  Public Property Fecha_entrega() As Date
    Get
      Return Me._Fecha_entrega
    End Get
    Set(ByVal value As Date)
      Me._Fecha_entrega = value
    End Set
  End Property
  ''' <summary>
  ''' String fields start as Nothing, so calling an instance method such as Trim on one that was
  ''' never set throws NullReferenceException.
  ''' </summary>
  Private _Observacion As String
  Public Property Observacion() As String
    Get
      Return Me._Observacion
    End Get
    Set(ByVal value As String)
      Me._Observacion = value
    End Set
  End Property
  ''' <summary>
  ''' Codigo_Estado holds any text and is never derived from the approval, rejection or reception
  ''' flags. It is also separate from each line's Codigo_estado.
  ''' </summary>
  Private _Codigo_Estado As String
  Public Property Codigo_Estado() As String
    Get
      Return Me._Codigo_Estado
    End Get
    Set(ByVal value As String)
      Me._Codigo_Estado = value
    End Set
  End Property
  ''' <summary>
  ''' Flag_Aprobado, Flag_Rechazado and Flag_Recepcionado are independent strings, and nothing
  ''' stops more than one of them from being set at once. Each has its own observation field.
  ''' </summary>
  Private _Flag_Aprobado As String
  Public Property Flag_Aprobado() As String
    Get
      Return Me._Flag_Aprobado
    End Get
    Set(ByVal value As String)
      Me._Flag_Aprobado = value
    End Set
  End Property
  ''' <summary>
  ''' IdAuditoria sits among the approval members but is its own Integer, and none of them reads or
  ''' updates it.
  ''' </summary>
  Private _IdAuditoria As Integer
  Public Property IdAuditoria() As Integer
    Get
      Return Me._IdAuditoria
    End Get
    Set(ByVal value As Integer)
      Me._IdAuditoria = value
    End Set
  End Property
  ''' <summary>
  ''' Obs_Aprobado is stored whether or not Flag_Aprobado is set, and setting one leaves the other
  ''' unchanged.
  ''' </summary>
  Private _Obs_Aprobado As String
  Public Property Obs_Aprobado() As String
    Get
      Return Me._Obs_Aprobado
    End Get
    Set(ByVal value As String)
      Me._Obs_Aprobado = value
    End Set
  End Property
  Private _Flag_Rechazado As String
  Public Property Flag_Rechazado() As String
    Get
      Return Me._Flag_Rechazado
    End Get
    Set(ByVal value As String)
      Me._Flag_Rechazado = value
    End Set
  End Property
  Private _Obs_Rechazado As String
  Public Property Obs_Rechazado() As String
    Get
      Return Me._Obs_Rechazado
    End Get
    Set(ByVal value As String)
      Me._Obs_Rechazado = value
    End Set
  End Property
  Private _Flag_Recepcionado As String
  Public Property Flag_Recepcionado() As String
    Get
      Return Me._Flag_Recepcionado
    End Get
    Set(ByVal value As String)
      Me._Flag_Recepcionado = value
    End Set
  End Property
  Private _Obs_Recepcionado As String
  Public Property Obs_Recepcionado() As String
    Get
      Return Me._Obs_Recepcionado
    End Get
    Set(ByVal value As String)
      Me._Obs_Recepcionado = value
    End Set
  End Property
  ''' <summary>
  ''' Obs_ReEnviado is the only observation field without a companion flag property.
  ''' </summary>
  Private _Obs_ReEnviado As String
  Public Property Obs_ReEnviado() As String
    Get
      Return Me._Obs_ReEnviado
    End Get
    Set(ByVal value As String)
      Me._Obs_ReEnviado = value
    End Set
  End Property
  ''' <summary>
  ''' Codigo_moneda and Tipo_cambio are stored side by side, but no member converts amounts with
  ''' them. Precio_Referencial, Importe_total and Importe keep whatever figures the caller puts in.
  ''' </summary>
  Private _codigo_moneda As String
  Public Property Codigo_moneda() As String
    Get
      Return Me._codigo_moneda
    End Get
    Set(ByVal value As String)
      Me._codigo_moneda = value
    End Set
  End Property
  ''' <summary>
  ''' Area_trabajo and Titulo_uso are free text, with no length or content check.
  ''' </summary>
  Private _area_trabajo As String
  Public Property Area_trabajo() As String
    Get
      Return Me._area_trabajo
    End Get
    Set(ByVal value As String)
      Me._area_trabajo = value
    End Set
  End Property
  Private _titulo_uso As String
  Public Property Titulo_uso() As String
    Get
      Return Me._titulo_uso
    End Get
    Set(ByVal value As String)
      Me._titulo_uso = value
    End Set
  End Property
  ''' <summary>
  ''' Defaults to 0 when never set. A Decimal division by it then throws DivideByZeroException.
  ''' </summary>
  Private _tipo_cambio As Decimal
  Public Property Tipo_cambio() As Decimal
    Get
      Return Me._tipo_cambio
    End Get
    Set(ByVal value As Decimal)
      Me._tipo_cambio = value
    End Set
  End Property
  ''' <summary>
  ''' Usuario_creacion and Usuario_aprobador are independent strings. Nothing compares them, so both
  ''' may hold the same value.
  ''' </summary>
  Private _usuario_creacion As String
  Public Property Usuario_creacion() As String
    Get
      Return Me._usuario_creacion
    End Get
    Set(ByVal value As String)
      Me._usuario_creacion = value
    End Set
  End Property
  Private _usuario_aprobador As String
  Public Property Usuario_aprobador() As String
    Get
      Return Me._usuario_aprobador
    End Get
    Set(ByVal value As String)
      Me._usuario_aprobador = value
    End Set
  End Property
  ''' <summary>
  ''' The project appears on the header and on each distribution, but not on DetalleBE. Idproyecto
  ''' is not copied to the distributions' IdProyecto.
  ''' </summary>
  Private _idproyecto As Integer
  Public Property Idproyecto() As Integer
    Get
      Return Me._idproyecto
    End Get
    Set(ByVal value As Integer)
      Me._idproyecto = value
    End Set
  End Property
  ''' <summary>
  ''' Idmodulo is an Integer stored as given, reading 0 until set.
  ''' </summary>
  Private _idmodulo As Integer
  Public Property Idmodulo() As Integer
    Get
      Return Me._idmodulo
    End Get
    Set(ByVal value As Integer)
      Me._idmodulo = value
    End Set
  End Property
  ''' <summary>
  ''' Nothing until assigned. The setter keeps the caller's list rather than a copy.
  ''' </summary>
  Private _Detalles As List(Of DetalleBE)
  ''' <summary>
  ''' The getter hands back the stored list itself, so Add or Remove on the returned list changes
  ''' this request's lines. A For Each over it throws NullReferenceException while it is still
  ''' Nothing.
  ''' </summary>
  Public Property Detalles() As List(Of DetalleBE)
    Get
      Return Me._Detalles
    End Get
    Set(ByVal value As List(Of DetalleBE))
      Me._Detalles = value
    End Set
  End Property
  ''' <summary>
  ''' One requested item. IdAlmacen, Centro_costo and Fecha_Entrega here sit alongside the same
  ''' fields in each distribution, and nothing keeps the two levels in agreement.
  ''' </summary>
  Public Class DetalleBE
    ''' <summary>
    ''' Codigo_Producto and Descripcion_Articulo are set separately. The description is not looked
    ''' up from the code.
    ''' </summary>
    Private _Codigo_Producto As String
    Public Property Codigo_Producto() As String
      Get
        Return Me._Codigo_Producto
      End Get
      Set(ByVal value As String)
        Me._Codigo_Producto = value
      End Set
    End Property
    Private _Descripcion_Articulo As String
    Public Property Descripcion_Articulo() As String
      Get
        Return Me._Descripcion_Articulo
      End Get
      Set(ByVal value As String)
        Me._Descripcion_Articulo = value
      End Set
    End Property
    Private _idAlmacen As Integer
    Public Property IdAlmacen() As Integer
      Get
        Return Me._idAlmacen
      End Get
      Set(ByVal value As Integer)
        Me._idAlmacen = value
      End Set
    End Property
    Private _Marca As String
    Public Property Marca() As String
      Get
        Return Me._Marca
      End Get
      Set(ByVal value As String)
        Me._Marca = value
      End Set
    End Property
    ''' <summary>
    ''' Flag_InAfecto is a string flag that no member reads, so it does not change Importe_total or
    ''' Precio_Referencial.
    ''' </summary>
    Private _Flag_InAfecto As String
    Public Property Flag_InAfecto() As String
      Get
        Return Me._Flag_InAfecto
      End Get
      Set(ByVal value As String)
        Me._Flag_InAfecto = value
      End Set
    End Property
    ''' <summary>
    ''' Cantidad_Solicitada, Cantidad_Proforma and Cantidad_Atendida are separate stored
    ''' quantities. No member limits one by another or updates one when another changes.
    ''' </summary>
    Private _Cantidad_Solicitada As Decimal
    Public Property Cantidad_Solicitada() As Decimal
      Get
        Return Me._Cantidad_Solicitada
      End Get
      Set(ByVal value As Decimal)
        Me._Cantidad_Solicitada = value
      End Set
    End Property
    Private _Obs_Item As String
    Public Property Obs_Item() As String
      Get
        Return Me._Obs_Item
      End Get
      Set(ByVal value As String)
        Me._Obs_Item = value
      End Set
    End Property
    ''' <summary>
    ''' Codigo_UniMed is a String and Codigo_Presentacion an Integer, so the two codes are compared
    ''' and stored differently.
    ''' </summary>
    Private _Codigo_UniMed As String
    Public Property Codigo_UniMed() As String
      Get
        Return Me._Codigo_UniMed
      End Get
      Set(ByVal value As String)
        Me._Codigo_UniMed = value
      End Set
    End Property
    Private _Codigo_Presentacion As Integer
    Public Property Codigo_Presentacion() As Integer
      Get
        Return Me._Codigo_Presentacion
      End Get
      Set(ByVal value As Integer)
        Me._Codigo_Presentacion = value
      End Set
    End Property
    ''' <summary>
    ''' Precio_Referencial is not multiplied into Importe_total. For 10 units at 2.50, Importe_total
    ''' stays 0 unless the caller sets it to 25.00.
    ''' </summary>
    Private _Precio_Referencial As Decimal
    Public Property Precio_Referencial() As Decimal
      Get
        Return Me._Precio_Referencial
      End Get
      Set(ByVal value As Decimal)
        Me._Precio_Referencial = value
      End Set
    End Property
    ''' <summary>
    ''' IdPersona_Proveedor_Ref is per line, so lines of one request can carry different values,
    ''' each independent of the header's IdPersona.
    ''' </summary>
    Private _IdPersona_Proveedor_Ref As Integer
    Public Property IdPersona_Proveedor_Ref() As Integer
      Get
        Return Me._IdPersona_Proveedor_Ref
      End Get
      Set(ByVal value As Integer)
        Me._IdPersona_Proveedor_Ref = value
      End Set
    End Property
    Private _Cantidad_Proforma As Decimal
    Public Property Cantidad_Proforma() As Decimal
      Get
        Return Me._Cantidad_Proforma
      End Get
      Set(ByVal value As Decimal)
        Me._Cantidad_Proforma = value
      End Set
    End Property
    Private _Cantidad_Atendida As Decimal
    Public Property Cantidad_Atendida() As Decimal
      Get
        Return Me._Cantidad_Atendida
      End Get
      Set(ByVal value As Decimal)
        Me._Cantidad_Atendida = value
      End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned, like Detalles. Nothing checks that the distributions' quantities,
    ''' percentages or amounts add up to this line's values.
    ''' </summary>
    Private _Distribuciones As List(Of DetalleDistribucionBE)
    ''' <summary>
    ''' As with Detalles, the getter returns the stored list itself, so changes made through it show
    ''' up on this line.
    ''' </summary>
    Public Property Distribuciones() As List(Of DetalleDistribucionBE)
      Get
        Return Me._Distribuciones
      End Get
      Set(ByVal value As List(Of DetalleDistribucionBE))
        Me._Distribuciones = value
      End Set
    End Property
    Private _centro_costo As String
    Public Property Centro_costo() As String
      Get
        Return Me._centro_costo
      End Get
      Set(ByVal value As String)
        Me._centro_costo = value
      End Set
    End Property
    ''' <summary>
    ''' Importe_total is stored, not calculated, so it can disagree with Cantidad_Solicitada times
    ''' Precio_Referencial and with the sum of the distributions' Importe values.
    ''' </summary>
    Private _importe_total As Decimal
    Public Property Importe_total() As Decimal
      Get
        Return Me._importe_total
      End Get
      Set(ByVal value As Decimal)
        Me._importe_total = value
      End Set
    End Property
    Private _Fecha_Entrega As Date
    Public Property Fecha_Entrega() As Date
      Get
        Return Me._Fecha_Entrega
      End Get
      Set(ByVal value As Date)
        Me._Fecha_Entrega = value
      End Set
    End Property

    ''' <summary>
    ''' The line's Codigo_estado is independent of the header's Codigo_Estado, so one line can hold
    ''' a different status from its request.
    ''' </summary>
    Private _codigo_estado As String
    Public Property Codigo_estado() As String
      Get
        Return Me._codigo_estado
      End Get
      Set(ByVal value As String)
        Me._codigo_estado = value
      End Set
    End Property

    ''' <summary>
    ''' Partida exists both here and on each distribution. Setting it on the line does not reach the
    ''' distributions, and the reverse is also true.
    ''' </summary>
    Private _partida As String

    Public Property Partida() As String
      Get
        Return Me._partida
      End Get
      Set(ByVal value As String)
        Me._partida = value
      End Set
    End Property

    ''' <summary>
    ''' Cuenta exists only at line level, so every distribution of a line has no account of its own.
    ''' </summary>
    Private _cuenta As String
    Public Property Cuenta() As String
      Get
        Return Me._cuenta
      End Get
      Set(ByVal value As String)
        Me._cuenta = value
      End Set
    End Property

    ''' <summary>
    ''' Tipo_compra is an Integer code kept without a range check and read by no member here.
    ''' </summary>
    Private _tipo_compra As Integer

    Public Property Tipo_compra() As Integer
      Get
        Return Me._tipo_compra
      End Get
      Set(ByVal value As Integer)
        Me._tipo_compra = value
      End Set
    End Property

    ''' <summary>
    ''' One share of a request line, numbered within the line by Secuencia. Nothing here checks
    ''' that Secuencia is unique.
    ''' </summary>
    Public Class DetalleDistribucionBE
      ''' <summary>
      ''' Secuencia reads 0 until set, so distributions that are never numbered all share 0.
      ''' </summary>
      Private _Secuencia As Integer
      Public Property Secuencia() As Integer
        Get
          Return Me._Secuencia
        End Get
        Set(ByVal value As Integer)
          Me._Secuencia = value
        End Set
      End Property
      ''' <summary>
      ''' This Partida belongs to one share and may differ from the owning line's Partida.
      ''' </summary>
      Private _Partida As String
      Public Property Partida() As String
        Get
          Return Me._Partida
        End Get
        Set(ByVal value As String)
          Me._Partida = value
        End Set
      End Property
      Private _IdAlmacen As Integer
      Public Property IdAlmacen() As Integer
        Get
          Return Me._IdAlmacen
        End Get
        Set(ByVal value As Integer)
          Me._IdAlmacen = value
        End Set
      End Property
      Private _Cantidad_Solicitada As Decimal
      Public Property Cantidad_Solicitada() As Decimal
        Get
          Return Me._Cantidad_Solicitada
        End Get
        Set(ByVal value As Decimal)
          Me._Cantidad_Solicitada = value
        End Set
      End Property
      Private _Centro_Costo As String
      Public Property Centro_Costo() As String
        Get
          Return Me._Centro_Costo
        End Get
        Set(ByVal value As String)
          Me._Centro_Costo = value
        End Set
      End Property
      ''' <summary>
      ''' IdProyecto on a share is separate from the header's Idproyecto. Shares of one line can
      ''' name different projects.
      ''' </summary>
      Private _IdProyecto As Integer
      Public Property IdProyecto() As Integer
        Get
          Return Me._IdProyecto
        End Get
        Set(ByVal value As Integer)
          Me._IdProyecto = value
        End Set
      End Property
      Private _Fecha_Entrega As Date
      Public Property Fecha_Entrega() As Date
        Get
          Return Me._Fecha_Entrega
        End Get
        Set(ByVal value As Date)
          Me._Fecha_Entrega = value
        End Set
      End Property
      ''' <summary>
      ''' IdCentroGestion is a String, unlike the Integer identifiers around it, and it is stored
      ''' separately from Centro_Costo.
      ''' </summary>
      Private _IdCentroGestion As String
      Public Property IdCentroGestion() As String
        Get
          Return Me._IdCentroGestion
        End Get
        Set(ByVal value As String)
          Me._IdCentroGestion = value
        End Set
      End Property

      ''' <summary>
      ''' An Integer holds whole percentages only, so a share such as 33.5 cannot be held exactly.
      ''' The order distribution entity uses Decimal for its percentage.
      ''' </summary>
      Private _porcentaje As Integer

      ''' <summary>
      ''' Under Option Strict Off, assigning a Decimal such as 32.5 converts with banker's rounding
      ''' and stores 32. Under Option Strict On, that assignment does not compile without an
      ''' explicit conversion.
      ''' </summary>
      Public Property Porcentaje() As Integer
        Get
          Return Me._porcentaje
        End Get
        Set(ByVal value As Integer)
          Me._porcentaje = value
        End Set
      End Property

      ''' <summary>
      ''' Stored independently of Porcentaje, so setting one never changes the other.
      ''' </summary>
      Private _importe As Decimal

      ''' <summary>
      ''' Importe is not derived from Porcentaje and the line's Importe_total. For a 25 percent
      ''' share of 200.00, the caller must store 50.00 here.
      ''' </summary>
      Public Property Importe() As Decimal
        Get
          Return Me._importe
        End Get
        Set(ByVal value As Decimal)
          Me._importe = value
        End Set
      End Property


      ''' <summary>
      ''' Repeats the owning line's Codigo_Producto, and nothing copies it over automatically.
      ''' </summary>
      Private _codigo_producto As String

      Public Property Codigo_producto() As String
        Get
          Return Me._codigo_producto
        End Get
        Set(ByVal value As String)
          Me._codigo_producto = value
        End Set
      End Property
    End Class
  End Class
End Class
