' Declares part of a DevExpress form class: its constructor, the disposal of designer components,
' the controls it holds as fields, and a few fields of working state. The constructor builds the
' controls through InitializeComponent. Dispose releases them together through the components
' container. The WithEvents fields let event handlers bind to those controls with Handles clauses.
' The plain Dim fields keep a data table, a document entity, a date range, an error text and a
' document code for the lifetime of one form instance.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraVerticalGrid.Rows

Imports Reportes.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Venta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first so the control fields below are assigned before anything
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no container was created; the disposing check limits
        ' managed cleanup to an explicit Dispose call rather than finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class cleanup runs on every call, whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents allows Handles clauses on these fields, and Friend makes them reachable from
    ''' other code in the same assembly.
    ''' </summary>
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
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
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' A BackgroundWorker runs DoWork on a thread-pool thread, so controls should be updated only
    ''' in ProgressChanged or RunWorkerCompleted.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents busDocumento As UC_Buscador_Nuevo
    Friend WithEvents lbldocumento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnResumenBoleta As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents banSoles As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colOtrostributossoles As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents banDolares As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colotrostributosdolares As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand

    ''' <summary>
    ''' Class-level Dim fields are Private; TB is created empty along with the form.
    ''' </summary>
    Dim TB As New DataTable
    Dim BEHDocumento As New HDocumentoBE
    ''' <summary>
    ''' Until they are assigned, fechaIni and fechaFin hold DateTime.MinValue.
    ''' </summary>
    Dim fechaIni As DateTime
    Dim fechaFin As DateTime
    ''' <summary>
    ''' Msje_Error and _codigo_documento start as Nothing.
    ''' </summary>
    Dim Msje_Error As String
    Dim _codigo_documento As String
    ''' <summary>
    ''' Public auto-property that starts False and can be set by code outside the class.
    ''' </summary>
    Public Property flag_registroVentas As Boolean = False

End Class
