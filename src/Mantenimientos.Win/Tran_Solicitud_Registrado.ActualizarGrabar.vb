' Loads received request details into a grid and lets the user mark requests with an "ok" flag
' before confirming the selection. Actualizar disables the action buttons and starts
' BackgroundWorker1. Actualizar_Inicio fills TB, and records any failure in Msje_Error instead of
' throwing. Actualizar_Fin reads that field to either show an alert or bind TB to the grid.
' Double-clicks flip the flag in TB, and Grabar closes the form only when at least one row is
' flagged.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Partial Public Class Tran_Solicitud_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only the two credentials matched here make the column visible; any other credential leaves
    ''' it unchanged.
    ''' </summary>
    Sub personaliza()
        Select Case CredencialSistema
            Case eCredencial.Fenvinor_Torvovan
                colPartida.Visible = True
            Case 140
                colPartida.Visible = True
        End Select
    End Sub

    Public Sub Actualizar()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Both buttons stay disabled until Actualizar_Fin runs, so neither can act on TB while it
        ' is being replaced.
        btnGrabar.Enabled = False
        btnAuditoria.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub Actualizar_Inicio()
        ' This is cleared first so that an error from an earlier load is not reported again after
        ' a successful one.
        Msje_Error = ""
        Try
            TB = Compra_Solicitud_BL.Listar_Todos_Detalles_Recepcionados()
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    Public Sub Grabar()
        Try
            ' This commits any pending edit in the focused row to the data source before the rows
            ' are counted and filtered.
            GridView1.UpdateCurrentRow()

            If GridView1.RowCount = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun producto", "error", My.Resources.problema)
                Exit Sub
            End If

            ' True concatenates as the text "True", so the filter becomes ok='True'.
            _Filas = TB.Select("ok='" & True & "'")
            If _Filas.Length = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun producto", "error", My.Resources.problema)
                Exit Sub
            End If

            ' A Tag of "1" tells the opener that the selection was confirmed; closing the form any
            ' other way leaves Tag as it was.
            Me.Tag = "1"
            Me.Close()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub Exportar()
        ' The suffix is appended to a fresh temp name, giving a distinct .xls path beside it.
        Dim _File As String = My.Computer.FileSystem.GetTempFileName() + "_Solicitudes_Productos.xls"
        GridView1.ExportToXls(_File)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(_File)
    End Sub

    Public Sub Auditoria()
        ' A focused idsolicitud above zero gates the audit view, but the viewer is keyed by the
        ' idauditoria column.
        If GridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
            Dim _Buscar_Auditoria As New Ver_Auditoria
            _Buscar_Auditoria.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            _Buscar_Auditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim _Fila As DataRow
        For Each _Fila In TB.Rows
            ' Every row sharing the focused idsolicitud is flipped, so several detail lines of one
            ' request toggle together.
            If _Fila("idsolicitud") = GridView1.GetFocusedRowCellValue("idsolicitud") Then
                If _Fila("ok") = True Then
                    _Fila("ok") = False
                Else
                    _Fila("ok") = True
                End If
            End If
        Next
        ' AcceptChanges leaves the flag edits with no pending row state.
        TB.AcceptChanges()
        GridView1.RefreshData()
    End Sub

    ''' <summary>
    ''' This mirrors the grid double-click, so either control toggles the focused request.
    ''' </summary>
    Private Sub ch_DoubleClick(sender As Object, e As EventArgs) Handles ch.DoubleClick
        Dim _Fila As DataRow
        For Each _Fila In TB.Rows
            If _Fila("idsolicitud") = GridView1.GetFocusedRowCellValue("idsolicitud") Then
                If _Fila("ok") = True Then
                    _Fila("ok") = False
                Else
                    _Fila("ok") = True
                End If
            End If
        Next
        TB.AcceptChanges()
        GridView1.RefreshData()
    End Sub

End Class
