Imports System.Configuration
Imports TelviZo.BusinessLogic

''' <summary>Applies the customer's automatic consumption vouchers to a quick sale. FlagInicio "S" lists the customer's (idPersona:
''' code or identity number) redeemable vouchers afresh; "N" shows TBValesAplicados as applied before. The ticked vouchers (ok) are
''' spent in order up to importe_documento (por_aplicar each); with pc_flag_entre_empresas they are percentages (porc_vale) up to
''' 100. Grabar leaves the sum in total_vale, the table in TBValesAplicados and Tag "1".</summary>
Public Class VentaRapidaVale

    Public Property FlagInicio As String = "S"
    Public Property idPersona As String
    Public Property importe_documento As Decimal
    Public Property TBValesAplicados As DataTable
    Public Property total_vale As Decimal

    Private ReadOnly BL As New ValesConsumo_BL

    Private Sub VentaRapidaVale_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        Try
            If FlagInicio <> "N" OrElse TBValesAplicados Is Nothing OrElse Not TBValesAplicados.Columns.Contains("por_aplicar") Then
                TBValesAplicados = BL.traerPendientesAutomaticos(idPersona)
                TBValesAplicados.Columns.Add("ok", GetType(Boolean)).DefaultValue = False
                TBValesAplicados.Columns.Add("por_aplicar", GetType(Decimal)).DefaultValue = 0D
                For Each row As DataRow In TBValesAplicados.Rows
                    row("ok") = False
                    row("por_aplicar") = 0D
                Next
            End If
            GridControl1.DataSource = TBValesAplicados
            GridView2.BestFitColumns()
            txtImporteDocumento.EditValue = importe_documento
            Calcular()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Spends the ticked vouchers in order: each gives its amount (or percentage) up to what is left of the document.</summary>
    Public Sub Calcular()
        Dim flag As String = ConfigurationManager.AppSettings("pc_flag_entre_empresas")
        Dim porcentaje As Boolean = Not String.IsNullOrEmpty(flag) AndAlso CBool(flag)
        Dim saldo As Decimal = If(porcentaje, 100D, importe_documento)
        total_vale = 0
        For Each row As DataRow In TBValesAplicados.Rows
            Dim aplica As Decimal = 0
            If Not IsDBNull(row("ok")) AndAlso row("ok") Then
                aplica = Math.Max(0D, Math.Min(CDec(If(porcentaje, row("porc_vale"), row("importe"))), saldo))
            End If
            row("por_aplicar") = aplica
            saldo -= aplica
            total_vale += aplica
        Next
        txtTotalVale.EditValue = total_vale
    End Sub

    Public Sub Grabar()
        Calcular()
        If total_vale <= 0 Then
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun vale aplicable", "", My.Resources.problema)
            Exit Sub
        End If
        ' A ticked voucher left with nothing to apply would be spent for nothing on saving the sale: it is unticked.
        For Each row As DataRow In TBValesAplicados.Rows
            If row("por_aplicar") = 0 Then row("ok") = False
        Next
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        If e.Column.FieldName = "ok" Then Calcular()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
