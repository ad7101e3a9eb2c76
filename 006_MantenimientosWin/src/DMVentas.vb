Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraLayout
Imports System.Drawing.Printing
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class DMVentas
    Dim fechaIni As Date
    Dim fechaFin As Date
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TB_Linea As New DataTable
    Dim msg_error As String
    Dim BLPlantillas As New PlantillaERP_BL

    ''' <summary>
    ''' InitializeComponent creates all designer controls, so any code that touches them must run
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
