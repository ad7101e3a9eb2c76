' Declares the fields and lifetime code of a designer-generated DevExpress form class that is
' split across partial files. It holds banded-grid bands and columns, two DataTables with matching
' "_P" and "_C" filter strings and row arrays, and a few scalar fields. The constructor calls
' InitializeComponent first, and Dispose releases the components container before passing disposal
' to the base form.
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports Utilitarios

Imports System.ComponentModel
Imports System.Data

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General

Imports Notificaciones
Imports Reportes
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These band and column fields are declared WithEvents so that Handles clauses anywhere in the
    ''' partial class can attach to them, and Friend lets other code in the same assembly reach
    ''' them.
    ''' </summary>
    Friend WithEvents GridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProyecto_C As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn34 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn35 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bTS As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bTD As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bFGS As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bFGD As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bDS As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bDD As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending

    ''' <summary>
    ''' Both tables are created as field initializers, which run before the constructor body, so
    ''' they are never Nothing even before any rows are loaded.
    ''' </summary>
    Private TB_P As New DataTable
    Private TB_C As New DataTable

    ''' <summary>
    ''' A class-level Dim is Private, so these strings are visible only inside this class and start
    ''' as Nothing, not as empty strings.
    ''' </summary>
    Dim Msje_Error As String
    Dim Filtro_Auxiliar_P As String
    Dim Filtro_Auxiliar_C As String

    ''' <summary>
    ''' These filter strings start as Nothing and _IdPersona starts at 0 until some code assigns
    ''' them.
    ''' </summary>
    Private _Filtro_P As String
    Private _Filtro_C As String
    Private _IdPersona As Integer

    ''' <summary>
    ''' These row arrays start as Nothing rather than empty, so reading Length or indexing them
    ''' before assignment throws a NullReferenceException.
    ''' </summary>
    Private _Filas_P() As DataRow
    Private _Filas_C() As DataRow

    ''' <summary>
    ''' These fields hold their type defaults until assigned; _FG_D_T is Nothing at that point.
    ''' </summary>
    Private _Programa As ePrograma
    Private _FG_D_T As String

    ''' <summary>
    ''' InitializeComponent must run first so that any later setup in the constructor finds the
    ''' form's controls already created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This is skipped when disposing is False, which is the finalizer path, so other managed
        ' objects are not touched there; components may also be Nothing when nothing was added to
        ' the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path so the form's own resources are released whatever the
        ' branch above did.
        MyBase.Dispose(disposing)
    End Sub
End Class
