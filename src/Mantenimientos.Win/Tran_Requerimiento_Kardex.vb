' Holds the designer-side part of a DevExpress XtraForm: its constructor, disposal of the designer
' component container, and the grid columns, check editor, split container and bar buttons
' declared WithEvents so event handlers can bind to them. It also keeps form-level state: two
' DataTables, two filter strings, an error-message string and a start/end date pair.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Requerimiento_Kardex
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose call (disposing True) and only
        ' if the container was created; on the finalizer path they are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base XtraForm always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents check_H As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodEstado_H As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProyecto_P As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProyecto_H As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRetornar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCerrar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents idlocal_origen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idlocal_destino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idalmacen_origen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idalmacen_destino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idinterface As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idtipo_reposicion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idpersona_cliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents obs As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Created with each form instance, so neither table is ever Nothing when first read.
    ''' </summary>
    Dim TB_Pendiente As New DataTable
    Dim TB_Historico As New DataTable
    Dim Msje_Error As String
    ''' <summary>
    ''' The filter strings and message start as Nothing until assigned.
    ''' </summary>
    Dim Filtro_Pendiente As String
    Dim Filtro_Historico As String
    ''' <summary>
    ''' Both dates start at DateTime.MinValue until set.
    ''' </summary>
    Dim fechaIni As DateTime
    Dim fechaFin As DateTime
End Class
