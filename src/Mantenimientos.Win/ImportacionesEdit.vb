' Extends a DevExpress XtraForm with private per-instance fields, two strings and two integers,
' each starting at its type's default value.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.Charts
Imports Reportes.Win
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A class-level Dim is private to this form, and a String field holds Nothing until assigned.
    ''' </summary>
    Dim sgvOrden As String

    Dim id_Almacen As Integer
    ''' <summary>
    ''' Integer fields start at 0 in each new form instance.
    ''' </summary>
    Dim contadorPA As Integer

    Dim _codigo_producto As String
End Class
