' Part of a DevExpress form that keeps per-instance tables, filter strings, a search mode and an
' account entity, and frees its designer components when disposed.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Productos_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each form instance starts with its own empty tables.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBCentroCosto As New DataTable
    Dim TBExcel As New DataTable
    Dim Codigo_Categoria, Codigo_Linea, Filtro, Msje_Error, filtro_general As String
    Dim TipoBusqueda As eTipoBusqueda
    Dim idplancontable As Integer
    Dim BECuenta As New Plan_Contable_BE()
    Public Property flag_partida_obra As String

    ''' <summary>
    ''' This builds the designer controls, so it must run before they are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skips a null container and disposes only on explicit disposal, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
