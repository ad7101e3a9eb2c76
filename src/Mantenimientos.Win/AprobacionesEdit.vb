' Edits one approval rule: a header with description, amount, currency and sequence flag, plus a
' grid of approval groups, each with a required flag and a level. On load, inicio fills the group
' and currency lookups. It then either loads the detail table for id 0 or loads the header and
' details of Id_Registro. The DataTable TB is bound to the grid and shared by the add, delete,
' duplicate-check and save handlers. Grabar validates the rows, copies form values and rows into
' BE, and calls nuevo when Id_Registro is 0 or actualiza otherwise, closing the form on success.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports System.Data.SqlClient
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.Utils
Public Class AprobacionesEdit


#Region "Public Propiedades"


    ''' <summary>
    ''' Header entity: filled from the stored record in inicio when editing, then overwritten with
    ''' form values in Grabar before it goes to the business layer.
    ''' </summary>
    Dim BE As New Aprobaciones_BE
    ''' <summary>
    ''' Detail rows bound to GridControl2; inicio replaces this table, so the grid binding is set
    ''' only after it is loaded.
    ''' </summary>
    Dim TB As New DataTable
    Public Property Idempresa As Integer

    Public Property Id_Registro As Integer
    ''' <summary>
    ''' Audit id read from the loaded record, or 0 for a new one, and passed back unchanged on save.
    ''' </summary>
    Public Property IdAuditoria As Integer

#End Region
#Region "Barra de Herramientas"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
#End Region


#Region "Metodos Privados"
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
#End Region

    ''' <summary>
    ''' Rejects a group already present in another row: the edited row is deleted for a moment so
    ''' the loop compares it only against the other rows.
    ''' </summary>
    Private Sub GridView2_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView2.RowUpdated
        Dim drActual As DataRow

        drActual = e.Row.row
        Dim glosa As String = drActual("idgrupo_aprobacion")
        Dim drw As DataRow
        ' Committing first makes the edited value the row's baseline, so the final RejectChanges
        ' undoes only the deletion and keeps the new value.
        TB.AcceptChanges()
        drActual.Delete()
        For Each drw In TB.Rows
            If drw.RowState <> DataRowState.Deleted Then
                If glosa = drw("idgrupo_aprobacion") Then
                    AlertControl1.Show(Me, "Duplicado", "El usuario ya se encuentra en la lista", "Error", My.Resources.problema)
                    ' Committing here makes the deletion permanent, so the duplicate row leaves
                    ' the grid; for example, with groups 3 and 5 listed, editing a third row to 3
                    ' removes that row.
                    TB.AcceptChanges()
                    Exit Sub
                End If
            End If
        Next
        TB.RejectChanges()

    End Sub

    Sub Valida_Usuario()
        Try
            If _Id_Registro = 0 Then
                ' In BarItemVisibility, 0 shows the save button and 1 hides it; new records need
                ' Nuevo access and existing ones need Modificar.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.AprobacionesEdit, eTipoAcceso.Nuevo), 0, 1)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.AprobacionesEdit, eTipoAcceso.Modificar), 0, 1)

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
#Region "Sub Java's"

    Sub Salir()
        Me.Close()
    End Sub

    Sub Eliminar()
        ' Rows still holding the placeholder group 0 from btnAgregar count as not selected and
        ' fall through to the error below.
        If GridView2.GetFocusedRowCellValue("idgrupo_aprobacion") > 0 Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                GridView2.DeleteSelectedRows()
                ' Purges the Deleted row so Grabar's loop never reads fields from a deleted row.
                TB.AcceptChanges()
            End If
            Return
        End If
        AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
    End Sub
    Sub inicio()
        Try


            Me.cboGrupos.DataSource = Aprobaciones_BL.traerCabecerasGrupoAprobaciones

            Me.cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")

            ' Id_Registro 0 means a new rule, so the detail table is loaded for id 0 and the
            ' sequence flag defaults to N.
            If Id_Registro = 0 Then
                TB = Aprobaciones_BL.traerDetalleAprobaciones(0)
                Me.chkSecuencia.EditValue = "N"
                IdAuditoria = 0
            Else
                BE = Aprobaciones_BL.traeAprobacionPoriD(Id_Registro)
                Me.txtglosa.EditValue = BE.Glosa
                Me.txtImporte.EditValue = BE.Importe
                IdAuditoria = BE.Idauditoria
                Me.cbMoneda.EditValue = BE.Codigo_moneda
                Me.chkSecuencia.EditValue = BE.Flag_secuencia
                TB = Aprobaciones_BL.traerDetalleAprobaciones(Id_Registro)
            End If


            Me.GridControl2.DataSource = TB
            Me.GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    Sub Grabar()
        Try
            ' Removes rows marked Deleted so the count and loop below see only live rows.
            TB.AcceptChanges()
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Elija un usuario por lo menos para el grupo.", "error", My.Resources.problema)
                Return
            End If

            If Me.cbMoneda.EditValue = "" Then
                AlertControl1.Show(Me, "Error", "Debe eligir una moneda.", "error", My.Resources.problema)
                Return
            End If

            BE.Idaprobacion = _Id_Registro

            BE.Idauditoria = IdAuditoria
            BE.Glosa = Me.txtglosa.EditValue
            BE.Importe = Me.txtImporte.EditValue
            BE.Codigo_moneda = Me.cbMoneda.EditValue
            ' The company comes from the idempresa app setting, not from the Idempresa property.
            BE.Idempresa = Configuration.ConfigurationManager.AppSettings("idempresa")

            BE.Flag_secuencia = Me.chkSecuencia.EditValue

            Dim detalles As New List(Of Aprobaciones_BE.AprobacionesDetalle_BE)
            Dim detalle As Aprobaciones_BE.AprobacionesDetalle_BE

            For Each dr As DataRow In TB.Rows
                ' A single row still on placeholder group 0 cancels the whole save before anything
                ' is sent.
                If dr("idgrupo_aprobacion") = 0 Then
                    AlertControl1.Show(Me, "Error", "Elija un grupo para cada registro.", "error", My.Resources.problema)
                    Return
                End If
                detalle = New Aprobaciones_BE.AprobacionesDetalle_BE
                detalle.Idgrupo_aprobacion = dr("idgrupo_aprobacion")
                detalle.Requerido = dr("requerido")
                ' An empty level is sent as 0.
                detalle.Nivel = IIf(IsDBNull(dr("nivel")), 0, dr("nivel"))
                detalles.Add(detalle)

            Next
            BE.Detalles = detalles

            ' On failure the form stays open with its data, so the user can retry.
            If Id_Registro = 0 Then
                If Aprobaciones_BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Grupo", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Aprobaciones_BL.actualiza(BE) Then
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
    Private Sub AprobacionesEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        Dim dr As DataRow
        ' New rows start with requerido N and placeholder group 0, which Grabar and Eliminar treat
        ' as no group chosen; AcceptChanges then marks the row Unchanged like the others.
        dr = TB.NewRow
        dr("requerido") = "N"
        dr("idgrupo_aprobacion") = 0
        TB.Rows.Add(dr)
        TB.AcceptChanges()
        GridControl2.Update()
    End Sub
End Class
