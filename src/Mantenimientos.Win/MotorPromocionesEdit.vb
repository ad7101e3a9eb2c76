' Partial DevExpress form, marked as designer-generated, that declares a check editor, a grid
' column, two private string fields and a public integer Id.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports System.Data

#Region "Class Motor Promociones"
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in any part of this partial class attach to the editor with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents chkReferencial As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn

#Region "Campos"
    Private FLAG_X_DNI As String
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Auto-implemented, so it stays 0 until a caller sets it.
    ''' </summary>
    Public Property Id As Integer
    Private Tipo As String

#End Region

End Class
#End Region
