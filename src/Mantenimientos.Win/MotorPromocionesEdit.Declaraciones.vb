' Holds the working state of a DevExpress promotions edit form: one business entity each for
' promotions and products, a business-logic object, and many DataTables. Fields are created with
' the form instance, the constructor builds the designer controls, and Dispose releases the
' designer components before the base form.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Win.Hook
Imports DevExpress.Utils

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.LookAndFeel

Imports TelviZo.BusinessEntities
Imports Reportes.BusinessLogic
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports TelviZo.Global
Imports Utilitarios.Helper


Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms

    Private BE As New MotorPromociones_BE
    Private BEProductos As New Producto_BE

    ''' <summary>
    ''' Each table starts empty, with no columns or rows, rather than Nothing.
    ''' </summary>
    Dim TBParametros As New DataTable
    Dim TBParametrosCaracteristicas As New DataTable
    Dim TBSucursales As New DataTable
    Dim TBListaFormaPago As New DataTable
    Dim TBFormaPago As New DataTable
    Dim TBCategoriasLineas As New DataTable
    Dim TBCategoriasLineas2 As New DataTable
    Dim TBDNI As New DataTable
    Dim TBCombo As New DataTable
    Dim TBGrupo As New DataTable
    Dim TBConvenios As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBProductos As New DataTable
    Dim TBProductos22 As New DataTable
    Dim TBProductosLN As New DataTable
    Dim TBTemporadas As New DataTable
    Dim TBTipoProducto As New DataTable
    Dim TBListaSucursales As New DataTable
    Dim TBCategorias As New DataTable
    Dim TBCategorias2 As New DataTable
    Dim TBLineas As New DataTable
    Dim TBLineas2 As New DataTable
    Dim TBListaMarcas As New DataTable

    Dim BL As New MotorPromociones_BL
    Dim dtTipoPromocion As New DataTable

    Dim isInicio As Boolean = False

    ''' <summary>
    ''' The designer controls exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips finalizer calls, where disposing is False, and forms that have no
        ' designer component container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in both paths, after the form's own components.
        MyBase.Dispose(disposing)
    End Sub

End Class
