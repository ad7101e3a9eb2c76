' Reads the head office's sale documents from cabecera_documento and hands their lines, movements
' and new payments to DocumentoVenta_BL and Documento_Caja_BL. The Cabecera column list is shared
' by both header readers, so the list and the single-document lookup return the same renamed
' columns. NuevoMovimiento_Venta copies each head-office payment into a Documento_Caja_BE and lets
' Documento_Caja_BL.NuevoMovimiento save it. The Conexion parameters are accepted but no call in
' this class passes them on.
Imports System.Collections.Generic

''' <summary>The head office's view of the stores' documents (Documento_Caja_Sede_Central_BE): the connection string the screens pass
''' (conexion_central) names this same database here, so it reads and writes cabecera_documento and movimiento_caja_venta.</summary>
Public Class Documento_Caja_Sede_Central_BL

    ''' <summary>
    ''' Has no WHERE, so each caller appends its own. It renames columns to the head office's names,
    ''' e.g. idtransaccion becomes codigo_transaccion. saldo is computed, not stored: importe_total
    ''' 150.00 with importe_acuenta 50.00 gives 100.00.
    ''' </summary>
    Private Const Cabecera As String = "SELECT c.idtransaccion AS codigo_transaccion, c.codigo_documento, c.numero_serie, c.numero_documento, c.documento, c.fecha_documento, " &
        "c.codigo_moneda, c.tipo_auxiliar, c.idpersona AS codigo_auxiliar, c.nombre, c.identidad, c.direccion_entrega, c.idvendedor AS codigo_vendedor, c.importe_subtotal, " &
        "c.importe_descuento, c.porcentaje_impuesto AS porc_impuesto, c.importe_impuesto AS importe_igv, c.importe_inafecto, c.importe_total, c.importe_acuenta, " &
        "c.importe_total - c.importe_acuenta AS saldo, c.fecha_cancelacion, c.codigo_estado, c.tipo_cambio, c.codigo_banco, c.cuenta_banco, c.codigo_movimiento_caja, c.flag_pos, " &
        "c.flag_docmanual AS flag_pos_manual, c.idsucursal AS codigo_punto_emision, c.flag_enviado, c.flag_venta_personal, c.usuario_creacion, c.fecha_creacion FROM cabecera_documento c"

    ''' <summary>The payments of BE.Movimientos added to the head office's document BE.Codigo_Transaccion (cancelled once paid in full).</summary>
    Public Shared Function NuevoMovimiento_Venta(ByVal BE As Documento_Caja_Sede_Central_BE, ByVal BECierreCaja As Cierre_Caja_BE, ByVal Conexion As Object) As Boolean
        ' Nothing is written and False comes back when there is no target document (0) or no
        ' payments, whether the list is Nothing or empty.
        If BE.Codigo_Transaccion = 0 OrElse BE.Movimientos Is Nothing OrElse BE.Movimientos.Count = 0 Then Return False
        ' The copy carries the head office's document only in Codigo_Movimiento_Caja. No other
        ' header field is set before it goes to Documento_Caja_BL.NuevoMovimiento.
        Dim doc As New Documento_Caja_BE With {.Movimientos = New List(Of Documento_Caja_BE.MovimientoBE), .Codigo_Movimiento_Caja = BE.Codigo_Transaccion}
        For Each m In BE.Movimientos
            ' A field-by-field copy where some names change: Importe becomes Importe_Total, and
            ' Importe_MN and Importe_ME become importe_mn and importe_me.
            doc.Movimientos.Add(New Documento_Caja_BE.MovimientoBE With {.Fecha = m.Fecha, .Codigo_Forma_PagoVenta = m.Codigo_Forma_PagoVenta, .Codigo_Moneda = m.Codigo_Moneda,
                .Tipo_Cambio = m.Tipo_Cambio, .Importe_Total = m.Importe, .importe_mn = m.Importe_MN, .importe_me = m.Importe_ME, .Codigo_banco = m.Codigo_Banco,
                .Cuenta_banco = m.Cuenta_Banco, .Codigo_Movimiento_Caja_Ref = m.Codigo_Movimiento_Caja_Ref, .Codigo_Transaccion_Ref = m.Codigo_Transaccion_Ref})
        Next
        ' The result is whatever Documento_Caja_BL.NuevoMovimiento returns. It is called with
        ' Nothing as its second argument.
        Return Documento_Caja_BL.NuevoMovimiento(doc, Nothing)
    End Function

    Public Shared Function ListaCabecera_Documento(ByVal Codigo_Documento As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal Conexion As Object) As DataTable
        ' The outer SELECT adds back the name idtransaccion for screens that expect it. @h is the
        ' day after Hasta and the test is strict, so the whole Hasta day is included: Desde 1 and
        ' Hasta 3 of a month covers up to, but not including, day 4. A Nothing document type
        ' becomes "".
        Return Datos.Tabla("SELECT c.*, c.codigo_transaccion AS idtransaccion FROM (" & Cabecera & " WHERE c.codigo_documento = @doc AND c.fecha_documento >= @d " &
                           "AND c.fecha_documento < @h) c ORDER BY c.fecha_documento",
                           "@doc", CStr(If(Codigo_Documento, "")), "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1))
    End Function

    Public Shared Function ListaDetalle(ByVal Codigo_Transaccion As Object, ByVal Conexion As Object) As DataTable
        Return DocumentoVenta_BL.Listar_Todos_Detalles(Codigo_Transaccion)
    End Function

    Public Shared Function ListaMovimiento(ByVal Codigo_Transaccion As Object, ByVal Conexion As Object) As DataTable
        Return DocumentoVenta_BL.traerMovimientosPorID(Codigo_Transaccion)
    End Function

    ''' <summary>The document by series, number and type (Codigo_Movimiento_Caja, when not 0, narrows it); an empty entity when none.</summary>
    Public Shared Function ObtenerCabecera_Documento(ByVal Numero_Serie As Object, ByVal Numero_Documento As Object, ByVal Codigo_Documento As Object, ByVal Flag_DocManual As Object,
                                                     ByVal Codigo_Movimiento_Caja As Object, ByVal Conexion As Object) As Documento_Caja_Sede_Central_BE
        ' Each key is coerced before querying. Nothing series or number becomes 0, and Val reads
        ' leading digits, so "12A" gives 12. Only "S" sets the manual flag; anything else becomes
        ' "N". @mc 0 drops the cash-movement condition. Rows with codigo_estado '05' are never
        ' returned.
        Dim BE = Datos.Obtener(Of Documento_Caja_Sede_Central_BE)(Cabecera & " WHERE c.numero_serie = @s AND c.numero_documento = @n AND c.codigo_documento = @doc " &
                                                                  "AND c.flag_docmanual = @m AND (@mc = 0 OR c.codigo_movimiento_caja = @mc) AND c.codigo_estado <> '05'",
                                                                  "@s", CInt(Val(If(Numero_Serie, 0))), "@n", CInt(Val(If(Numero_Documento, 0))), "@doc", CStr(If(Codigo_Documento, "")),
                                                                  "@m", If(CStr(If(Flag_DocManual, "N")) = "S", "S", "N"), "@mc", CInt(Val(If(Codigo_Movimiento_Caja, 0))))
        ' Callers never get Nothing. A miss yields a freshly constructed entity.
        Return If(BE, New Documento_Caja_Sede_Central_BE)
    End Function

End Class
