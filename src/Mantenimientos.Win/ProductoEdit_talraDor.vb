' Holds a partial form class's state: business entity instances, empty DataTables for category,
' line, subline, characteristic, color and code data, record identifier strings, and a constructor
' that builds the designer controls.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ProductoEdit_talraDor
    ''' <summary>
    ''' BE and BECompra start as new instances when the form is constructed, before
    ''' InitializeComponent runs.
    ''' </summary>
    Private BE As New Producto_BE
    Private BECompra As New Producto_BE.CompraBE
    Dim IdAuditoria As Integer

    Private Secuencia_Producto As Integer

    Dim TB_Categoria As New DataTable
    Dim TB_Linea As New DataTable
    Dim TB_SubLinea As New DataTable


    Dim TBCaracteristicas As New DataTable
    Dim TBColores As New DataTable

    Dim BLCaracteristicas As New Caracteristicas_BL

    Dim TBCodigos As New DataTable

#Region "Constructor"
    Public Sub New()


        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

#End Region


    Private _Id_Registro As String
    Private _idclonar As String
    Private _codigo_padre As String


End Class
