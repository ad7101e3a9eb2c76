' Declares the shared state of the PartesAlmacen partial class, which is four empty DataTables, a
' date range and several String settings, and builds the form's components in its constructor.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors
Imports Utilitarios.Msg
Imports Utilitarios
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.Parameters
Imports System.Data
Imports DevExpress.XtraPrinting
Imports Reportes.Win
Imports DevExpress.XtraGrid.Columns


Partial Public Class PartesAlmacen
    Dim BEPtoVenta As New Parametro_Punto_Venta_BE
    ''' <summary>
    ''' The four tables are created with each instance, so they are never Nothing, but they start
    ''' with no columns or rows.
    ''' </summary>
    Dim Tb_Ing As New DataTable
    Dim Tb_Sal As New DataTable
    Dim Tb_Ing_Det As New DataTable
    Dim Tb_Sal_Det As New DataTable

    ''' <summary>
    ''' Until assigned, both dates hold Date.MinValue.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    Dim Codigo_Almacen As String

    ''' <summary>
    ''' These Strings stay Nothing, not empty, until assigned.
    ''' </summary>
    Dim Doc_Part_Sal_PtoVta As String
    Dim Mov_Sal_Venta_PtoVta As String
    Dim Doc_Part_Ing_PtoVta As String
    Dim Mov_Ing_Dev_Venta_PtoVta As String

    Dim Nombre_Tienda_PtoVta As String
    Dim Razon_Social_PtoVta As String
    Dim RUC_PtoVta As String
    Dim Direccion_PtoVta As String
    Dim Telefono_PtoVta As String

    ''' <summary>
    ''' The field initializers above run before InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
