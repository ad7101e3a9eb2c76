' Turns the form's credit grid (TB_Det_Cred) and installment grid (TB_Cuota) into business
' entities for saving a receivable-letter credit. Grabar_Credito drives the work. It fills the
' BECred header from the form controls, then builds provision movements, document movements, the
' accounting voucher through Asiento_BL, one letter document per installment and finally the
' credit detail lines. The builders share data only through form fields (BE, BECred, BE_Prov_Mov,
' BE_Doc_Mov, BE_Doc, BE_Vou), and each list is replaced on every run, so repeated calls do not
' accumulate entries. BE must already be populated, because several builders read its currency,
' exchange rate, person and gloss.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors

Partial Public Class FacturarGuiasMasiva
    Inherits XtraForm

    ''' <summary>
    ''' Builds one payment movement per registered credit row (no_registrado='N') that points at a
    ''' provision, in ascending idprovision order, and skips rows whose idprovision is zero or
    ''' negative. Amounts are stored as absolute values, so the row's sign is dropped here.
    ''' </summary>
    Public Sub Grabar_Movimiento_Provision()

        BE_Prov_Mov = New List(Of Provision_BE.MovimientoBE)

        Dim myRow_Det_Cred As DataRow

        For Each myRow_Det_Cred In TB_Det_Cred.Select("no_registrado='N' AND idprovision>0", "idprovision")

            Dim mov_Prov As New Provision_BE.MovimientoBE
            With mov_Prov
                .IdProvision = myRow_Det_Cred("idprovision")
                .Codigo_Banco = ""
                .Cuenta_Banco = ""
                .Secuencia = 0
                .Tipo_Pago = "03"
                .Cheque = 0
                .Importe = Math.Abs(myRow_Det_Cred("importe"))
            End With

            ' The currency comes from the header BE, and the other-currency amount uses the row's
            ' own exchange rate. For example, importe -500 with tipo_cambio 3.5 under code "01"
            ' gives Importe_Soles 500 and Importe_Dolares about 142.86. Under any other code the
            ' same row gives Importe_Soles 1750 and Importe_Dolares 500.
            If BE.Codigo_Moneda = "01" Then
                mov_Prov.Importe_Soles = Math.Abs(myRow_Det_Cred("importe"))
                mov_Prov.Importe_Dolares = Math.Abs(myRow_Det_Cred("importe")) / myRow_Det_Cred("tipo_cambio")
                mov_Prov.Moneda = "S"
            Else
                mov_Prov.Importe_Soles = Math.Abs(myRow_Det_Cred("importe")) * myRow_Det_Cred("tipo_cambio")
                mov_Prov.Importe_Dolares = Math.Abs(myRow_Det_Cred("importe"))
                mov_Prov.Moneda = "$"
            End If

            ' The stored rate is the header's, not the row rate used for the conversion above.
            mov_Prov.Tipo_Cambio = BE.Tipo_Cambio
            mov_Prov.DTC = myRow_Det_Cred("dtc")
            mov_Prov.Es_Detraccion = "N"


            BE_Prov_Mov.Add(mov_Prov)

        Next

    End Sub

    ''' <summary>
    ''' Mirrors the provision builder for rows linked to a document transaction
    ''' (idtransaccion&gt;0), sorted by idtransaccion. Unlike that builder, both currency amounts
    ''' are taken as they are from the row's total_soles and total_dolares columns, and the currency
    ''' code is the row's own rather than the header's.
    ''' </summary>
    Public Sub Grabar_Movimiento_Documento()

        BE_Doc_Mov = New List(Of Documento_Transaccion_BE.MovimientoBE)

        Dim myRow_Det_Cred As DataRow

        For Each myRow_Det_Cred In TB_Det_Cred.Select("no_registrado='N' AND idtransaccion>0", "idtransaccion")

            Dim mov_Doc As New Documento_Transaccion_BE.MovimientoBE
            With mov_Doc
                .idtransaccion = myRow_Det_Cred("idtransaccion")
                .codigo_banco = ""
                .cuenta_banco = ""
                .secuencia = 0
                .cheque = 0
                .importe_mn = Math.Abs(myRow_Det_Cred("total_soles"))
                .importe_me = Math.Abs(myRow_Det_Cred("total_dolares"))
            End With

            mov_Doc.codigo_moneda = myRow_Det_Cred("codigo_moneda")

            ' The settled amount is whichever total matches the row currency: under "01" it is the
            ' absolute soles total, and otherwise it is the absolute dollar total.
            If myRow_Det_Cred("codigo_moneda") = "01" Then
                mov_Doc.importe = Math.Abs(myRow_Det_Cred("total_soles"))
            Else
                mov_Doc.importe = Math.Abs(myRow_Det_Cred("total_dolares"))
            End If

            mov_Doc.tipo_cambio = BE.Tipo_Cambio
            mov_Doc.dif_tc = myRow_Det_Cred("dtc")

            BE_Doc_Mov.Add(mov_Doc)

        Next

    End Sub

    ''' <summary>
    ''' Creates one receivable-letter document per installment row in TB_Cuota, in table order. Each
    ''' document carries the installment's number, due date and amount, the customer data of
    ''' busCliente, and a single detail line for the full amount. Subtotal, total and net therefore
    ''' all equal the installment, while taxes, discounts and withholdings are zero. It reads
    ''' BECred.Fecha, so Grabar_Credito must set that header first.
    ''' </summary>
    Public Sub Grabar_Documento_Letra_X_Cobrar()

        BE_Doc = New List(Of Documento_Transaccion_BE)

        Dim myRow_Cuota As DataRow

        For Each myRow_Cuota In TB_Cuota.Rows

            Dim doc_Letra As New Documento_Transaccion_BE
            With doc_Letra

                ' The document type code is looked up by flag again for every installment.
                .Codigo_Documento = Documento_BL.Obtener_Codigo_Documento("flag_letraxcobrar")
                .Numero_Serie = 1
                .Numero_Establecimiento = 0
                .Numero_Punto_Emision = 0
                .Autorizacion = ""
                .Numero_Documento = myRow_Cuota("documento")
                .Fecha_Documento = BECred.Fecha
                .Tipo_Persona = BE.Tipo_Persona
                .IdPersona = BE.IdPersona
                .Fecha_Vencimiento = myRow_Cuota("fecha_vence")
                .Fecha_Entrega = BECred.Fecha
                .Codigo_ForPag = ""
                .Codigo_Moneda = BE.Codigo_Moneda
                .Glosa = BE.Glosa
                .IdProyecto = BE.IdProyecto
                .IdSucursal = 0
                ' Format with "n4" rounds to four decimals and "n" rounds to two, giving text with
                ' group separators such as "1,234.50" for 1234.5. The properties receive this
                ' formatted value, so amounts are rounded to that precision.
                .Tipo_Cambio = Format(BE.Tipo_Cambio, "n4")
                .Porc_Impuesto = 0
                .Importe_Detraccion = 0
                .Importe_Fondo_Garantia = 0
                .Importe_SubTotal = Format(myRow_Cuota("importe"), "n")
                .Importe_Inafecto = 0
                .Importe_Descuento = 0
                .Importe_IGV = 0
                .Importe_Total = Format(myRow_Cuota("importe"), "n")
                .Importe_Neto_Cobrar = Format(myRow_Cuota("importe"), "n")
                .Flag_Venta_Personal = "N"
                .Flag_Pos = "N"
                .Flag_Pos_Manual = "N"
                .Codigo_Documento_Pos = ""
                .Nombre = busCliente.Descripcion
                ' Customer details come from the first row of busCliente.Tabla, so a customer must
                ' be selected and loaded before saving or this indexing fails.
                .Identidad = busCliente.Tabla.Rows(0).Item("numero_identidad")
                .Telefono = busCliente.Tabla.Rows(0).Item("telefono")
                .Correo_Electronico = busCliente.Tabla.Rows(0).Item("email1")
                .Direccion = busCliente.Tabla.Rows(0).Item("direccion")
                .Direccion_Entrega = busCliente.Tabla.Rows(0).Item("direccion")
                .Flag_Precio_Imponible = "N"
                .Flag_Afecta_Inventario = "N"
                .IdAlmacen = 0
                .Flag_IGV_Diferido = "N"
                .Documento_Referencia = ""
                .IdTransaccion_Origen = 0
                .IdVendedor = 0
                .Porc_Descuento = 0
                .Flag_Detraccion = "N"
                .Porcentaje_Detraccion = 0
                .Codigo_Detraccion = ""
                .Detraccion_Ref = ""
                .Flag_Fondo_Garantia = "N"
                .Porcentaje_Fondo_Garantia = 0
                .Flag_Calculo_Manual = "N"
                .Flag_AutoDetraccion = "N"


                Dim Lista_Det As New List(Of Documento_Transaccion_BE.DetalleBE)
                Dim be_Det As New Documento_Transaccion_BE.DetalleBE
                With be_Det
                    .Secuencia = 1
                    .Codigo_Producto = ""
                    .Codigo_UniMed = ""
                    .Flag_Inafecto = "N"
                    .Anio_Afiliado = 0
                    .Mes_Afiliado = 0
                    .Placa_Afiliado = ""
                    ' The detail account is read from the application settings and is chosen by
                    ' the form's currency combo, not by BE.Codigo_Moneda, which sets the header
                    ' currency.
                    If cbMoneda.EditValue = "01" Then
                        .Cuenta = System.Configuration.ConfigurationManager.AppSettings("cuenta_letra_x_cobrar_mn")
                    Else
                        .Cuenta = System.Configuration.ConfigurationManager.AppSettings("cuenta_letra_x_cobrar_me")
                    End If
                    .Partida = ""
                    .Codigo_Concepto = 0
                    .Cantidad_Regalo = 0
                    .IdAlmacen = 0
                    .Descuento = 0
                    .Glosa = BE.Glosa
                    .Porc_Impuesto = 0
                    .Centro_Costo = ""
                    .IdAnexo = 0
                    .Redondeo = 0
                    .Cantidad = 1
                    .Precio_Unitario = Format(myRow_Cuota("importe"), "n")
                    .Porc_Descuento = 0
                    .Cantidad_Reporte = 1
                    .Precio_Publico = Format(myRow_Cuota("importe"), "n")
                    .Precio_Bruto = Format(myRow_Cuota("importe"), "n")
                    .Importe_SubTotal = Format(myRow_Cuota("importe"), "n")
                    .Importe_Impuesto = 0
                    .Importe_Total = Format(myRow_Cuota("importe"), "n")
                    .Area_Trabajo = 0
                    .Area_Trabajo_Gasto_Aprobacion = 0
                    .Codigo_Usuario_Gasto_Aprobacion = ""
                End With
                Lista_Det.Add(be_Det)

                .Detalles = Lista_Det

            End With

            BE_Doc.Add(doc_Letra)

        Next

    End Sub

    ''' <summary>
    ''' Entry point for the save, and the order of its steps matters. The voucher call receives
    ''' BECred with its header fields already filled, and the letter builder reads BECred.Fecha set
    ''' here.
    ''' </summary>
    Public Sub Grabar_Credito()

        ' Valores por defecto del credito
        BECred.IdAuditoria = 0
        BECred.IdVoucher = 0
        BECred.IdCredito = 0
        BECred.IdProyecto = 0

        ' *************************************************************************************************
        ' ******************** TRAE EL TIPO CAMBIO PARA EL VOUCHER DEL CREDITO ****************************
        ' *************************************************************************************************

        BECred.Tipo_Cambio = CDec(txtTipoCambio.EditValue)

        ' Glosa del credito
        BECred.Glosa = "MERCADO MAYORISTA"
        ' The person type is fixed at 1, and the person is the selected customer's code.
        BECred.Tipo_Persona = 1
        BECred.IdPersona = busCliente.Codigo
        BECred.Codigo_Moneda = cbMoneda.EditValue
        BECred.Fecha = deFechaEmision.EditValue
        ' The order total is parsed from the text box and rounded to two decimals through the "n"
        ' format; text that is not numeric makes Convert.ToDecimal throw.
        BECred.Importe = Format(Convert.ToDecimal(txtImportePed.Text), "n")


        ' *************************************************************************************************
        ' ******************** GENERA LOS MOVIMIENTOS PARA DOCUMENTOS Y PROVISIONES *************************
        ' *************************************************************************************************
        Grabar_Movimiento_Provision()

        ' Both movement lists are built from TB_Det_Cred before the voucher. A row whose
        ' idprovision and idtransaccion are both positive appears in both lists.
        Grabar_Movimiento_Documento()

        ' *************************************************************************************************
        ' ******************** GENERA EL ASIENTO DEL DOCUMENTO DEL CREDITO  ********************************
        ' *************************************************************************************************
        BE_Vou = Asiento_BL.Asiento_Documento_Letra_x_Cobrar(BECred, TB_Det_Cred, TB_Cuota)
        ' Runs after the voucher call and only fills BE_Doc; it does not change BE_Vou.
        Grabar_Documento_Letra_X_Cobrar()

        ' Detalle del credito con las cuentas no_registrado='S'
        Dim secuencia_det As Integer = 0
        Dim BE_Det As Credito_BE.DetalleBE
        Dim lst_Det As New List(Of Credito_BE.DetalleBE)
        Dim Row_Det_No_Registrado As DataRow
        ' Rows not yet registered (no_registrado='S') become the credit's own detail lines,
        ' numbered 1, 2, 3 in the order Select returns them. The registered rows were already
        ' turned into movements above.
        For Each Row_Det_No_Registrado In TB_Det_Cred.Select("no_registrado='S'")
            secuencia_det += 1
            BE_Det = New Credito_BE.DetalleBE
            BE_Det.Secuencia = secuencia_det
            ' Text columns are trimmed, so padded codes in the table are stored without
            ' surrounding spaces.
            BE_Det.Cuenta = Trim(Row_Det_No_Registrado("cuenta"))
            BE_Det.Partida = Trim(Row_Det_No_Registrado("partida"))
            BE_Det.Codigo_Concepto = Row_Det_No_Registrado("codigo_concepto")
            BE_Det.Tipo_Persona = Row_Det_No_Registrado("tipo_persona")
            BE_Det.IdPersona = Row_Det_No_Registrado("idpersona")
            BE_Det.Glosa = Row_Det_No_Registrado("glosa")
            BE_Det.Tipo_Cambio = Row_Det_No_Registrado("tipo_cambio")
            BE_Det.Codigo_Documento = Trim(Row_Det_No_Registrado("codigo_documento"))
            BE_Det.Documento = Trim(Row_Det_No_Registrado("documento"))
            BE_Det.Codigo_Moneda = Row_Det_No_Registrado("codigo_moneda")
            BE_Det.Centro_Costo = Trim(Row_Det_No_Registrado("centro_costo"))
            BE_Det.DH = Row_Det_No_Registrado("dh")
            ' Importe keeps the row's sign and is rounded through the "n" format, unlike the
            ' movement amounts, which were made absolute.
            BE_Det.Importe = Format(Row_Det_No_Registrado("importe"), "n")
            BE_Det.Fecha_Emision = BECred.Fecha
            BE_Det.Analitico = Row_Det_No_Registrado("analitico")
            BE_Det.Importe_Soles = Row_Det_No_Registrado("total_soles")
            BE_Det.Importe_Dolares = Row_Det_No_Registrado("total_dolares")
            BE_Det.IdAnexo = Row_Det_No_Registrado("idanexo")
            ' This replaces the date set a few lines above. Both values come from deFechaEmision,
            ' because BECred.Fecha was taken from the same control.
            BE_Det.Fecha_Emision = deFechaEmision.EditValue
            BE_Det.Area_Trabajo = Row_Det_No_Registrado("area_trabajo")
            BE_Det.Area_Trabajo_Gasto_Aprobacion = Row_Det_No_Registrado("area_trabajo_gasto_aprobacion")
            BE_Det.Codigo_Usuario_Gasto_Aprobacion = Trim(Row_Det_No_Registrado("codigo_usuario_gasto_aprobacion"))
            lst_Det.Add(BE_Det)
        Next
        ' The list replaces any earlier Detalles on BECred. It is attached after the voucher call,
        ' so that call did not see these lines.
        BECred.Detalles = lst_Det


    End Sub
End Class
