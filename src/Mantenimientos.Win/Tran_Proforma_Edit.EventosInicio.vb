' Drives an editing form for one proforma record, identified by `Id_Registro`, where zero means a
' new record. `Inicio` loads the header and three tables (products, suppliers, comparatives) into
' form-level fields and binds them to three grids. The toolbar handlers only dispatch to worker
' routines. `Eliminar` and `Exportar` act on whichever tab is selected. In-grid editing of
' products is gated by the `Editar` flag, which the Edit button raises and any change of focused
' row lowers.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
Imports System.Threading.Thread
Imports System.Runtime.InteropServices

Partial Public Class Tran_Proforma_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property padre As Object
    Public Property Id_Registro As Integer

    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit paths set the same `Tag` value before closing, so the form ends the same way
        ' from the toolbar or the button.
        Me.Tag = "0" 'No envia clave de ingreso'
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0" 'No envia clave de ingreso'
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        Producto()
    End Sub

    Private Sub GridView2_ShowingEditor(sender As Object, e As ComponentModel.CancelEventArgs) Handles GridView2.ShowingEditor
        ' Edit button raises `Editar`; otherwise every attempt to open a cell editor in the
        ' product grid is cancelled, so clicks and typing alone cannot change cells.
        If Editar = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        ' Resetting here limits one Edit click to the row that was focused when it was pressed.
        Editar = False
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' Only the products tab supports editing; on other tabs the button does nothing.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            Editar = True
            GridView2.ShowEditor()
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub busGeneral_Actualizado(Valor As String) Handles busGeneral.Actualizado
        ' Runs the supplier lookup only when the search control produced a code, then clears its
        ' text and refocuses it so another search can start at once.
        If busGeneral.Codigo <> "" Then
            Bus_Proveedor()
        End If
        busGeneral.popTexto.EditValue = ""
        busGeneral.Focus()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir("N")
    End Sub

    Private Sub btnRecepcionar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionar.ItemClick
        Recepcionar()
    End Sub

    Private Sub btnConcurso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Concurso()
    End Sub
    Sub Inicio()
        Try
            ' These five buttons are hidden on every load, whatever the record state; the Enabled
            ' settings below do not make them visible.
            btnRecepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnVistaPrevia.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnGenerarCuadro.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnVerCuadro.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' `_Id_Registro` is the backing field of the auto-property `Id_Registro`, so zero here
            ' means no existing record was passed in.
            If _Id_Registro = 0 Then
                btnImprimir.Enabled = False
                btnRecepcionar.Enabled = False
                deFecha.EditValue = Now
                Me.Text = "Proforma"
                ' A new record loads the lists with id 0 to get their column layout without loaded
                ' rows.
                TB = Compra_Proforma_BL.Listar_Todos_Detalles(0)
                TB_Prov = Compra_Proforma_BL.Listar_Todos_Proveedores(0)
                TB_Comparativos = Compra_Proforma_BL.listaComparativos(_Id_Registro)
            Else
                btnImprimir.Enabled = True
                btnRecepcionar.Enabled = True
                BE = Compra_Proforma_BL.Obtener_Cabecera(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                Numero_Proforma = BE.Numero_Proforma
                deFecha.EditValue = BE.Fecha
                cboEntrega.Codigo = BE.Luegar_entrega
                deDeadLine.EditValue = BE.Deadline
                txtComentario.EditValue = BE.Glosa
                cboFormaPago.Codigo = BE.Codigo_forpag
                txtTiempoEntrega.EditValue = BE.Tiempo_entrega
                ' The number is zero-padded to seven digits, e.g. 42 gives "Proforma N° 0000042";
                ' one state suffix may follow.
                Me.Text = "Proforma N° " & BE.Numero_Proforma.ToString("0000000")
                ' Each state code matches at most one of these checks, so at most one suffix is
                ' appended.
                If BE.Codigo_Estado = "05" Then
                    Me.Text = Me.Text & " - Anulado"
                End If
                If BE.Codigo_Estado = "06" Then
                    Me.Text = Me.Text & " - En Proceso"
                End If
                If BE.Codigo_Estado = "10" Then
                    Me.Text = Me.Text & " - Atendida"
                End If
                TB = Compra_Proforma_BL.Listar_Todos_Detalles(_Id_Registro)
                TB_Prov = Compra_Proforma_BL.Listar_Todos_Proveedores(_Id_Registro)
                TB_Comparativos = Compra_Proforma_BL.listaComparativos(_Id_Registro)

                Dim Rows() As DataRow
                ' Picks suppliers that already have a send date or a receipt date on the proforma.
                Rows = TB_Prov.Select("fecha_envio_proforma IS NOT NULL OR fecha_recepcion_proforma IS NOT NULL")

                If BE.Codigo_Estado = "05" Or BE.Codigo_Estado = "10" Or Rows.Length > 0 Then
                End If
                XtraTabPage1.Select()
            End If 'valor cero 
            ' Binding happens after either branch, so the grids show empty lists for a new record
            ' and loaded rows otherwise; an exception earlier skips binding entirely.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()

            gcProveedores.DataSource = TB_Prov
            gvProveedores.BestFitColumns()

            GridControl3.DataSource = TB_Comparativos
            GridView3.BestFitColumns()

        Catch ex As Exception
            ' Any load failure is reported as an alert with the exception message and the form
            ' stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Eliminar()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' An empty product code in the focused row goes to the error alert instead of the
            ' confirmation dialog.
            If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
                Dim fr As New Mensaje_Confirmacion()
                fr.Titulo = "Eliminar"
                fr.Mensaje = "Eliminar el Producto: " & GridView2.GetFocusedRowCellValue("producto")
                fr.ShowDialog()
                ' Deletion needs both a closed dialog flagged "1" and a positive answer; otherwise
                ' no row is touched.
                If fr.Tag = "1" Then
                    If fr.Respuesta = True Then
                        Dim prod As String
                        prod = GridView2.GetFocusedRowCellValue("producto")
                        Dim Rows() As DataRow
                        ' Matches on product code and request id together, so the same product
                        ' under request 7 and request 9 loses only the row with the focused
                        ' request id.
                        Rows = TB.Select("codigo_producto='" & GridView2.GetFocusedRowCellValue("codigo_producto") & "' AND idsolicitud='" & GridView2.GetFocusedRowCellValue("idsolicitud") & "'")
                        For Each dr As DataRow In Rows
                            dr.Delete()
                        Next
                        AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & prod, "ok", My.Resources.ok)
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
            End If
            ' AcceptChanges runs whether or not anything was deleted; rows marked by `Delete` are
            ' then removed from the table rather than kept in the Deleted state.
            TB.AcceptChanges()
            GridView2.RefreshData()
            GridView2.BestFitColumns()
        Else
            If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                ' Suppliers are identified by a positive `idpersona`; zero or less goes to the
                ' error alert.
                If gvProveedores.GetFocusedRowCellValue("idpersona") > 0 Then
                    Dim fr As New Mensaje_Confirmacion()
                    fr.Titulo = "Eliminar"
                    fr.Mensaje = "Eliminar el Proveedor: " & gvProveedores.GetFocusedRowCellValue("persona")
                    fr.ShowDialog()
                    If fr.Tag = "1" Then
                        If fr.Respuesta = True Then
                            Dim prov As String
                            prov = gvProveedores.GetFocusedRowCellValue("persona")
                            Dim Rows() As DataRow
                            ' Every row with the focused supplier's id is removed, not just the
                            ' focused row.
                            Rows = TB_Prov.Select("idpersona='" & gvProveedores.GetFocusedRowCellValue("idpersona") & "'")
                            For Each dr As DataRow In Rows
                                dr.Delete()
                            Next
                            AlertControl1.Show(Me, "Eliminado", "Se elimino el Proveedor: " & prov, "ok", My.Resources.ok)
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
                End If
                ' As with products, the deleted supplier rows leave the table here instead of
                ' staying marked as Deleted.
                TB_Prov.AcceptChanges()
                gvProveedores.RefreshData()
                gvProveedores.BestFitColumns()
            End If
        End If
    End Sub

    Sub Exportar()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' `GetTempFileName` creates an empty temporary file and returns its path; appending
            ' the suffix yields a different path, so the export is written to a new file beside
            ' it.
            Dim EX As String = My.Computer.FileSystem.GetTempFileName & "_Proforma_Productos.xls"
            GridView2.ExportToXls(EX)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the exported file with whatever program the system associates with the .xls
            ' extension.
            System.Diagnostics.Process.Start(EX)
        Else
            ' Tabs other than products and suppliers export nothing and show no alert.
            If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                Dim EX As String = My.Computer.FileSystem.GetTempFileName & "_Proforma_Proveedores.xls"
                gvProveedores.ExportToXls(EX)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
                System.Diagnostics.Process.Start(EX)
            End If
        End If
    End Sub
End Class
