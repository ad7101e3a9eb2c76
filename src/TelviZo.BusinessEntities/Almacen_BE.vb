''' <summary>
''' Declares two plain data classes made of auto-implemented properties with no behaviour.
''' Almacen_Behaviour is not present: Almacen_BE holds one record with names, counters, an address,
''' many String flags and optional child lists, and Almacen_Movimiento_BE holds one movement type
''' with its flags and a list of account rows. The nested classes ProyectosBE, FrentesBE and
''' Almacen_Movimiento_Cuenta_BE are the row types of those lists, and each carries the key it links
''' by. Nothing validates values or keeps child keys equal to the parent's, and list properties
''' start as Nothing, so they must be assigned before items are added.
''' </summary>
Public Class Almacen_BE
    ' propiedades
    Public Property IdAlmacen As Integer
    Public Property Almacen As String
    Public Property Abreviado As String
    ''' <summary>
    ''' Plain counters that nothing in this class increments or checks.
    ''' </summary>
    Public Property Num_Ingreso As Integer
    Public Property Num_Salida As Integer
    Public Property Direccion As String
    ''' <summary>
    ''' Every Flag_ property is a String, so its accepted values are whatever callers and the store
    ''' agree on; this class does not restrict them.
    ''' </summary>
    Public Property Flag_POS As String
    Public Property Flag_Bloqueo As String
    Public Property Flag_Cero As String
    Public Property Flag_Remoto As String
    Public Property Flag_NoReportes As String
    Public Property Flag_Ajuste As String
    Public Property Flag_NoStock As String
    Public Property Flag_Surtido As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer
    Public Property Codigo_almacen As String
    ''' <summary>
    ''' The bracketed [String] is the escaped form of the String keyword and declares the same type
    ''' as the other flags.
    ''' </summary>
    Public Property Flag_transito As [String]
    Public Property flag_no_kardex_contable As String


    ''' <summary>
    ''' The proyectos, frentes and empresas lists are Nothing until assigned, so reading Count or
    ''' calling Add before that throws NullReferenceException.
    ''' </summary>
    Public Property proyectos As List(Of ProyectosBE)

    Public Property idcaracteristica_frente As Integer

    Public Property frentes As List(Of FrentesBE)

    ''' <summary>
    ''' Defaults to DateTime.MinValue when not set.
    ''' </summary>
    Public Property fecha_bloqueo As DateTime

    Public Property Flag_Almacen_Consignacion As String

    Public Property flag_colas As String

    Public Property empresas As List(Of Empresa_BE)

    Public Class ProyectosBE
        Public Property idalmacen As Integer

        Public Property idproyecto As Integer
    End Class

    Public Class FrentesBE
        Public Property iditem As Integer
    End Class


End Class


Public Class Almacen_Movimiento_BE
    Public Property IdMovimiento As Integer
    Public Property Movimiento_Almacen As String
    Public Property Abreviado As String
    Public Property Entrada_Salida As String
    Public Property IdMovimiento_Inverso As Integer
    Public Property Flag_Auxiliar As String
    Public Property Tipo_Persona As Integer
    Public Property Flag_Valorizar As String
    Public Property Flag_DocRef As String
    Public Property Flag_Transferencia As String
    Public Property Flag_Conversion As String
    Public Property Flag_Cero As String
    Public Property Flag_Sucursal As String
    Public Property Flag_Automatico As String
    Public Property Flag_Inverso_Sucursal As String
    Public Property Flag_Empresa_Referencia As String
    Public Property Flag_Ajuste As String
    Public Property Flag_Transformaciones As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer


    Public Property flag_permitir_compra_exterior As String

    Public Property flag_asiento_consumo As String
    Public Property codigo_libro_consumo As String
    Public Property flag_partida_consumo As String

    Public Property flag_requiere_lote As String

    Public Property flag_genera_voucher_contable As String

    ''' <summary>
    ''' Wraps the public field AlmacenMovimientoCuenta, and both read and write the same reference,
    ''' so assigning through either one replaces the list seen by the other.
    ''' </summary>
    Public Property Almacen_Movimiento_Cuenta As List(Of Almacen_Movimiento_Cuenta_BE)
        Get
            Return AlmacenMovimientoCuenta
        End Get
        Set(ByVal value As List(Of Almacen_Movimiento_Cuenta_BE))
            AlmacenMovimientoCuenta = value
        End Set
    End Property

    Public AlmacenMovimientoCuenta As List(Of Almacen_Movimiento_Cuenta_BE)

    ''' <summary>
    ''' Row type for that list; its IdMovimiento is not kept in step with the parent's
    ''' automatically.
    ''' </summary>
    Public Class Almacen_Movimiento_Cuenta_BE
        Public Property IdMovimiento As Integer
        Public Property Idplancontable As Integer
        Public Property Codigo_libro As String
        Public Property Cuenta_debe As String
        Public Property Cuenta_haber As String
        Public Property Flag_debe_cuenta As String
        Public Property Flag_haber_cuenta As String
    End Class


    Public Property Flag_establecimiento As String


    Public Property Flag_usuario_referencia2 As String

    Public Property Flag_requiere_aprobacion As String


    Public Property Idalmacen_transferencia_transito As Integer

    Public Property Flag_cambio_codigo As String

    Public Property Flag_proyecto As String

    Public Property Flag_requiere_costo As String
    Public Property Flag_usuario_referencia As String

    Public Property Flag_venta As String

    Public Property Flag_consignacion As String

    Public Property Flag_itinerante As String
    Public Property Flag_permitir_compra As String

    Public Property Idalmacen_transito As Integer

    Public Property Tipo_transferencia As Integer

End Class
