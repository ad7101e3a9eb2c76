' Previews sales documents and bills of exchange produced by mass invoicing of delivery guides,
' and opens their edit forms. ImprimirFT walks TB_FACLst, loads each transaction's header and
' detail lines into a flat DataSet and previews it with the layout text stored in the selected
' series row. ImprimirLE fills the table built by fnEstructura with one row per installment in
' TB_Cuota and previews it with a template fetched through Plantilla_BL. Both write the stored
' layout text to a temporary file so LoadLayout can read it, then delete that file. The
' double-click handlers open edit forms as MDI children and focus an already open form whose Tag
' matches the record instead of opening a second one.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraPrinting

Imports System.IO
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Newtonsoft.Json
Imports Reportes.Win

Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"

#End Region

#Region "Metodo"

    ''' <summary>
    ''' Opens one preview for each TB_FACLst row whose idtransaccion is above zero. Date, client,
    ''' series, number, notes and payment method come from this form's controls, not from the
    ''' transaction, so every preview shows the same values for them. Any exception ends the whole
    ''' loop and shows a single alert.
    ''' </summary>
    Public Sub ImprimirFT()
        Try

            Dim TB_Moneda As New DataTable
            For Each r As DataRow In TB_FACLst.Rows
                ' A DBNull idtransaccion becomes an empty string, which Convert.ToInt32 rejects,
                ' so the Catch block handles it.
                _Id_Registro_FAC = Convert.ToInt32(r("idtransaccion").ToString)
                If _Id_Registro_FAC > 0 Then
                    ' BE is a shared field, and its header totals are repeated on every detail row
                    ' written below.
                    BE = Documento_Transaccion_BL.Obtener_Cabecera(_Id_Registro_FAC)

                    Dim ds As New DataSet
                    Dim ind As Integer = 0

                    Dim be_moneda As New Moneda_BE
                    Dim bl_moneda As New Moneda_BL

                    Dim be_producto As New Producto_BE


                    Dim TB11 As New DataTable

                    ds = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()

                    ' The currency comes from cbMoneda, not from the transaction, and its
                    ' Moneda_reporte text is appended to both amounts in words.
                    be_moneda = bl_moneda.traerMonedaPorID(cbMoneda.EditValue)

                    TB = Documento_Transaccion_BL.Listar_Todos_Detalles(_Id_Registro_FAC)

                    ' Writes one report row per detail line, repeating the header fields on each
                    ' row because the report data is a single flat table.
                    For Each rw As DataRow In TB.Rows
                        Dim dw As DataRow = ds.Tables(0).NewRow

                        dw("fecha") = deFechaEmision.EditValue
                        dw("cliente") = busCliente.Tabla.Rows(0)("persona")
                        dw("cliente_direccion") = busCliente.Tabla.Rows(0)("direccion")
                        dw("cliente_ruc") = busCliente.Tabla.Rows(0)("numero_identidad")

                        dw("cantidad") = rw("cantidad")
                        dw("descripcion") = rw("producto")
                        dw("codigo_producto") = rw("codigo_producto")
                        ' FormatNumber stores text rather than a number, for example 1234.5
                        ' becomes "1,234.50" when the comma is the group separator.
                        dw("pu") = FormatNumber(rw("precio_unitario"), 2)
                        dw("importe") = FormatNumber(rw("importe_total"), 2)
                        dw("importe_subtotal_item") = FormatNumber(rw("importe_subtotal_item"), 2)

                        dw("importe_item") = FormatNumber(rw("importe_subtotal_item"), 2)
                        dw("importe_impuesto_item") = FormatNumber(rw("importe_impuesto"), 2)
                        dw("importe_total_item") = FormatNumber(rw("importe_total"), 2)
                        dw("importe_descuento_item") = FormatNumber(rw("descuento"), 2)
                        dw("porc_dscto") = FormatNumber(rw("porc_descuento"), 2)
                        dw("total_descuento") = FormatNumber(BE.Importe_Descuento, 2)

                        dw("total_inafecto") = 0
                        ' Unlike the other totals, total_afecto is stored as a rounded number, not
                        ' as formatted text.
                        dw("total_afecto") = Math.Round(BE.Importe_SubTotal, 2)
                        dw("total_igv") = FormatNumber(BE.Importe_IGV, 2)
                        dw("total") = FormatNumber(BE.Importe_Total, 2)
                        dw("porcentaje_percepcion") = 0
                        dw("importe_percepcion") = 0
                        dw("glosa_det") = rw("glosa")
                        dw("unidad_medida") = rw("unidad_medida")

                        ' Format "n" gives two decimals with group separators, and removing the
                        ' commas hands Numeros_Letras plain digits, for example 1234.5 gives
                        ' "1,234.50" and then "1234.50".
                        dw("total_letras") = Definiciones.Numeros_Letras(Format(BE.Importe_Total, "n").Replace(",", "")).ToUpper & " " & be_moneda.Moneda_reporte
                        dw("subtotal_letras") = Definiciones.Numeros_Letras(Format(BE.Importe_SubTotal, "n").Replace(",", "")).ToUpper & " " & be_moneda.Moneda_reporte

                        ' A numeric value is padded with zeros, for example 125 becomes "0000125",
                        ' and the series is padded to three digits, so 1 becomes "001".
                        dw("nro_documento") = Format(txtNumero.EditValue, "0000000")
                        dw("nro_serie") = Format(cbSerie.EditValue, "000")

                        dw("tipo_documento") = busDocumento.Tabla.Rows(0)("abreviado")
                        ' The IGV rate is fixed text and is not derived from BE.Importe_IGV.
                        dw("porcentaje_igv") = "18%"
                        ' Currency code "01" prints "S/ ", and every other code prints "US$".
                        dw("simbolo_moneda") = If(BE.Codigo_Moneda = "01", "S/ ", "US$")
                        dw("glosa") = txtObs.EditValue
                        dw("documento_referencia") = ""
                        dw("forma_pago") = cbFormaPago.Text
                        ' The guide number is kept only when it contains "GR". A DBNull value is
                        ' treated as an empty string, so InStr returns 0 and the field is left
                        ' blank.
                        dw("numero_guia_detalle") = IIf(InStr(IIf(IsDBNull(rw("numero_guia")), "", rw("numero_guia")), "GR") <> 0, rw("numero_guia"), "")
                        dw("codigo_padre") = IIf(IsDBNull(rw("codigo_padre")), "", rw("codigo_padre"))
                        ' When producto2 is null, the parent product name is used instead.
                        dw("producto2") = IIf(IsDBNull(rw("producto2")), rw("producto_padre"), rw("producto2"))
                        dw("codigo_color") = IIf(IsDBNull(rw("codigo_color")), "", (rw("codigo_color")))

                        dw("talla") = IIf(IsDBNull(rw("talla")), "", (rw("talla")))


                        ds.Tables(0).Rows.Add(dw)
                    Next

                    ds.Tables(0).AcceptChanges()

                    ' The layout is read from the TB_Serie row at the combo's ItemIndex. A missing
                    ' or empty layout returns from the method, so the current invoice and any
                    ' later ones in the list get no preview.
                    If IsDBNull(TB_Serie.Rows(cbSerie.ItemIndex)("archivo")) OrElse TB_Serie.Rows(cbSerie.ItemIndex)("archivo") = "" Then
                        AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                        Return
                    End If

                    Dim rpt As New Reportes.Win.RptDocumentoVenta
                    ' GetTempFileName creates an empty file. The layout is written to a sibling
                    ' path with a "_repx" suffix, and both paths are deleted once LoadLayout has
                    ' read it.
                    Dim pathtmp As String = My.Computer.FileSystem.GetTempFileName()
                    Dim pathpos As String = pathtmp + "_repx"

                    System.IO.File.WriteAllText(pathpos, TB_Serie.Rows(cbSerie.ItemIndex)("archivo"))

                    rpt.LoadLayout(pathpos)
                    System.IO.File.Delete(pathpos)
                    System.IO.File.Delete(pathtmp)

                    rpt.SqlConnection1.ConnectionString = General.Conexion
                    rpt.DataSource = ds
                    ' The pgVentas control is bound to the same DataSet, and BestFit sizes its
                    ' columns to the data.
                    rpt.pgVentas.DataSource = ds
                    rpt.pgVentas.DataMember = "TB_DOCUMENTO_VENTA"
                    rpt.pgVentas.BestFit()

                    ' ShowPreview does not wait for the window to close, so the loop can leave one
                    ' preview window open for each invoice.
                    rpt.ShowPreview()
                End If
            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a single report with one row per installment in TB_Cuota. Drawee data comes from the
    ''' first row of busCliente2's table, and columns that are not assigned here stay DBNull.
    ''' </summary>
    Public Sub ImprimirLE()
        Try
            Dim ds As New DataSet
            ds = fnEstructura()
            For Each r As DataRow In TB_Cuota.Rows
                Dim dw As DataRow = ds.Tables(0).NewRow
                dw("documento") = r("documento")
                dw("fecha") = Format(deFechaEmision.EditValue, "dd/MM/yyyy")
                dw("fecha_vencimiento") = Format(r("fecha_vence"), "dd/MM/yyyy")
                ' The amount is shown with group separators, while the amount-in-words line
                ' removes the commas before conversion, as in ImprimirFT, but it is not
                ' upper-cased and uses cbMoneda.Text as the currency name.
                dw("importe") = Format(r("importe"), "n")
                ' The company header is read from the application settings key
                ' "cabecera_reporte_empresa".
                dw("empresa") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                dw("importe_letras") = Definiciones.Numeros_Letras(Format(r("importe"), "n").Replace(",", "")) & " " & cbMoneda.Text
                dw("persona") = busCliente2.Descripcion
                dw("persona_direccion") = busCliente2.Tabla.Rows(0)("direccion")
                dw("persona_ruc") = busCliente2.Tabla.Rows(0)("numero_identidad")
                dw("persona_telefono") = busCliente2.Tabla.Rows(0)("telefono")

                ds.Tables(0).Rows.Add(dw)
            Next
            ds.Tables(0).AcceptChanges()

            ' Only the first template row returned is used. An empty result stops the method
            ' before any file or report is created.
            Dim tbPlantilla As DataTable = Plantilla_BL.Lista_CB(7, "N")
            Dim archivo As String = ""

            If tbPlantilla.Rows.Count > 0 Then
                archivo = tbPlantilla.Rows(0)("archivo").ToString
            Else
                AlertControl1.Show(Me, "Error", "Debe crear una plantilla para LxC", "", My.Resources.problema)
                Return
            End If


            Dim rpt As New Rpt_Letra_x_Cobrar

            rpt.SqlConnection1.ConnectionString = General.Conexion

            Dim pathtmp As String = My.Computer.FileSystem.GetTempFileName()
            Dim pathpos As String = pathtmp + "_repx"
            System.IO.File.WriteAllText(pathpos, archivo)

            rpt.LoadLayout(pathpos)
            System.IO.File.Delete(pathpos)
            System.IO.File.Delete(pathtmp)

            ' The girador parameter is cleared after the layout is loaded, so the printed bill
            ' shows it blank.
            rpt.Parameters("girador").Value = ""

            rpt.DataSource = ds
            rpt.DataMember = "TB_LETRA_X_COBRAR"

            rpt.ShowPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Columns.Add with only a name creates String columns, so every value ImprimirLE stores is
    ''' kept as text. The table name is left at the DataTable default.
    ''' </summary>
    Function fnEstructura() As DataSet
        Dim ds As New DataSet
        Dim dt As New DataTable

        dt.Columns.Add("documento")
        dt.Columns.Add("empresa")
        dt.Columns.Add("ruc")
        dt.Columns.Add("fecha")
        dt.Columns.Add("fecha_vencimiento")
        dt.Columns.Add("moneda")
        dt.Columns.Add("glosa")
        dt.Columns.Add("tipo_cambio")
        dt.Columns.Add("total")
        dt.Columns.Add("cliente")
        dt.Columns.Add("cliente_direccion")
        dt.Columns.Add("cliente_ruc")
        dt.Columns.Add("cliente_telefono")
        dt.Columns.Add("proyecto")
        dt.Columns.Add("persona")
        dt.Columns.Add("persona_direccion")
        dt.Columns.Add("persona_ruc")
        dt.Columns.Add("persona_telefono")
        dt.Columns.Add("documento_letra")
        dt.Columns.Add("fecha_det")
        dt.Columns.Add("glosa_det")
        dt.Columns.Add("documento_det")
        dt.Columns.Add("importe")
        dt.Columns.Add("importe_letras")
        dt.Columns.Add("importe_soles")
        dt.Columns.Add("importe_dolares")
        ds.Tables.Add(dt)

        Return ds
    End Function

#End Region

    Private Sub btImprimirLE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimirLE.ItemClick
        ImprimirLE()

    End Sub

    ''' <summary>
    ''' GridControl1 opens the bill editor, while GridControl2 opens the invoice editor.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.DoubleClick
        EditarLE()
    End Sub


    ''' <summary>
    ''' Each form's Tag "DOCUMENTO-" plus the transaction id identifies it among the MDI siblings,
    ''' so double-clicking a row that is already open only focuses the existing form. This requires
    ''' the form to have an MdiParent.
    ''' </summary>
    Sub EditarFT()
        If gcFactura.GetFocusedRowCellValue("idtransaccion") > 0 Then

            For Each mdichild As Form In Me.MdiParent.MdiChildren
                If mdichild.Tag = "DOCUMENTO-" & gcFactura.GetFocusedRowCellValue("idtransaccion") Then
                    mdichild.Focus()
                    Exit Sub
                End If
            Next

            Dim child As New Tran_Documento_Venta_Edit
            child.Id_Registro = gcFactura.GetFocusedRowCellValue("idtransaccion")
            child.Codigo_documento = gcFactura.GetFocusedRowCellValue("codigo_documento")
            child.Tag = "DOCUMENTO-" & gcFactura.GetFocusedRowCellValue("idtransaccion")
            child.MdiParent = Me.MdiParent
            ' The edit form is always opened with consignment turned off ("N").
            child.Flag_consignacion = "N"
            child.Show()

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same reuse-by-Tag pattern as EditarFT, keyed on idcredito with the
    ''' "REGISTRO-LETRAS-X-COBRAR-" prefix.
    ''' </summary>
    Sub EditarLE()
        If gcLetra.GetFocusedRowCellValue("idcredito") > 0 Then

            For Each mdichild As Form In Me.MdiParent.MdiChildren
                If mdichild.Tag = "REGISTRO-LETRAS-X-COBRAR-" & gcLetra.GetFocusedRowCellValue("idcredito") Then
                    mdichild.Focus()
                    Exit Sub
                End If
            Next

            Dim child As New Tran_Documento_Letra_X_Cobrar_Edit
            child.Id_Registro = gcLetra.GetFocusedRowCellValue("idcredito")
            child.Tag = "REGISTRO-LETRAS-X-COBRAR-" & gcLetra.GetFocusedRowCellValue("idcredito")
            child.MdiParent = Me.MdiParent
            child.Show()

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl2.DoubleClick
        EditarFT()
    End Sub

    ''' <summary>
    ''' Opens the installments dialog modally with TB_Cuota, the same table ImprimirLE reads. It
    ''' only opens when there is at least one installment.
    ''' </summary>
    Private Sub blbCuotas_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles blbCuotas.ItemClick
        If TB_Cuota.Rows.Count > 0 Then
            Dim frm As New GuiasMasivaLtCuotas
            frm.TB = TB_Cuota
            frm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "Este pedido no tiene para generar Letras", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Sets the next document number to the series' numero_actual plus one, for example 124 gives
    ''' 125. Val turns a value like "001" into 1 before the filter text is built. If several rows
    ''' match, the last one wins, and if none match the number is left unchanged.
    ''' </summary>
    Private Sub cbSerie_EditValueChanged(sender As Object, e As EventArgs) Handles cbSerie.EditValueChanged
        If Not IsNothing(TB_Serie) Then
            If TB_Serie.Rows.Count > 0 Then
                For Each r As DataRow In TB_Serie.Select("numero_serie='" & Val(cbSerie.EditValue) & "'")
                    txtNumero.EditValue = r("numero_actual") + 1
                Next

            End If
        End If

    End Sub
End Class
