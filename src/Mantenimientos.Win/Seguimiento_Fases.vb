' Loads the order's current phase and its order number, and fills the phase list with
' Fases_BL.Listar_CB(orden, "S"). Choosing a phase reloads the responsible list for that phase.
' Grabar then sends the order, the phase, the responsible and IdAuditoria to
' OrdenDesarrollo_BL.CambiarFase. The caller must set IdOd, IdFase and IdAuditoria before the form
' loads, because Load reads IdFase. Grabar runs from the save button and can also be called from
' outside.
Imports TelviZo.BusinessLogic

''' <summary>Moves a development order (IdOd, now in IdFase) on to a later phase with one of that phase's responsible people.</summary>
Public Class Seguimiento_Fases

    Public Property IdOd As Integer
    Public Property IdFase As Integer
    Public Property IdAuditoria As Integer

    Private Shared Sub Preparar(ByVal cbo As DevExpress.XtraEditors.LookUpEdit, ByVal Tabla As DataTable, ByVal Texto As String, ByVal Valor As String)
        cbo.Properties.DataSource = Tabla
        cbo.Properties.DisplayMember = Texto
        cbo.Properties.ValueMember = Valor
        cbo.Properties.ShowHeader = False
        cbo.Properties.NullText = ""
        cbo.Properties.Columns.Clear()
        cbo.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(Texto, ""))
    End Sub

    Private Sub Seguimiento_Fases_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtFaseActual.Properties.ReadOnly = True
        Try
            ' When IdFase is 0 or less, orden stays 0 and Listar_CB receives 0.
            Dim orden = 0
            If IdFase > 0 Then
                Dim actual = Fases_BL.Obtener(IdFase)
                If actual IsNot Nothing Then txtFaseActual.EditValue = actual.Fase
                orden = Fases_BL.Obtener_orden(IdFase)
            End If
            Preparar(cboFase, Fases_BL.Listar_CB(orden, "S"), "fase", "idfase")
            ' The responsible list starts from Listar_Todos_Detalles(0). Each change of phase
            ' replaces it.
            Preparar(cboResponsable, Fases_BL.Listar_Todos_Detalles(0), "responsable", "idresponsable")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboFase_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboFase.EditValueChanged
        Try
            ' Clearing the responsible first keeps a person from the previous phase's list from
            ' staying selected.
            cboResponsable.EditValue = Nothing
            cboResponsable.Properties.DataSource = Fases_BL.Listar_Todos_Detalles(CInt(Val(cboFase.EditValue)))
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        ' Val gives 0 for an empty selection, so no selection and an id of 0 both block the save.
        If Val(cboFase.EditValue) = 0 OrElse Val(cboResponsable.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar la Fase y el Responsable.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            ' The form closes only when CambiarFase returns True. On False or an exception it
            ' stays open, so the user can try again.
            If OrdenDesarrollo_BL.CambiarFase(IdOd, CInt(Val(cboFase.EditValue)), CInt(Val(cboResponsable.EditValue)), IdAuditoria) Then
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
