' Declares one part of a designer-generated DevExpress form. The constructor builds the controls,
' and Dispose releases the designer's component container before the base form is torn down. The
' fields hold two tables, two filter strings, a date pair and grid, bar and worker controls
' declared WithEvents, so Handles clauses can attach to their events.
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms
Imports TelviZo.BusinessLogic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Recepcion_Programacion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Created empty along with the form instance, so it is not Nothing before first use.
    ''' </summary>
    Dim TB_Pendiente As New DataTable
    Dim TB_Historico As New DataTable
    Dim Msje_Error As String
    Dim Filtro_Pendiente As String
    Dim Filtro_Historico As String
    Dim fechaIni As Date
    ''' <summary>
    ''' Both dates hold Date.MinValue until assigned.
    ''' </summary>
    Dim fechaFin As Date

    ''' <summary>
    ''' InitializeComponent must run first; the WithEvents fields below are Nothing until assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only on explicit disposal with an existing container; a finalizer call, where
        ' disposing is False, skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field moves its Handles subscriptions to the new object.
    ''' </summary>
    Friend WithEvents check_H As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colEnviado_H As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado_H As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodEstasdo_H As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BandedGridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem

End Class
