' Edits one "fase" record and the list of responsables assigned to it, using DevExpress editors
' and a grid bound to a shared DataTable. On load, Inicio sets button visibility by user
' permission, then either prepares a new record (Id_Registro 0) or loads the existing record and
' its detail rows into TB. The grid, RowUpdated, Eliminar and Grabar all work on that same TB.
' Grabar copies the editors and each TB row into BE, then calls Nuevo or actualiza and closes the
' form on success. Id_Registro and TBFases are read when the form loads or saves, so the caller
' sets them before showing it.
Imports Reportes.Win
Imports SPM
Imports Utilitarios
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class Man_fase_Edit

    ''' <summary>
    ''' Backing field for TBFases; it is only read by Grabar, to look for an existing phase with the
    ''' same name.
    ''' </summary>
    Dim _TBFase As DataTable
    ''' <summary>
    ''' Filled by Obtener when editing and then overwritten by Grabar, so any BE members Grabar does
    ''' not assign keep their loaded values.
    ''' </summary>
    Dim BE As New Fases_BE
    ''' <summary>
    ''' Taken from the loaded record and passed back unchanged on save; stays 0 for a new record.
    ''' </summary>
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Detail table bound to the grid; Grabar builds BE.detalles from its rows and refuses to save
    ''' if it has none.
    ''' </summary>
    Dim TB As New DataTable

    Public Property Id_Registro As Integer
    Public Property TBFases As DataTable
        Get
            Return _TBFase
        End Get
        Set(value As DataTable)
            _TBFase = value
        End Set
    End Property


    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnEliminar.ItemClick
        Eliminar()
    End Sub

    ''' <summary>
    ''' Rejects a responsable that is already in the list. AcceptChanges commits pending edits so
    ''' RejectChanges can later undo only the temporary delete; the edited row is deleted so the
    ''' loop skips it. If another row matches, AcceptChanges makes the delete final and the
    ''' duplicate disappears. Example: rows 3 and 5, second edited to 3 → the first row matches and
    ''' the edited row is removed.
    ''' </summary>
    Private Sub GridView2_RowUpdated(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView2.RowUpdated

        Dim row As DataRow = e.Row.row
        Dim iddet As Integer = row("idresponsable")

        TB.AcceptChanges()
        row.Delete()

        For Each dr As System.Data.DataRow In TB.Rows
            ' Reads as (RowState = Deleted) = False; deleted rows are skipped because their column
            ' values cannot be read.
            If dr.RowState = DataRowState.Deleted = False Then
                If (iddet = dr("idresponsable")) Then
                    AlertControl1.Show(Me, "Duplicado", "El responsable ya se encuentra en la lista", "Error", My.Resources.problema)
                    TB.AcceptChanges()
                    Exit Sub
                End If
            End If
        Next
        TB.RejectChanges()

    End Sub

    Public Sub ValidaUsuario()
        Try

            ' An existing record needs update permission to save, a new one needs create
            ' permission; a hidden button cannot be clicked.
            If _Id_Registro > 0 Then
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_fase, eTipoAcceso.Actualizacion), BarItemVisibility.Always, BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_fase, eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
            End If
            BtnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_fase, eTipoAcceso.Impresion), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Close()
    End Sub

    Public Sub Inicio()
        Try

            ValidaUsuario()
            cbResponsable.DataSource = Responsable_BL.Listar_CB()

            If _Id_Registro = 0 Then
                lbFase.Caption = "Fase"
                Me.Text = "Fase"
                ' Details are requested for id 0 so the grid has a table to fill for a new record.
                TB = TelviZo.BusinessLogic.Fases_BL.Listar_Todos_Detalles(0)
            Else
                lbFase.Caption = "Fase (# " & _Id_Registro & ")"
                Me.Text = "Fase (# " & _Id_Registro & ")"
                BE = TelviZo.BusinessLogic.Fases_BL.Obtener(_Id_Registro)
                txtDesc.EditValue = BE.Fase
                ChDesarrollo.EditValue = BE.Flag_Desarrollo
                ChProduccion.EditValue = BE.Flag_Produccion
                chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
                TxtOrden.EditValue = BE.orden
                TB = TelviZo.BusinessLogic.Fases_BL.Listar_Todos_Detalles(Id_Registro)
            End If
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            Dim _Rpta As Boolean

            ' Stops before anything is copied if any rule on the validation provider fails.
            If (Not DxValidationProvider1.Validate()) Then Exit Sub

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Elija un responsable por lo menos para la fase", "error", My.Resources.problema)
                Exit Sub
            End If

            BE.IdFase = _Id_Registro
            BE.Fase = txtDesc.EditValue
            BE.Flag_Desarrollo = ChDesarrollo.EditValue
            BE.Flag_Produccion = ChProduccion.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.orden = TxtOrden.EditValue

            Dim DETALL As List(Of Fases_BE.DetalleBE) = New List(Of Fases_BE.DetalleBE)
            Dim dr As DataRow
            ' Only idresponsable is sent per row. Rows removed through Eliminar are already
            ' accepted, so no deleted rows are met here.
            For Each dr In TB.Rows
                Dim d As New Fases_BE.DetalleBE
                d.idresponsable = dr("idresponsable")
                DETALL.Add(d)
            Next
            BE.detalles = DETALL

            If Id_Registro = 0 Then
                ' Duplicate names are checked only when creating and only if the caller supplied
                ' TBFases; the first match shows the alert and returns without saving.
                If Not IsNothing(TBFases) Then
                    Dim drfases As DataRow()
                    ' Single quotes are doubled for the Select filter syntax, e.g. O'Neil becomes
                    ' 'O''Neil'.
                    drfases = TBFases.Select("fase='" & Replace(txtDesc.EditValue, "'", "''") & "'")
                    For i = 0 To drfases.Length - 1 Step 1
                        Dim row As DataRow = drfases(i)
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Fase duplicada, verifique.", "", My.Resources.problema)
                        Return
                    Next
                End If
            End If


            If Id_Registro = 0 Then
                _Rpta = TelviZo.BusinessLogic.Fases_BL.Nuevo(BE)
                ' On success the form closes; on failure it stays open with the data kept for
                ' another attempt.
                If _Rpta = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Fase: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                _Rpta = TelviZo.BusinessLogic.Fases_BL.actualiza(BE)
                If _Rpta = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Fase: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()
        Dim pathFileXls As String
        ' The suffix is appended to a temporary file name, so the export is written to a new file
        ' next to it.
        pathFileXls = My.Computer.FileSystem.GetTempFileName & "_Responsables.xls"
        GridView2.ExportToXls(pathFileXls)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        System.Diagnostics.Process.Start(pathFileXls)
    End Sub

    Public Sub Eliminar()
        ' Works only when the focused row has an idresponsable above 0. DeleteSelectedRows removes
        ' every selected row, which may be more than the focused one.
        If GridView2.GetFocusedRowCellValue("idresponsable") > 0 Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                GridView2.DeleteSelectedRows()
                ' Commits the deletion so the rows leave TB entirely, which the Grabar loop relies
                ' on.
                TB.AcceptChanges()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

End Class
