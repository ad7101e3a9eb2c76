' Edits one user group and its list of member users. On load it shows or hides the save and export
' buttons by the current user's permissions, then fills the header fields and binds TB to the
' grid: an empty detail list for a new group, or the stored header and members for an existing
' one. Id_Registro drives every branch, with 0 meaning a new record. Each committed grid row is
' checked for a duplicate user, rows can be deleted or exported, and saving rebuilds BE with one
' detail per row before calling Nuevo or Actualiza.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

Partial Public Class Man_Erp_Grupo_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

#Region "Variables"

#End Region

#Region "Propiedades"

    Private _Id_Registro As Integer

    ''' <summary>
    ''' Zero selects new-group mode, both when loading and when saving; any other value is the group
    ''' id that is loaded and later updated. CargarDatos reads it during Load, so it must be set
    ''' before the form is shown.
    ''' </summary>
    Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

#End Region

#Region "Inicializador"


#End Region

#Region "Eventos"

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Data is loaded here, so Id_Registro has to be set before this event fires.
    ''' </summary>
    Private Sub Man_Marca_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub GridView2_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView2.RowUpdated
        'validar que el usuario no se duplique
        Dim CurrentRow As DataRow

        ' The edited row is read before the table is touched, because the row is marked deleted
        ' two steps later.
        CurrentRow = e.Row.row
        Dim usuario As String = CurrentRow("codigo_usuario")
        ' Committing first turns every pending edit into an unchanged row, so the Delete below
        ' only marks this row and RejectChanges can later restore exactly it.
        TB.AcceptChanges()
        ' Marking the row Deleted takes it out of the comparison, so it cannot match itself.
        CurrentRow.Delete()

        ' Example: rows U1 and U2 exist and a new row is set to U1; the new row is marked Deleted,
        ' the first row matches, and the new row is discarded.
        For Each row As DataRow In TB.Rows
            If row.RowState <> DataRowState.Deleted Then
                If usuario = row("codigo_usuario") Then
                    AlertControl1.Show(Me, "Duplicado", "El usuario ya se encuentra en la lista", "Error", My.Resources.problema)
                    ' Accepting a Deleted row removes it for good, which drops the duplicate entry
                    ' from the grid.
                    TB.AcceptChanges()
                    Return
                End If
            End If
        Next

        ' No match was found, so undoing the Delete brings the edited row back as an unchanged
        ' row.
        TB.RejectChanges()


    End Sub

#End Region

#Region "Metodos"

    Sub Valida_Usuario()
        Try
            If _Id_Registro = 0 Then
                ' IIf yields 0 or 1, which for a DevExpress bar item mean Always and Never, so a
                ' missing permission hides the button. New and existing groups are checked against
                ' different access types.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MANT_ERP_GRUPO_USUARIOS, eTipoAcceso.Nuevo) = True, 0, 1)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MANT_ERP_GRUPO_USUARIOS, eTipoAcceso.Modificacion) = True, 0, 1)
            End If


            ' Export depends on the print permission, whatever the record mode.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MANT_ERP_GRUPO_USUARIOS, eTipoAcceso.Print) = True, 0, 1)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Exportar()

        ' GetTempFileName creates an empty temp file. The appended suffix gives a separate name,
        ' so each export writes a new .xls file.
        ' The empty file itself is removed once its name is taken.
        Dim ArchivoTemporal As String = My.Computer.FileSystem.GetTempFileName()
        Dim NombreArchivo As String = ArchivoTemporal + "_Usuarios.xls"
        My.Computer.FileSystem.DeleteFile(ArchivoTemporal)
        ' The grid view is exported as shown, so only its visible columns and any active filter
        ' apply.
        GridView2.ExportToXls(NombreArchivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        'mostrar
        Process.Start(NombreArchivo)

    End Sub

    Sub Eliminar()

        ' The check reads the focused row, but DeleteSelectedRows below removes every selected
        ' row.
        If GridView2.GetFocusedRowCellValue("codigo_usuario") <> "" Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                GridView2.DeleteSelectedRows()
                ' Accepting right away removes the deleted rows from TB, so the save loop in
                ' Grabar never meets a Deleted row.
                TB.AcceptChanges()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

    Sub CargarDatos()

        Try
            ' Permissions are applied before any data is read, so the buttons are set even if
            ' loading fails.
            Valida_Usuario()

            cbUsuario.DataSource = UsuarioBL.ListaCB

            If _Id_Registro = 0 Then
                Me.Text = "Grupo"
                lbMarca.Caption = "Grupo"
                TB = Erp_Grupo_BL.Listar_Todos_Detalles(0)
            Else
                'caption titulo
                Me.Text = "Grupo (# " & _Id_Registro & ")"
                lbMarca.Caption = "Grupo (# " & _Id_Registro & ")"
                'cargar datos
                BE = Erp_Grupo_BL.Obtener(_Id_Registro)
                ' The audit id is kept apart from BE and copied back into it in Grabar.
                IdAuditoria = BE.IdAuditoria
                chEstado.EditValue = BE.IdEstado
                txtDesc.EditValue = BE.Grupo
                txtObs.EditValue = BE.Obs
                TB = Erp_Grupo_BL.Listar_Todos_Detalles(_Id_Registro)
            End If

            GridControl1.DataSource = TB
            GridView2.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Grabar()

        Try

            ' Pushes any pending cell edit into TB, which raises RowUpdated and may drop a
            ' duplicate row before the count and loop below.
            GridView2.UpdateCurrentRow()
            ' After this every row is unchanged, so reading codigo_usuario in the loop below
            ' cannot hit a deleted row.
            TB.AcceptChanges()

            If DxValidationProvider1.Validate = False Then
                Exit Sub
            End If

            ' A group needs at least one member, so an empty grid stops the save.
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Elija un usuario por lo menos para el grupo", "error", My.Resources.problema)
                Exit Sub
            End If

            BE.IdGrupo = _Id_Registro
            BE.IdAuditoria = IdAuditoria
            BE.IdEstado = chEstado.EditValue
            BE.Grupo = txtDesc.EditValue
            BE.Obs = txtObs.EditValue

            Dim detalle As Erp_Grupo_BE.DetalleBE
            Dim detalles As List(Of Erp_Grupo_BE.DetalleBE) = New List(Of Erp_Grupo_BE.DetalleBE)
            ' One detail per remaining grid row.
            For Each row As DataRow In TB.Rows
                detalle = New Erp_Grupo_BE.DetalleBE()
                detalle.Codigo_Usuario = row("codigo_usuario")
                detalles.Add(detalle)
            Next

            BE.Detalles = detalles

            If Id_Registro = 0 Then
                ' The form closes only on success; on failure it stays open so the user can retry.
                If Erp_Grupo_BL.Nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Grupo", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Erp_Grupo_BL.Actualiza(BE) = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Grupo", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
#End Region

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
