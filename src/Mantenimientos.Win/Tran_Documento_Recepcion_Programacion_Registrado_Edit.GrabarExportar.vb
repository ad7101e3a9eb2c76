' Binds the document table TB to a banded grid, lets the user tick rows, returns the ticked rows,
' exports the grid to Excel and opens an audit viewer for the focused row. Actualizar_Fin hides
' BarEditItem1, re-enables the buttons and binds TB only when Msje_Error is empty. Grabar works on
' TB: it leaves the ticked rows in _Filas and sets Tag to "1" before closing.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Partial Public Class Tran_Documento_Recepcion_Programacion_Registrado_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Dim TB As DataTable
    Dim Msje_Error As String
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnAuditoria.Enabled = True
        ' An empty Msje_Error means success; otherwise the grid keeps its previous data source.
        If Msje_Error = "" Then
            Me.GridControl1.DataSource = Me.TB
            Me.BandedGridView1.BestFitColumns()
        Else
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        End If
    End Sub
    Sub Grabar()
        Try
            ' Commits any pending cell edit, such as a just-ticked ok box, into TB before TB is
            ' filtered.
            Me.BandedGridView1.UpdateCurrentRow()
            If Me.BandedGridView1.RowCount = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                Exit Sub
            End If

            ' Concatenating True builds the filter "ok='True'", which matches rows whose ok column
            ' is true.
            _Filas = TB.Select("ok='" & True & "'")
            If _Filas.Length = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                Exit Sub
            End If

            ' Tag "1" marks a close through Grabar, with _Filas holding the chosen rows.
            Me.Tag = "1"
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Exportar()

        ' GetTempFileName creates an empty temp file, so appending the suffix gives a separate
        ' path beside it.
        Dim ruta As String = My.Computer.FileSystem.GetTempFileName & "_Documentos_Pendientes.xls"

        Me.BandedGridView1.ExportToXls(ruta)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported .xls in whatever application the shell associates with that file
        ' type.
        Process.Start(ruta)
    End Sub
    Sub Auditoria()
        ' Only a focused row with codigo_recepcion above zero opens the viewer, and Actualizar
        ' runs after the dialog closes.
        If Me.BandedGridView1.GetFocusedRowCellValue("codigo_recepcion") > 0 Then
            Dim _UI As New Ver_Auditoria
            _UI.Id_Registro = CInt(Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"))
            _UI.ShowDialog()
            Me.Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
