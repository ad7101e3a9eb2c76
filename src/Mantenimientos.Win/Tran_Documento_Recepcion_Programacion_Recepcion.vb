' Designer-side part of a DevExpress form class that declares its grid columns, buttons, bar items
' and background worker, plus working data tables, filter strings and a date range. The
' constructor calls InitializeComponent, and the Dispose override releases the components
' container before the base form disposes itself.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports SPM
Imports Utilitarios.FuncionGenerica
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Recepcion_Programacion_Recepcion
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call and only if one was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BandedGridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' Both tables are created with the form, so they start empty, not Nothing.
    ''' </summary>
    Dim TB_Pendiente As New DataTable
    Dim TB_Historico As New DataTable
    Private Msje_Error As String
    ''' <summary>
    ''' One statement declares two String fields, both Nothing until assigned.
    ''' </summary>
    Dim Filtro_Pendiente, Filtro_Historico As String
    ''' <summary>
    ''' Both dates hold Date.MinValue until assigned.
    ''' </summary>
    Dim fechaIni, fechaFin As Date

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
