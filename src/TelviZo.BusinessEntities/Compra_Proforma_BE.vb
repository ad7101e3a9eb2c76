' Plain mutable containers for a proforma record. The outer class holds header values and two
' lists, one of header-level lines and one of ProveedorBE entries. Each ProveedorBE has its own
' Detalles list, which uses a separate nested line type. A third nested type refers to a proforma
' only by an Integer id. Every property is a bare get/set over a private field, with no
' validation, defaults or computation, so any totals, taxes or agreement between the lists must
' come from the code that fills these objects.
Imports System.Collections.Generic
Imports System
''' <summary>
''' A new instance starts with its Integer and Decimal fields at 0, its strings and lists at
''' Nothing, and Fecha and Deadline at Date.MinValue, so a zero or minimum value cannot be told
''' apart from a value that was never set.
''' </summary>
Public Class Compra_Proforma_BE
  Private _IdProforma As Integer
  ''' <summary>
  ''' The value is stored as free text with no check. Its backing field _codigo_forpag is declared
  ''' further down, which VB allows because class members do not depend on declaration order.
  ''' </summary>
  Public Property Codigo_forpag() As String
    Get
      Return Me._codigo_forpag
    End Get
    Set(ByVal value As String)
      Me._codigo_forpag = value
    End Set
  End Property

  ''' <summary>
  ''' This is held as a String, not a number or TimeSpan, so its unit and format are whatever the
  ''' caller writes. Compare Luegar_entrega, which is an Integer.
  ''' </summary>
  Public Property Tiempo_entrega() As String
    Get
      Return Me._tiempo_entrega
    End Get
    Set(ByVal value As String)
      Me._tiempo_entrega = value
    End Set
  End Property

  ''' <summary>
  ''' Nothing here assigns or checks the id, so a freshly built object reports 0.
  ''' </summary>
  Public Property IdProforma() As Integer
    Get
      Return Me._IdProforma
    End Get
    Set(ByVal value As Integer)
      Me._IdProforma = value
    End Set
  End Property
  Private _Numero_Proforma As Integer
  Public Property Numero_Proforma() As Integer
    Get
      Return Me._Numero_Proforma
    End Get
    Set(ByVal value As Integer)
      Me._Numero_Proforma = value
    End Set
  End Property
  Private _IdAuditoria As Integer
  Public Property IdAuditoria() As Integer
    Get
      Return Me._IdAuditoria
    End Get
    Set(ByVal value As Integer)
      Me._IdAuditoria = value
    End Set
  End Property
  Private _Codigo_Estado As String
  ''' <summary>
  ''' Any string is accepted, including Nothing, because no set of allowed state codes is enforced
  ''' here.
  ''' </summary>
  Public Property Codigo_Estado() As String
    Get
      Return Me._Codigo_Estado
    End Get
    Set(ByVal value As String)
      Me._Codigo_Estado = value
    End Set
  End Property
  Private _Fecha As Date
  ''' <summary>
  ''' Date is a value type, so this can never be Nothing. When unset it reads as Date.MinValue
  ''' rather than as missing.
  ''' </summary>
  Public Property Fecha() As Date
    Get
      Return Me._Fecha
    End Get
    Set(ByVal value As Date)
      Me._Fecha = value
    End Set
  End Property
  Private _glosa As String
  Public Property Glosa() As String
    Get
      Return Me._glosa
    End Get
    Set(ByVal value As String)
      Me._glosa = value
    End Set
  End Property
  Private _luegar_entrega As Integer
  ''' <summary>
  ''' This is kept under its spelling as it stands. It is an Integer, unlike the String-typed
  ''' Tiempo_entrega.
  ''' </summary>
  Public Property Luegar_entrega() As Integer
    Get
      Return Me._luegar_entrega
    End Get
    Set(ByVal value As Integer)
      Me._luegar_entrega = value
    End Set
  End Property

  Private _deadline As Date
  ''' <summary>
  ''' This is independent of Fecha, and no rule here keeps Deadline on or after Fecha.
  ''' </summary>
  Public Property Deadline() As Date
    Get
      Return Me._deadline
    End Get
    Set(ByVal value As Date)
      Me._deadline = value
    End Set
  End Property

  Private _Detalles As List(Of DetalleBE)
  ''' <summary>
  ''' The getter returns the list instance itself, so a caller that adds to it changes this proforma
  ''' directly. It returns Nothing until a list is assigned, so calling Add before then throws
  ''' NullReferenceException.
  ''' </summary>
  Public Property Detalles() As List(Of DetalleBE)
    Get
      Return Me._Detalles
    End Get
    Set(ByVal value As List(Of DetalleBE))
      Me._Detalles = value
    End Set
  End Property

  Private _Proveedores As List(Of ProveedorBE)
  ''' <summary>
  ''' The supplier list is separate from Detalles. Nothing here ties a line's
  ''' IdPersona_Proveedor_Seleccionado to the IdPersona of an entry in this list, and duplicate
  ''' suppliers are not rejected.
  ''' </summary>
  Public Property Proveedores() As List(Of ProveedorBE)
    Get
      Return Me._Proveedores
    End Get
    Set(ByVal value As List(Of ProveedorBE))
      Me._Proveedores = value
    End Set
  End Property
  ''' <summary>
  ''' These two fields back Codigo_forpag and Tiempo_entrega near the top of the class. Moving or
  ''' renaming them requires changing those properties too.
  ''' </summary>
  Private _codigo_forpag As String
  Private _tiempo_entrega As String
  ''' <summary>
  ''' This header-level line is a different type from ProveedorBE.DetalleBE despite the shared name.
  ''' Inside Compra_Proforma_BE an unqualified DetalleBE means this class, while inside ProveedorBE
  ''' it would mean the nested one. That is why ProveedorBE spells out the full name for its list.
  ''' </summary>
  Public Class DetalleBE
    Private _IdSolicitud As Integer
    Public Property IdSolicitud() As Integer
      Get
        Return Me._IdSolicitud
      End Get
      Set(ByVal value As Integer)
        Me._IdSolicitud = value
      End Set
    End Property
    Private _Codigo_Producto As String
    Public Property Codigo_Producto() As String
      Get
        Return Me._Codigo_Producto
      End Get
      Set(ByVal value As String)
        Me._Codigo_Producto = value
      End Set
    End Property

    Private _IdPersona_Proveedor_Seleccionado As Integer
    ''' <summary>
    ''' This is an Integer that reads as 0 when no supplier has been chosen. It is not checked
    ''' against Proveedores.
    ''' </summary>
    Public Property IdPersona_Proveedor_Seleccionado() As Integer
      Get
        Return Me._IdPersona_Proveedor_Seleccionado
      End Get
      Set(ByVal value As Integer)
        Me._IdPersona_Proveedor_Seleccionado = value
      End Set
    End Property

    Private _Flag_Aprobado As String
    ''' <summary>
    ''' The flag is a String with no fixed set of values, so comparisons against it depend on the
    ''' exact text the caller stores.
    ''' </summary>
    Public Property Flag_Aprobado() As String
      Get
        Return Me._Flag_Aprobado
      End Get
      Set(ByVal value As String)
        Me._Flag_Aprobado = value
      End Set
    End Property
    Private _Precio_Sin_Impuesto_Aprobado As Decimal
    ''' <summary>
    ''' The approved prices and tax are stored, not derived. For example, setting
    ''' Precio_Sin_Impuesto_Aprobado to 100 with Porc_Impuesto 18 leaves Impuesto and
    ''' Precio_Con_Impuesto_Aprobado at 0 until the caller sets them.
    ''' </summary>
    Public Property Precio_Sin_Impuesto_Aprobado() As Decimal
      Get
        Return Me._Precio_Sin_Impuesto_Aprobado
      End Get
      Set(ByVal value As Decimal)
        Me._Precio_Sin_Impuesto_Aprobado = value
      End Set
    End Property
    Private _Porc_Impuesto As Decimal
    ''' <summary>
    ''' The percentage is held as a Decimal. This class does not fix whether 18 or 0.18 is stored.
    ''' </summary>
    Public Property Porc_Impuesto() As Decimal
      Get
        Return Me._Porc_Impuesto
      End Get
      Set(ByVal value As Decimal)
        Me._Porc_Impuesto = value
      End Set
    End Property
    Private _Impuesto As Decimal
    Public Property Impuesto() As Decimal
      Get
        Return Me._Impuesto
      End Get
      Set(ByVal value As Decimal)
        Me._Impuesto = value
      End Set
    End Property
    Private _Precio_Con_Impuesto_Aprobado As Decimal
    Public Property Precio_Con_Impuesto_Aprobado() As Decimal
      Get
        Return Me._Precio_Con_Impuesto_Aprobado
      End Get
      Set(ByVal value As Decimal)
        Me._Precio_Con_Impuesto_Aprobado = value
      End Set
    End Property
    Private _Porc_Descuento As Decimal
    ''' <summary>
    ''' The discount percentage is only stored. It is not applied to any price in this class.
    ''' </summary>
    Public Property Porc_Descuento() As Decimal
      Get
        Return Me._Porc_Descuento
      End Get
      Set(ByVal value As Decimal)
        Me._Porc_Descuento = value
      End Set
    End Property
    Private _Flag_InAfecto As String
    ''' <summary>
    ''' This is a String flag that is stored as given. It does not alter Impuesto or any price here.
    ''' </summary>
    Public Property Flag_InAfecto() As String
      Get
        Return Me._Flag_InAfecto
      End Get
      Set(ByVal value As String)
        Me._Flag_InAfecto = value
      End Set
    End Property
    Private _Cantidad_Proforma As Decimal
    ''' <summary>
    ''' Cantidad_Proforma and Cantidad_Proforma_Solicitud are separate fields. No bound keeps one at
    ''' or below the other, and negative values are accepted.
    ''' </summary>
    Public Property Cantidad_Proforma() As Decimal
      Get
        Return Me._Cantidad_Proforma
      End Get
      Set(ByVal value As Decimal)
        Me._Cantidad_Proforma = value
      End Set
    End Property
    Private _Cantidad_Proforma_Solicitud As Decimal
    Public Property Cantidad_Proforma_Solicitud() As Decimal
      Get
        Return Me._Cantidad_Proforma_Solicitud
      End Get
      Set(ByVal value As Decimal)
        Me._Cantidad_Proforma_Solicitud = value
      End Set
    End Property
    Private _IdAuditoria_Solicitud As Integer
    ''' <summary>
    ''' This audit id is separate from the header's IdAuditoria and defaults to 0.
    ''' </summary>
    Public Property IdAuditoria_Solicitud() As Integer
      Get
        Return Me._IdAuditoria_Solicitud
      End Get
      Set(ByVal value As Integer)
        Me._IdAuditoria_Solicitud = value
      End Set
    End Property

    Private _partida As String

    ''' <summary>
    ''' Partida is free text with no check. The supplier-level line type has its own, unrelated
    ''' Partida.
    ''' </summary>
    Public Property Partida() As String
      Get
        Return Me._partida
      End Get
      Set(ByVal value As String)
        Me._partida = value
      End Set
    End Property

  End Class
  ''' <summary>
  ''' One supplier's entry in the proforma, with its own payment, currency and tax settings, totals,
  ''' and list of priced lines.
  ''' </summary>
  Public Class ProveedorBE
    Private _IdPersona As Integer
    Private _Proforma_Proveedor As String
    Private _Fecha_Envio_Proforma As Date
    Private _Fecha_Recepcion_Proforma As Date
    Private _Codigo_ForPag As String
    Private _Condiciones_Pago As String
    Private _Codigo_Moneda As String
    ''' <summary>
    ''' This is a String flag, not a Boolean. Whether prices include tax is not applied to any
    ''' amount in this class.
    ''' </summary>
    Private _Flag_Precios_Con_Impuestos As String
    Private _porc_impuesto As Decimal
    Private _importe_subtotal As Decimal
    Private _importe_impuesto As Decimal
    Private _importe_inafecto As Decimal
    Private _importe_descuento As Decimal
    Private _importe_total As Decimal
    ''' <summary>
    ''' The type is fully qualified so the list holds this class's nested DetalleBE and not the
    ''' header-level Compra_Proforma_BE.DetalleBE.
    ''' </summary>
    Private _Detalles As List(Of Compra_Proforma_BE.ProveedorBE.DetalleBE)
    Private _documento_referencia As String
    Private _glosa As String
    Public Property Documento_referencia() As String
      Get
        Return Me._documento_referencia
      End Get
      Set(ByVal value As String)
        Me._documento_referencia = value
      End Set
    End Property
    Public Property Glosa() As String
      Get
        Return Me._glosa
      End Get
      Set(ByVal value As String)
        Me._glosa = value
      End Set
    End Property

    Public Property IdPersona() As Integer
      Get
        Return Me._IdPersona
      End Get
      Set(ByVal value As Integer)
        Me._IdPersona = value
      End Set
    End Property
    Public Property Proforma_Proveedor() As String
      Get
        Return Me._Proforma_Proveedor
      End Get
      Set(ByVal value As String)
        Me._Proforma_Proveedor = value
      End Set
    End Property
    Public Property Fecha_Envio_Proforma() As Date
      Get
        Return Me._Fecha_Envio_Proforma
      End Get
      Set(ByVal value As Date)
        Me._Fecha_Envio_Proforma = value
      End Set
    End Property
    Public Property Fecha_Recepcion_Proforma() As Date
      Get
        Return Me._Fecha_Recepcion_Proforma
      End Get
      Set(ByVal value As Date)
        Me._Fecha_Recepcion_Proforma = value
      End Set
    End Property
    ''' <summary>
    ''' This field is independent of the header's Codigo_forpag. The two can hold different values,
    ''' and neither copies the other.
    ''' </summary>
    Public Property Codigo_ForPag() As String
      Get
        Return Me._Codigo_ForPag
      End Get
      Set(ByVal value As String)
        Me._Codigo_ForPag = value
      End Set
    End Property
    Public Property Condiciones_Pago() As String
      Get
        Return Me._Condiciones_Pago
      End Get
      Set(ByVal value As String)
        Me._Condiciones_Pago = value
      End Set
    End Property
    Public Property Codigo_Moneda() As String
      Get
        Return Me._Codigo_Moneda
      End Get
      Set(ByVal value As String)
        Me._Codigo_Moneda = value
      End Set
    End Property
    Public Property Flag_Precios_Con_Impuestos() As String
      Get
        Return Me._Flag_Precios_Con_Impuestos
      End Get
      Set(ByVal value As String)
        Me._Flag_Precios_Con_Impuestos = value
      End Set
    End Property
    ''' <summary>
    ''' The supplier-level tax percentage is independent of each line's Porc_Impuesto. Changing it
    ''' does not update the lines.
    ''' </summary>
    Public Property Porc_impuesto() As Decimal
      Get
        Return Me._porc_impuesto
      End Get
      Set(ByVal value As Decimal)
        Me._porc_impuesto = value
      End Set
    End Property
    ''' <summary>
    ''' Importe_subtotal, Importe_impuesto, Importe_inafecto, Importe_descuento and Importe_total
    ''' are five independent fields. None is summed from Detalles, so after editing lines a caller
    ''' must recompute and set them itself.
    ''' </summary>
    Public Property Importe_subtotal() As Decimal
      Get
        Return Me._importe_subtotal
      End Get
      Set(ByVal value As Decimal)
        Me._importe_subtotal = value
      End Set
    End Property
    Public Property Importe_impuesto() As Decimal
      Get
        Return Me._importe_impuesto
      End Get
      Set(ByVal value As Decimal)
        Me._importe_impuesto = value
      End Set
    End Property
    Public Property Importe_inafecto() As Decimal
      Get
        Return Me._importe_inafecto
      End Get
      Set(ByVal value As Decimal)
        Me._importe_inafecto = value
      End Set
    End Property
    Public Property Importe_descuento() As Decimal
      Get
        Return Me._importe_descuento
      End Get
      Set(ByVal value As Decimal)
        Me._importe_descuento = value
      End Set
    End Property
    Public Property Importe_total() As Decimal
      Get
        Return Me._importe_total
      End Get
      Set(ByVal value As Decimal)
        Me._importe_total = value
      End Set
    End Property
    ''' <summary>
    ''' The getter returns the list instance itself and is Nothing until assigned, like the header's
    ''' Detalles.
    ''' </summary>
    Public Property Detalles() As List(Of Compra_Proforma_BE.ProveedorBE.DetalleBE)
      Get
        Return Me._Detalles
      End Get
      Set(ByVal value As List(Of Compra_Proforma_BE.ProveedorBE.DetalleBE))
        Me._Detalles = value
      End Set
    End Property

    ''' <summary>
    ''' One line of a supplier's offer, carrying both the offered Cantidad and a separate
    ''' Cantidad_Aprobada along with its own prices and dates.
    ''' </summary>
    Public Class DetalleBE
      Private _idSolicitud As Integer
      Public Property IdSolicitud() As Integer
        Get
          Return Me._idSolicitud
        End Get
        Set(ByVal value As Integer)
          Me._idSolicitud = value
        End Set
      End Property
      Private _Codigo_Producto As String
      Public Property Codigo_Producto() As String
        Get
          Return Me._Codigo_Producto
        End Get
        Set(ByVal value As String)
          Me._Codigo_Producto = value
        End Set
      End Property
      Private _Cantidad As Decimal
      ''' <summary>
      ''' The offered quantity is not tied to Cantidad_Aprobada. An approved quantity larger than
      ''' the offer is not rejected.
      ''' </summary>
      Public Property Cantidad() As Decimal
        Get
          Return Me._Cantidad
        End Get
        Set(ByVal value As Decimal)
          Me._Cantidad = value
        End Set
      End Property
      Private _Precio_Sin_Impuesto As Decimal
      Public Property Precio_Sin_Impuesto() As Decimal
        Get
          Return Me._Precio_Sin_Impuesto
        End Get
        Set(ByVal value As Decimal)
          Me._Precio_Sin_Impuesto = value
        End Set
      End Property
      Private _Flag_Aprobado As String
      Public Property Flag_Aprobado() As String
        Get
          Return Me._Flag_Aprobado
        End Get
        Set(ByVal value As String)
          Me._Flag_Aprobado = value
        End Set
      End Property
      Private _Fecha_Entrega As Date
      ''' <summary>
      ''' When unset this reads as Date.MinValue. No rule links it to the header's Deadline.
      ''' </summary>
      Public Property Fecha_Entrega() As Date
        Get
          Return Me._Fecha_Entrega
        End Get
        Set(ByVal value As Date)
          Me._Fecha_Entrega = value
        End Set
      End Property
      Private _Porc_Impuesto As Decimal
      Public Property Porc_Impuesto() As Decimal
        Get
          Return Me._Porc_Impuesto
        End Get
        Set(ByVal value As Decimal)
          Me._Porc_Impuesto = value
        End Set
      End Property
      Private _Impuesto As Decimal
      Public Property Impuesto() As Decimal
        Get
          Return Me._Impuesto
        End Get
        Set(ByVal value As Decimal)
          Me._Impuesto = value
        End Set
      End Property
      Private _Precio_Con_Impuesto As Decimal
      ''' <summary>
      ''' This is stored, not computed from Precio_Sin_Impuesto and Porc_Impuesto. It stays 0 unless
      ''' set.
      ''' </summary>
      Public Property Precio_Con_Impuesto() As Decimal
        Get
          Return Me._Precio_Con_Impuesto
        End Get
        Set(ByVal value As Decimal)
          Me._Precio_Con_Impuesto = value
        End Set
      End Property
      Private _Porc_Descuento As Decimal
      Public Property Porc_Descuento() As Decimal
        Get
          Return Me._Porc_Descuento
        End Get
        Set(ByVal value As Decimal)
          Me._Porc_Descuento = value
        End Set
      End Property
      Private _Flag_InAfecto As String
      Public Property Flag_InAfecto() As String
        Get
          Return Me._Flag_InAfecto
        End Get
        Set(ByVal value As String)
          Me._Flag_InAfecto = value
        End Set
      End Property
      Private _Cantidad_Aprobada As Decimal
      Public Property Cantidad_Aprobada() As Decimal
        Get
          Return Me._Cantidad_Aprobada
        End Get
        Set(ByVal value As Decimal)
          Me._Cantidad_Aprobada = value
        End Set
      End Property
      Private _Obs As String
      ''' <summary>
      ''' Obs is free text that accepts Nothing.
      ''' </summary>
      Public Property Obs() As String
        Get
          Return Me._Obs
        End Get
        Set(ByVal value As String)
          Me._Obs = value
        End Set
      End Property

      Private _partida As String

      Public Property Partida() As String
        Get
          Return Me._partida
        End Get
        Set(ByVal value As String)
          Me._partida = value
        End Set
      End Property

    End Class
  End Class

  ''' <summary>
  ''' The class name is kept as spelled. It holds a proforma only through the Integer Idproforma,
  ''' not an object reference, so nothing here keeps it consistent with a Compra_Proforma_BE
  ''' instance.
  ''' </summary>
  Public Class CuadroComparatiuvoBE

    ''' <summary>
    ''' The field is declared Int32 while the property is Integer. These are the same type in VB, so
    ''' no conversion takes place.
    ''' </summary>
    Private _idcomparativo As Int32
    Public Property Idcomparativo() As Integer
      Get
        Return Me._idcomparativo
      End Get
      Set(ByVal value As Integer)
        Me._idcomparativo = value
      End Set
    End Property
    Private _idproforma As Int32
    Public Property Idproforma() As Integer
      Get
        Return Me._idproforma
      End Get
      Set(ByVal value As Integer)
        Me._idproforma = value
      End Set
    End Property
    Private _glosa As String
    Public Property Glosa() As String
      Get
        Return Me._glosa
      End Get
      Set(ByVal value As String)
        Me._glosa = value
      End Set
    End Property
    Private _idauditoria As Int32
    Public Property Idauditoria() As Integer
      Get
        Return Me._idauditoria
      End Get
      Set(ByVal value As Integer)
        Me._idauditoria = value
      End Set
    End Property
    Private _codigo_estado As String
    ''' <summary>
    ''' Any string is accepted. Its value is not linked to the proforma's own Codigo_Estado.
    ''' </summary>
    Public Property Codigo_estado() As String
      Get
        Return Me._codigo_estado
      End Get
      Set(ByVal value As String)
        Me._codigo_estado = value
      End Set
    End Property

  End Class


End Class
