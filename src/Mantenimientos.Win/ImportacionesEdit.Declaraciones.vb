' Holds ImportacionesEdit's form-level state (an entity object, a logic object and eight
' DataTables, all created empty with each form instance), along with its constructor and disposal.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Resources
Imports DevExpress.XtraRichEdit
Imports System.Math
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class ImportacionesEdit

    Inherits XtraForm

#Region "Declaracion de Propiedades"

    Dim BE As New Importaciones_BE


    Private BLImportaciones As New Importaciones_BL


    Private TB As New DataTable

    Private TBOC As New DataTable
    Private TBDet As New DataTable
    Private TBGastos As New DataTable

    Private TBCompras As New DataTable
    Private TBResultado As New DataTable
    Private TBConceptos As New DataTable
    Private TBParteEntrada As New DataTable


#End Region

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so the DataTables already exist when the
    ''' designer code builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skip components when the call comes from the finalizer (disposing False) or when no
        ' component container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms

End Class
