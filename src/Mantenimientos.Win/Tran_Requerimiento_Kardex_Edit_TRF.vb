' Partial DevExpress form that holds its working state as fields: a business entity, data tables
' and business-logic objects created with each form, plus flags and ids. It releases its designer
' components when disposed.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Math
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Requerimiento_Kardex_Edit_TRF
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal; the null check covers a form that has
        ' no designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal always runs, so the form's own resources are freed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    Dim BE As New Requerimiento_Kardex_BE
    Dim TB As New DataTable
    Dim TB_Partida As New DataTable

    Dim TBStock As New DataTable

    Dim BLKardex As New Kardex_BL
    Dim BLInterface As New Interfaces_BL


    Dim BLReposicionLocal As New ReposicionesLocal_BL
    Dim Editar As Boolean

    Dim IdAuditoria As Integer

    Dim Numero_Documento As Integer

    Dim _Id_Registro As Integer
    Dim _Flag_Recepcion As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
