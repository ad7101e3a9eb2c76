' Turns the sale document held in BE, the item grid table TB and the form's fields into an
' accounting voucher and a printed report, and opens the related voucher and customer forms.
' Grabar_Voucher only fills the shared BE_Vou object and does not store it, so BE, TB,
' centro_costo and the customer search control must already be loaded when it runs. Imprimir
' builds one report row per stored detail line of the saved document and previews it with a layout
' taken from the document series. Ver_Asiento and Cliente open related forms, and
' busCliente_Actualizado copies the customer's salesperson into the salesperson combo. Errors in
' Grabar_Voucher and Imprimir are caught and shown in AlertControl1 rather than thrown.
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.IO
Imports System.Configuration
Imports Reportes.Win

Partial Public Class Tran_Documento_Venta_Ecuador_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the voucher lines in a fixed order, so Secuencia runs 1, 2, 3 and so on: the
    ''' receivable line, the IVA line, one sales line per row of TB, then an optional transport
    ''' line. For example, two grid rows plus transport give sequences 1 to 5. When the document
    ''' type has flag_notacredito = "S", every side is swapped (receivable to H, the rest to D),
    ''' which reverses an invoice entry.
    ''' </summary>
    Public Sub Grabar_Voucher()
        Try
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(IdVoucher)
            BE_Vou.IdVoucher = IdVoucher
            ' The period year and month come from the emission date control, while every account
            ' lookup below uses the year of BE.Fecha_Documento.
            BE_Vou.Anio = CDate(deFechaEmision.EditValue).Year
            BE_Vou.Mes = CDate(deFechaEmision.EditValue).Month
            ' This is the same configuration key that Ver_Asiento passes to the voucher form.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_venta")
            BE_Vou.Fecha = BE.Fecha_Documento
            BE_Vou.Glosa = BE.Glosa
            BE_Vou.Tipo_Cambio = BE.Tipo_Cambio
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = BE.Codigo_Moneda
            ' Currency code "01" gets the symbol "S"; any other code gets "$".
            If BE.Codigo_Moneda = "01" Then
                BE_Vou.Moneda = "S"
            Else
                BE_Vou.Moneda = "$"
            End If
            Dim i As Integer = 0
            Dim lineaVoucher As Voucher_BE.DetalleBE
            Dim dt As New List(Of Voucher_BE.DetalleBE)
            i = i + 1
            lineaVoucher = New Voucher_BE.DetalleBE
            lineaVoucher.Secuencia = i
            ' The receivable account is read from the automatic-account setup, chosen by currency
            ' and by the fiscal year of the document date.
            If BE.Codigo_Moneda = "01" Then
                lineaVoucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR MN", CType(BE.Fecha_Documento, Date).Year)
            Else
                lineaVoucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR ME", CType(BE.Fecha_Documento, Date).Year)
            End If
            lineaVoucher.Partida = ""
            lineaVoucher.Codigo_Concepto = 0
            lineaVoucher.Tipo_Persona = BE.Tipo_Persona
            lineaVoucher.IdPersona = BE.IdPersona
            lineaVoucher.Glosa = BE.Glosa
            lineaVoucher.Codigo_Documento = BE.Codigo_Documento
            ' The number is written as establishment-point-number with zero padding, so 1, 2 and
            ' 45 give "001-002-0000045". The same string is rebuilt for every line.
            lineaVoucher.Documento = BE.Numero_Establecimiento.ToString("000") & "-" & BE.Numero_Punto_Emision.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
            lineaVoucher.Centro_Costo = centro_costo
            ' On an invoice the receivable is a debit (D). On a credit note it becomes a credit
            ' (H).
            If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                lineaVoucher.DH = "H"
            Else
                lineaVoucher.DH = "D"
            End If
            ' This reads the first row of the customer search's table, so a customer must be
            ' selected. With no row it throws, and the catch shows the error.
            lineaVoucher.Analitico = busCliente.Tabla.Rows(0)("numero_identidad")
            lineaVoucher.Fecha = BE.Fecha_Documento
            lineaVoucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
            lineaVoucher.IdProyecto = BE.IdProyecto
            lineaVoucher.Flag_Inafecto = "N"
            lineaVoucher.Flag_Afecto = "S"
            lineaVoucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
            lineaVoucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
            lineaVoucher.Moneda = BE_Vou.Moneda
            ' Both amount fields get the same figure. The line's Codigo_Moneda, Moneda and
            ' Tipo_Cambio are stored alongside it.
            lineaVoucher.Importe_Soles = BE.Importe_Total
            lineaVoucher.Importe_Dolares = BE.Importe_Total
            dt.Add(lineaVoucher)
            i = i + 1
            lineaVoucher = New Voucher_BE.DetalleBE
            lineaVoucher.Secuencia = i
            ' The IVA line always sits on the side opposite the receivable and carries
            ' BE.Importe_IGV.
            lineaVoucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IVA COBRADO", CType(BE.Fecha_Documento, Date).Year)
            lineaVoucher.Partida = ""
            lineaVoucher.Codigo_Concepto = 0
            lineaVoucher.Tipo_Persona = BE.Tipo_Persona
            lineaVoucher.IdPersona = BE.IdPersona
            lineaVoucher.Glosa = BE.Glosa
            lineaVoucher.Codigo_Documento = BE.Codigo_Documento
            lineaVoucher.Documento = BE.Numero_Establecimiento.ToString("000") & "-" & BE.Numero_Punto_Emision.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
            lineaVoucher.Centro_Costo = centro_costo
            If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                lineaVoucher.DH = "D"
            Else
                lineaVoucher.DH = "H"
            End If
            lineaVoucher.Analitico = busCliente.Tabla.Rows(0)("numero_identidad")
            lineaVoucher.Fecha = BE.Fecha_Documento
            lineaVoucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
            lineaVoucher.IdProyecto = BE.IdProyecto
            lineaVoucher.Flag_Inafecto = "N"
            lineaVoucher.Flag_Afecto = "S"
            lineaVoucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
            lineaVoucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
            lineaVoucher.Moneda = BE_Vou.Moneda
            lineaVoucher.Importe_Soles = BE.Importe_IGV
            lineaVoucher.Importe_Dolares = BE.Importe_IGV
            dt.Add(lineaVoucher)
            For Each r As DataRow In TB.Rows
                i = i + 1
                lineaVoucher = New Voucher_BE.DetalleBE
                lineaVoucher.Secuencia = i
                ' The account is chosen in this order: the row's explicit cuenta, the partida's
                ' account, the accounting concept's account, then the sales account for the
                ' product's category and line. If that category and line give an empty string, the
                ' automatic "VENTAS BRUTAS" account is used. An earlier filled field wins even
                ' when later ones are also filled.
                If Trim(r("cuenta")) <> "" Then
                    lineaVoucher.Cuenta = Trim(r("cuenta"))
                ElseIf Trim(r("partida")) <> "" Then
                    lineaVoucher.Cuenta = Partida_BL.Obtener_Cuenta(Trim(r("partida")), CType(BE.Fecha_Documento, Date).Year)
                ElseIf r("codigo_concepto") <> 0 Then
                    lineaVoucher.Cuenta = Concepto_Contable_BL.Obtener_Cuenta(r("codigo_concepto"), CType(BE.Fecha_Documento, Date).Year)
                ElseIf Trim(r("codigo_producto")) <> "" Then
                    Dim prod As Producto_BE = Producto_BL.Obtener(r("codigo_producto"))
                    Dim cta_contable_linea As String = Producto_BL.obtenerCuentaVentaPorCategoriaYLinea(prod.Codigo_Categoria, prod.Codigo_Linea)
                    If cta_contable_linea <> "" Then
                        lineaVoucher.Cuenta = cta_contable_linea
                    Else
                        lineaVoucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("VENTAS BRUTAS", CType(BE.Fecha_Documento, Date).Year)
                    End If
                End If
                ' Partida and concept are copied from the row whichever source supplied the
                ' account.
                lineaVoucher.Partida = Trim(r("partida"))
                lineaVoucher.Codigo_Concepto = r("codigo_concepto")
                lineaVoucher.Tipo_Persona = BE.Tipo_Persona
                lineaVoucher.IdPersona = BE.IdPersona
                lineaVoucher.Glosa = BE.Glosa
                lineaVoucher.Codigo_Documento = BE.Codigo_Documento
                lineaVoucher.Documento = BE.Numero_Establecimiento.ToString("000") & "-" & BE.Numero_Punto_Emision.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
                lineaVoucher.Centro_Costo = centro_costo
                If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                    lineaVoucher.DH = "D"
                Else
                    lineaVoucher.DH = "H"
                End If
                lineaVoucher.Analitico = busCliente.Tabla.Rows(0)("numero_identidad")
                lineaVoucher.Fecha = BE.Fecha_Documento
                lineaVoucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
                lineaVoucher.IdProyecto = BE.IdProyecto
                lineaVoucher.Flag_Inafecto = "N"
                lineaVoucher.Flag_Afecto = "S"
                lineaVoucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
                lineaVoucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
                lineaVoucher.Moneda = BE_Vou.Moneda
                ' The line amount is the row's total minus its tax, passed through the "n" format.
                ' For example, 112 minus 12 gives "100.00", with separators and decimals taken
                ' from the current culture.
                lineaVoucher.Importe_Soles = Format(r("importe_total") - r("importe_impuesto"), "n")
                lineaVoucher.Importe_Dolares = Format(r("importe_total") - r("importe_impuesto"), "n")
                dt.Add(lineaVoucher)
            Next

            ' Val reads only the leading number of the value, so an empty or non-numeric transport
            ' box counts as 0 and adds no line.
            If Val(txtTransporte.EditValue) > 0 Then
                lineaVoucher = New Voucher_BE.DetalleBE
                i = i + 1
                lineaVoucher.Secuencia = i
                lineaVoucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("TRANSPORTE EN VENTAS", CType(BE.Fecha_Documento, Date).Year)
                lineaVoucher.Partida = ""
                lineaVoucher.Tipo_Persona = BE.Tipo_Persona
                lineaVoucher.IdPersona = BE.IdPersona
                ' Unlike the other lines, the transport line has an empty Glosa and Flag_Inafecto
                ' "S", and it sets no Codigo_Concepto.
                lineaVoucher.Glosa = ""
                lineaVoucher.Codigo_Documento = BE.Codigo_Documento
                lineaVoucher.Documento = BE.Numero_Establecimiento.ToString("000") & "-" & BE.Numero_Punto_Emision.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
                lineaVoucher.Centro_Costo = centro_costo
                If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                    lineaVoucher.DH = "D"
                Else
                    lineaVoucher.DH = "H"
                End If
                lineaVoucher.Analitico = busCliente.Tabla.Rows(0)("numero_identidad")
                lineaVoucher.Fecha = BE.Fecha_Documento
                lineaVoucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
                lineaVoucher.IdProyecto = BE.IdProyecto
                lineaVoucher.Flag_Inafecto = "S"
                lineaVoucher.Flag_Afecto = "S"
                lineaVoucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
                lineaVoucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
                lineaVoucher.Moneda = BE_Vou.Moneda
                lineaVoucher.Importe_Soles = Format(txtTransporte.EditValue, "n")
                lineaVoucher.Importe_Dolares = Format(txtTransporte.EditValue, "n")
                dt.Add(lineaVoucher)
            End If


            ' Detalles is assigned only after every line is built, so an exception above leaves
            ' BE_Vou.Detalles as it was.
            BE_Vou.Detalles = dt
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Runs only for a saved document (_Id_Registro &gt; 0). Each stored detail line becomes one
    ''' report row that repeats the customer, salesperson and totals from the form. The report
    ''' layout is then loaded from the document series and shown in preview.
    ''' </summary>
    Public Sub Imprimir()
        Try
            If _Id_Registro > 0 Then
                Dim ds As New DataSet
                Dim dr As DataRow
                Dim i As Integer = 0
                Dim repx As RptDocumentoVenta
                Dim dt_detalle As New DataTable
                Dim dt_serie As New DataTable
                ' The first table of this dataset supplies the columns the report layout binds to,
                ' and the rows below are appended to it.
                ds = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta
                dt_detalle = Documento_Transaccion_BL.Listar_Todos_Detalles(_Id_Registro)
                ' Lists the series of the selected document type for the branch id in the app
                ' settings. The first row's "archivo" column holds the layout text used below.
                dt_serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
                ' Header values such as the customer, the totals and the document number come from
                ' the form controls, not from r, so they are identical on every row.
                For Each r As DataRow In dt_detalle.Rows
                    dr = ds.Tables(0).NewRow
                    dr("fecha") = deFechaEmision.EditValue
                    dr("cliente") = busCliente.Descripcion
                    dr("idpersona") = busCliente.Codigo
                    dr("cliente_direccion") = busCliente.Tabla.Rows(0)("direccion")
                    dr("cliente_telefono") = busCliente.Tabla.Rows(0)("telefono")
                    dr("cliente_ruc") = busCliente.Tabla.Rows(0)("numero_identidad")
                    dr("cliente_contacto") = busCliente.Tabla.Rows(0)("contacto")
                    dr("cliente_ciudad") = busCliente.Tabla.Rows(0)("ciudad")
                    dr("codigo_producto") = r("codigo_producto")
                    dr("porc_dscto") = r("porc_descuento")
                    dr("idvendedor") = cboVendedor.Codigo
                    ' A code of "0" or an empty code means no salesperson, so the salesperson table
                    ' is not read.
                    If cboVendedor.Codigo <> "0" AndAlso cboVendedor.Codigo <> "" Then
                        dr("vendedor_nombre") = cboVendedor.Tabla.Rows(0)("vendedor")
                    Else
                        dr("vendedor_nombre") = ""
                    End If
                    dr("producto") = r("producto")
                    dr("cantidad") = r("cantidad")
                    dr("descripcion") = r("glosa")
                    dr("pu") = r("precio_unitario")
                    dr("importe") = r("importe_total")
                    dr("importe_subtotal_item") = r("importe_subtotal_item")
                    dr("total_inafecto") = txtInafecto.EditValue
                    dr("total_afecto") = txtSubTotal.EditValue
                    dr("total_igv") = txtImpuesto.EditValue
                    dr("total") = txtTotal.EditValue
                    ' The total is formatted with "n" and its commas are removed before conversion
                    ' to words. For example, 1234.5 becomes "1,234.50" and then "1234.50", and the
                    ' currency combo's text is appended.
                    dr("total_letras") = Definiciones.Numeros_Letras(Format(txtTotal.EditValue, "n").Replace(",", "")) & " " & cbMoneda.Text
                    dr("subtotal_letras") = Definiciones.Numeros_Letras(Format(txtSubTotal.EditValue, "n").Replace(",", "")) & " " & cbMoneda.Text
                    dr("nro_documento") = Format(txtNumero.EditValue, "0000000")
                    dr("documento_referencia") = txtOC.EditValue
                    dr("importe_transporte") = txtTransporte.EditValue
                    ds.Tables(0).Rows.Add(dr)
                Next
                ' AcceptChanges marks the appended rows as unchanged before the dataset is handed
                ' to the report.
                ds.Tables(0).AcceptChanges()
                repx = New RptDocumentoVenta
                ' LoadLayout reads from a path, so the stored layout text is first written to a
                ' temp file, named at random in the temp folder, and deleted once read.
                Dim fileTemp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) + "_repx"
                ' Only the first series row is used. If the series list is empty, this line throws
                ' and the error is shown through the alert.
                File.WriteAllText(fileTemp, dt_serie.Rows(0)("archivo"))
                repx.LoadLayout(fileTemp)
                File.Delete(fileTemp)
                ' The connection string and data source are set after the layout loads and before
                ' preview, so the loaded layout does not replace them.
                repx.SqlConnection1.ConnectionString = General.Conexion()
                repx.DataSource = ds
                repx.ShowPreview()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the accounting voucher linked to this document as an MDI child, and only when both the
    ''' document and the voucher ids are positive.
    ''' </summary>
    Public Sub Ver_Asiento()
        If _Id_Registro > 0 And IdVoucher > 0 Then
            ' Child windows are matched by the tag "ASIENTO-<IdVoucher>". If one is already open,
            ' it is focused instead of opening a second form for the same voucher.
            For Each ChildForm As Form In MdiParent.MdiChildren
                If ChildForm.Tag = "ASIENTO-" & IdVoucher Then
                    ChildForm.Focus()
                    Exit Sub
                End If
            Next ChildForm
            Dim frm As New Tran_Voucher_Edit
            frm.Id_Registro = IdVoucher
            ' The period comes from the emission date and the ledger from the same sales-ledger
            ' setting that Grabar_Voucher uses, so the form opens in the voucher's own period and
            ' book.
            frm.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            frm.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            frm.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_venta")
            frm.Tag = "ASIENTO-" & IdVoucher
            frm.MdiParent = MdiParent
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Opens the customer edit form modally. If it returns a positive Id_Registro, that customer is
    ''' loaded into busCliente and focus moves on to the currency. Otherwise focus returns to the
    ''' customer search.
    ''' </summary>
    Public Sub Cliente()
        Dim frm As New Man_Cliente_Edit
        frm.ShowDialog()
        If frm.Id_Registro > 0 Then
            busCliente.Codigo = frm.Id_Registro
            cbMoneda.Focus()
        Else
            busCliente.Focus()
        End If
        ' Id_Registro is read before Dispose, which keeps this order necessary.
        frm.Dispose()
    End Sub
    Private Sub LabelControl16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl16.Click

    End Sub

    Private Sub LabelControl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl5.Click

    End Sub

    Private Sub busDocumento_Disposed(sender As Object, e As EventArgs) Handles busDocumento.Disposed

    End Sub

    Private Sub busDocumento_KeyDown(sender As Object, e As KeyEventArgs) Handles busDocumento.KeyDown

    End Sub

    Private Sub busDocumento_Load(sender As Object, e As EventArgs) Handles busDocumento.Load

    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs)
        Actualizar_Labels()
    End Sub

    ''' <summary>
    ''' When a customer is set, the customer's default salesperson fills cboVendedor. An idvendedor
    ''' of 0 or less clears both code and description. An empty customer code leaves the combo
    ''' untouched.
    ''' </summary>
    Private Sub busCliente_Actualizado(Valor As String) Handles busCliente.Actualizado
        If busCliente.Codigo <> "" Then
            If busCliente.Tabla.Rows(0)("idvendedor") > 0 Then
                cboVendedor.Codigo = busCliente.Tabla.Rows(0)("idvendedor")
            Else
                cboVendedor.Codigo = ""
                cboVendedor.Descripcion = ""
            End If
        End If
    End Sub


    Private Sub btnRetencion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetencion.ItemClick
        retencion()
    End Sub
End Class
