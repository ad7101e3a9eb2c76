' Lets the user change the phase of one production work order (OT) and record it through the
' business layer. The caller sets IdOT, IdAuditoria and IdFase before showing the form, because
' loading reads them. On load, Inicio fetches the order, titles the window with its production
' code and fills the phase lists. Picking a phase reloads the responsible list through
' Cargar_Responsable. Grabar sends the chosen phase, responsible and previous phase with the order
' and audit ids, then closes the form on success.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid


Public Class OrdenProduccionFase_Edit
    Private BL As New Produccion_BL
    Private BE As New Produccion_BE
    Public Property IdOT As Integer
    Public Property IdAuditoria As Integer
    Public Property IdFase As Integer
    Public Property IdFase_Anterior As Integer
    Public Property Orden As Integer

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on form load, so IdOT and IdFase must already be set; any failure is shown as an alert
    ''' and leaves the lists as they were.
    ''' </summary>
    Public Sub Inicio()
        Try
            BE = BL.traerPorID(IdOT)
            Me.lbFase.Caption = "OT (# " + CStr(BE.CODIGO_PRODUCCION) + ")"
            Me.Text = "OT (# " + CStr(BE.CODIGO_PRODUCCION) + ")"
            ' Orden is looked up even when IdFase is 0, and it is only used as the first argument
            ' of Listar_CB when IdFase is above 0.
            Orden = Fases_BL.Obtener_orden(IdFase)
            If IdFase > 0 Then
                cbFase.Properties.DataSource = Fases_BL.Listar_CB(Orden, "N")
                cbFaseAnterior.Properties.DataSource = Fases_BL.Obtener_Fase_Anterior(IdFase)
            Else
                cbFase.Properties.DataSource = Fases_BL.Listar_CB(0, "N")
                cbFaseAnterior.Properties.DataSource = cbFase.EditValue
            End If
            ' Selecting the first item changes cbFase's value, which raises EditValueChanged and
            ' so loads the responsible list.
            cbFase.ItemIndex = 0
            cbFaseAnterior.ItemIndex = 0
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            ' A phase value of 0 is rejected before any update call, and the focus goes back to
            ' the phase list.
            If cbFase.EditValue = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Fase", "", My.Resources.problema)
                cbFase.Focus()
                Exit Sub
            End If
            ' The form closes only when Actualizar_Fase returns True; on False it stays open so
            ' the user can retry.
            If BL.Actualizar_Fase(IdOT, IdAuditoria, CInt(cbFase.EditValue), CInt(cbResponsable.EditValue), CInt(cbFaseAnterior.EditValue)) Then
                AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Fase de la OT", "Ok", My.Resources.ok)
                Salir()
            Else
                AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Public Sub Cargar_Responsable()
        Try
            ' The responsible list is filtered by the currently selected phase, then its first
            ' entry is preselected.
            cbResponsable.Properties.DataSource = Fases_BL.Listar_Todos_Detalles(CInt(cbFase.EditValue))
            cbResponsable.ItemIndex = 0
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Private Sub cbFase_EditValueChanged(sender As Object, e As EventArgs) Handles cbFase.EditValueChanged
        Cargar_Responsable()
    End Sub
End Class
