Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Planeamiento_BA
    Inherits DevExpress.XtraEditors.XtraForm

    Dim TB As New DataTable
    Dim TB_Linea As New DataTable

    Dim DS As New DataSet
    Dim BL As New Planeamiento_BL

    Dim BLParametrosPuntos As New ParametrosPuntos_BL
    Dim BEParametrosPuntos As New ParametrosPuntos_BE

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Release components only on explicit Dispose, not from the finalizer; the field stays
        ' Nothing when the designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path so the base form still frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms

End Class
