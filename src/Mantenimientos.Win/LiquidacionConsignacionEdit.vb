Imports TelviZo.BusinessLogic

''' <summary>
''' Opened with a transfer's lines (SeguimientoTransferencias sets TB and the transfer's members), it is the dispatch of
''' TransferenciaTiendaEdit. Opened bare (LiquidacionConsignacion's Nuevo), it makes a new liquidation of a consignee: the
''' consignee, the period and the agreed share; the lines are the period's sales from the consignee's warehouses.
''' </summary>
Partial Public Class LiquidacionConsignacionEdit

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub LiquidacionConsignacionEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If TB IsNot Nothing Then
            Me.Text = "Despacho de Transferencia"
            Exit Sub
        End If
        PanelControl1.Visible = False
        gcDetalle.Visible = False
        PanelLiquidacion.Visible = True
        cboConsignatario.Properties.DataSource = ConfiguracionConsignaciones_BL.Listar_Todos("a.codigo_estado = '01'")
        deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
        deHasta.EditValue = Now.Date
        txtAcuerdo.EditValue = 0
    End Sub

    Public Overrides Sub Grabar()
        If TB IsNot Nothing Then
            MyBase.Grabar()
            Exit Sub
        End If
        If cboConsignatario.EditValue Is Nothing OrElse IsDBNull(cboConsignatario.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Consignatario.", "", My.Resources.problema)
            Exit Sub
        End If
        If deDesde.EditValue Is Nothing OrElse deHasta.EditValue Is Nothing OrElse CDate(deDesde.EditValue) > CDate(deHasta.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "El periodo de la liquidación no es válido.", "", My.Resources.problema)
            Exit Sub
        End If
        If Numero(txtAcuerdo.EditValue) <= 0 OrElse Numero(txtAcuerdo.EditValue) > 100 Then
            AlertControl1.Show(Me, "Denegado", "El % de acuerdo debe estar entre 0 y 100.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            Id = New Liquidaciones_BL().nuevo(cboConsignatario.EditValue, deDesde.EditValue, deHasta.EditValue, txtAcuerdo.EditValue, If(txtDescripcion.EditValue, ""))
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
        Me.Tag = "1"
        Me.Close()
    End Sub
End Class
