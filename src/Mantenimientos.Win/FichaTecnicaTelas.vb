' Lists products with a technical sheet, filtered by category, brand, supplier, product text and
' season, and opens an editor for the focused grid row. On load the brand and category lookups are
' filled and the category named TELAS is preselected. Either refresh button starts the background
' worker. Its DoWork builds a SQL condition string from the controls and loads the result into TB.
' Its completion handler re-enables the buttons, then shows the error kept in msg_error or binds
' TB to the grid.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Public Class FichaTecnicaTelas
    Dim msg_error As String
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub FichaTecnicaTelas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub inicio()
        cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
        Dim dtCategorias = FamiliaCategoria_BL.Lista_CB("")
        cbCategoria.Properties.DataSource = dtCategorias
        ' UCase makes the match ignore case. If no category matches, EditValue stays empty and no
        ' category condition is added.
        Dim drcat As DataRow = dtCategorias.AsEnumerable.FirstOrDefault(Function(x) UCase(x("categoria")) = "TELAS")
        If Not IsNothing(drcat) Then
            cbCategoria.EditValue = drcat.Item("idcategoria")

        End If
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Dim TB As New DataTable
    Dim filtro As String
    Public Sub actualizar()
        ' Both buttons stay disabled until hilo_fin, so RunWorkerAsync is not called again while
        ' the worker is still busy.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Each condition starts with " and ", so filtro is a chain of
    ''' clauses that the business layer appends to its query.
    ''' </summary>
    Public Sub hilo_inicio()
        Try
            Dim Temporada As String = String.Empty
            filtro = String.Empty

            If Not IsNothing(cbCategoria.EditValue) Then
                filtro = " and a.idcategoria=" & cbCategoria.EditValue
            End If
            If cbMarca.EditValue <> "" Then
                ' The brand value goes unquoted into an in (...) list, so it must already be a
                ' list of codes valid in SQL.
                filtro = filtro & " and a.codigo_marca in (" & cbMarca.EditValue & ") "
            End If

            If cboProveedor.Codigo <> "" Then
                ' Doubling single quotes keeps the supplier code inside its SQL string literal.
                filtro = filtro & " and a.idpersona='" & Replace(cboProveedor.Codigo, "'", "''") & "' "
            End If

            If txtFiltro.EditValue <> "" Then
                Dim texto As String = Replace(CStr(txtFiltro.EditValue), "'", "''")

                ' For example, index 0 with text AB adds " and a.codigo_producto like '%AB%' ".
                ' Any index other than 0 or 1 searches both the code and the name.
                If rgFiltro.SelectedIndex = 0 Then
                    filtro = filtro & " and a.codigo_producto like '%" & texto & "%' "
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    filtro = filtro & " and a.producto like '%" & texto & "%' "
                Else
                    filtro = filtro & " and (a.codigo_producto like '%" & texto & "%' or a.producto like '%" & texto & "%') "
                End If


            End If

            ' The season goes to the business call as its own argument, not inside filtro.
            If cboTemporada.Codigo <> "" Then
                Temporada = cboTemporada.Codigo
            End If


            TB = Producto_BL.listaTelasConFichaTecnica(filtro, Temporada)


        Catch ex As Exception
            ' On failure TB keeps its previous table, and only the message reaches hilo_fin.
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            ' Clearing the message stops the next refresh from being reported as a failure.
            msg_error = ""
        Else
            gcFicha.DataSource = TB
            gvFicha.BestFitColumns()
        End If
    End Sub


    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnVerFichaTecnica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerFichaTecnica.ItemClick
        editar()
    End Sub
    Public Sub editar()

        ' The editor opens only when the focused row has a product code. That code reaches the
        ' edit form through Codigo_padre before the modal dialog is shown.
        If gvFicha.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim ficha As New FichaTecnicaTelasEdit
            ficha.Codigo_padre = gvFicha.GetFocusedRowCellValue("codigo_producto")
            ficha.ShowDialog()
        End If
    End Sub

    Private Sub gcFicha_DoubleClick(sender As Object, e As EventArgs) Handles gcFicha.DoubleClick
        editar()
    End Sub

    Private Sub cboTemporada_Load(sender As Object, e As EventArgs) Handles cboTemporada.Load

    End Sub
End Class
