' Designer half of a DevExpress XtraForm: the constructor builds the controls through
' InitializeComponent and Dispose releases the designer's component container. WithEvents fields
' hold banded grid columns and bands, bar buttons, check editors and a background worker, so
' Handles clauses in the class can attach to their events. Plain fields keep a DataTable, two
' dates, an error text and a document code as form-wide state.
Option Strict On
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Imports DevExpress.XtraGrid
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports Microsoft.VisualBasic
Imports Utilitarios
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TipoNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Created along with the form, so the table is not Nothing when the form starts.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Both dates start as DateTime.MinValue until code assigns them.
    ''' </summary>
    Dim fechaIni As DateTime
    Dim fechaFin As DateTime
    Dim Msje_Error As String
    Dim _codigo_documento As String

    ''' <summary>
    ''' InitializeComponent must run here, because every WithEvents field stays Nothing until it
    ''' creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only on explicit disposal, not finalization, and only if the designer created a
        ' container; disposing the container also disposes the components it tracks.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called last and unconditionally, so the base form releases its own resources even when
        ' there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnCancelacion As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIGVSoles As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ColIGVDolares As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAcuentaSoles As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAcuentaDolares As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnAnularMasivo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' As a WithEvents field, its DoWork and RunWorkerCompleted events can be handled with Handles
    ''' clauses in this class.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkCorporativo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents banSoles As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
