' Drives an edit form for guarantee deposits: a product grid backed by TBDet, a cash-income entry
' and a printed receipt. Products come in through a picker dialog whose choices are merged into
' TBDet, and edits to the importe column re-total the amount fields. Saving a cash entry goes
' through guardar_caja, which creates or updates a movement in the business layer, prints a
' fixed-width receipt from the form's current values and then closes the form. The Agregar button
' acts on whichever tab page is selected.
Imports TelviZo.BusinessEntities
Partial Public Class DepositosGarantiasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRuc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ClipboardBar1 As DevExpress.XtraRichEdit.UI.ClipboardBar
    Friend WithEvents FontBar1 As DevExpress.XtraRichEdit.UI.FontBar
    Friend WithEvents ParagraphBar1 As DevExpress.XtraRichEdit.UI.ParagraphBar

    ''' <summary>
    ''' Fills the identity number and address from the first row of cboClientes.Tabla, but only when
    ''' Codigo is set.
    ''' </summary>
    Private Sub cboClientes_Actualizado(Valor As String)
        If cboClientes.Codigo <> Nothing Then
            txtRuc.EditValue = cboClientes.Tabla.Rows(0).Item("numero_identidad")
            txtDireccion.EditValue = cboClientes.Tabla.Rows(0).Item("direccion")
        End If
    End Sub

    Private Sub ComodatoEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.inicio()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Me.grabar()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' prepara_ingreso_caja runs first so that BECaja and BEVou are ready before either business
    ''' call. Iddeposito 0 means a new deposit.
    ''' </summary>
    Sub guardar_caja()
        prepara_ingreso_caja()
        If Iddeposito = 0 Then
            ' The returned id is stored before printing because imprimir_caja puts
            ' Idmovimiento_caja on the receipt. A result of 0 or less shows nothing, prints
            ' nothing and leaves the form open.
            Idmovimiento_caja = TelviZo.BusinessLogic.Movimiento_Cuenta_Banco_BL.Nuevo(BECaja, BEVou, Nothing)
            If Idmovimiento_caja > 0 Then
                AlertControl1.Show(Me, "Exito", "Se guardo el ingreso a la Caja : " & cbCaja.Text, "", My.Resources.accept)
                imprimir_caja()
                Me.Close()
            End If
        Else
            ' For an existing deposit, the receipt prints with whatever Idmovimiento_caja already
            ' holds.
            TelviZo.BusinessLogic.Movimiento_Cuenta_Banco_BL.Actualiza(BECaja, BEVou)
            AlertControl1.Show(Me, "Exito", "Se actualizo el ingreso a la Caja : " & cbCaja.Text, "", My.Resources.accept)
            imprimir_caja()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes a 40-column text receipt to a random file name under the configured print path. The
    ''' command shell then sends that file to a printer shared on the local machine.
    ''' </summary>
    Sub imprimir_caja()
        Dim Ancho As Integer = 40
        Dim objWriter As System.IO.StreamWriter
        Dim nombre_archivo As String = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
        objWriter = System.IO.File.CreateText(nombre_archivo)
        ' The Chr(27) lines are printer control sequences, written as-is around the text.
        objWriter.WriteLine(Chr(27) & Chr(33) & Chr(17))
        objWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa"), Ancho))
        objWriter.WriteLine(Chr(27) & "@")
        ' The number is zero-padded to six digits, so 42 prints as "Nro :000042", padded to 40
        ' characters.
        objWriter.WriteLine(("Nro :" & Idmovimiento_caja.ToString("000000")).padright(Ancho))
        objWriter.WriteLine(Chr(8) & Chr(8))

        objWriter.WriteLine(("Fecha Emision : " & deFechaEmision.EditValue).PadRight(Ancho))
        objWriter.WriteLine(("Caja deposito : " & cbCaja.Text).PadRight(Ancho))
        objWriter.WriteLine(("Recibi del Vendedor : ").PadRight(Ancho))
        objWriter.WriteLine(cboVendedor.Descripcion.PadRight(Ancho))
        ' A value of 1 or 2 picks the concept line. Any other value prints no concept.
        If rgTipo.EditValue = 1 Then
            objWriter.WriteLine(("Por concepto : PAGO ANTICIPADO").PadRight(Ancho))
        ElseIf rgTipo.EditValue = 2 Then
            objWriter.WriteLine(("Por concepto : REGULARIZACION").PadRight(Ancho))
        End If
        objWriter.WriteLine(("Nro Operacion : " & txtNumeroOperacion.EditValue).padright(Ancho))
        objWriter.WriteLine(("Importe : " & txtImportePrestamo.EditValue).padright(Ancho))

        objWriter.WriteLine(Chr(8) & Chr(8))
        objWriter.WriteLine(("Cajero(a) : " & System.Configuration.ConfigurationManager.AppSettings("usuario")).PadRight(Ancho))
        objWriter.WriteLine(Now.ToString.PadRight(Ancho))
        objWriter.WriteLine(Chr(27) & "d" & Chr(8))
        objWriter.WriteLine(Chr(27) & "i")
        objWriter.Close()
        ' Shell returns without waiting for the print command. The three-second sleep gives it
        ' time to read the file.
        Call Shell("print /d:\\localhost\bematech """ & nombre_archivo & """", AppWinStyle.Hide)
        Threading.Thread.Sleep(3000)
    End Sub


    ''' <summary>
    ''' The rich-text toolbars are shown only while the fourth tab page is selected.
    ''' </summary>
    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click
        If XtraTabControl1.SelectedTabPage Is XtraTabPage4 Then
            ClipboardBar1.Visible = True
            FontBar1.Visible = True
            ParagraphBar1.Visible = True
        Else
            ClipboardBar1.Visible = False
            FontBar1.Visible = False
            ParagraphBar1.Visible = False
        End If
    End Sub

    Private Sub btnAgregar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        ' The third tab page has no add action.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            producto()
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            ingresoCaja()
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage3 Then
        End If
    End Sub
    Sub ingresoCaja()
        Dim frm As New IngresoCaja()
        frm.Tipo_movimiento = 1
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the product picker for category 6. A Tag of 1 means the user confirmed the selection.
    ''' </summary>
    Sub producto()
        Dim frm As New ProductosInvetarios()
        frm.Idcategoria = 6
        frm.ShowDialog()
        If frm.Tag = 1 Then
            For Each dr As DataRow In frm.Filas
                Dim drDet As DataRow() = TBDet.Select("codigo_producto='" & dr.Item("codigo_producto") & "'")
                ' A product code already in TBDet has its cantidad raised by 1 on every matching
                ' row, whatever quantity was picked.
                If drDet.Length > 0 Then
                    For Each r As DataRow In drDet
                        r.Item("cantidad") = r.Item("cantidad") + 1
                    Next
                Else
                    Dim row As DataRow = TBDet.NewRow
                    ' Compute returns DBNull on an empty table, so the first row gets secuencia 1.
                    ' If the current maximum is 3, the new row gets 4.
                    Dim maxSec As Object = TBDet.Compute("MAX(secuencia)", "")
                    row.Item("secuencia") = If(IsDBNull(maxSec), 0, CInt(maxSec)) + 1
                    row.Item("codigo_producto") = dr.Item("codigo_producto")
                    row.Item("producto") = dr.Item("producto")
                    row.Item("codigo_unimed") = dr.Item("codigo_unimed")
                    row.Item("cantidad") = dr.Item("cantidad")
                    row.Item("botellas") = 0
                    row.Item("cajas") = 0
                    row.Item("importe") = 0
                    TBDet.Rows.Add(row)
                End If
            Next
            GridControl1.DataSource = TBDet
            GridView1.RefreshData()
            GridView1.BestFitColumns()
        End If
    End Sub
    Sub eliminar()
        ' The product name is read before the rows are deleted, so the alert still shows it after
        ' the grid changes.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Eliminar"
            frm.Mensaje = "¿Esta seguro de eliminar el Producto: " & GridView1.GetFocusedRowCellValue("producto") & "?"
            frm.ShowDialog()
            If frm.Tag = "1" Then
                If frm.Respuesta = True Then
                    Dim nombre As String = GridView1.GetFocusedRowCellValue("producto")
                    Dim drDet As DataRow() = TBDet.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each r As DataRow In drDet
                        ' Delete marks the rows as deleted in TBDet; rows added since the last
                        ' AcceptChanges are removed outright.
                        r.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminando", "Se elimino el Producto: " + nombre, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub cboClientes_Actualizado1(Valor As String) Handles cboClientes.Actualizado
        ' An empty or non-numeric code gives Val 0, so neither field is filled. The address
        ' and the identity number come from the first row of Tabla.
        If Val(cboClientes.Codigo) > 0 Then
            txtDireccion.EditValue = cboClientes.Tabla.Rows(0).Item("direccion")
            txtRuc.EditValue = cboClientes.Tabla.Rows(0).Item("numero_identidad")
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Only edits to the importe column trigger a re-total.
        If e.Column.FieldName = "importe" Then
            actualizar_caja()
        End If
    End Sub

    ''' <summary>
    ''' Adds every row's importe and writes the same sum to both amount fields. For example, 10 and
    ''' 15.5 give 25.5.
    ''' </summary>
    Sub actualizar_caja()
        Dim importe As Decimal = 0
        For Each r As DataRow In TBDet.Rows
            importe += r.Item("importe")
        Next
        txtImporte.EditValue = importe
        txtImportePrestamo.EditValue = importe
    End Sub

End Class
