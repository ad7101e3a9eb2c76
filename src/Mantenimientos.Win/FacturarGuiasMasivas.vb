' Holds the hand-written half of a DevExpress XtraForm. It creates the form's working state as
' fields: business-entity objects, lists of movements and document ids, a Pedidos_BL instance and
' empty DataTables. The constructor builds the designer controls, and Dispose releases the
' designer's component container.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.SqlClient

Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim BECred As New Credito_BE
    ''' <summary>
    ''' These field initializers run when each form instance is built, so no list, table or entity
    ''' field starts as Nothing.
    ''' </summary>
    Dim BE_Prov_Mov As New List(Of Provision_BE.MovimientoBE)
    Dim BE_Vou As New Voucher_BE
    Dim BE_Doc_Mov As New List(Of Documento_Transaccion_BE.MovimientoBE)
    Dim BE_Doc As New List(Of Documento_Transaccion_BE)
    Dim TBMonedas As New DataTable
    Dim TB As New DataTable
    Dim TBDet As New DataTable
    Dim TBMotivos As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim TB_Serie As New DataTable
    Dim TBFormaPago As New DataTable
    Dim TBSeries As New DataTable
    Dim TBDocumento As New DataTable
    Dim TBPercepciones As New DataTable
    Dim TBListaPrecios As New DataTable
    Dim TB_Cuota As New DataTable
    Dim TB_Det_Cred As New DataTable
    Dim TB_DTPedGR As New DataTable
    Dim TB_FACLst As New DataTable
    Dim TB_CredLst As New DataTable
    Dim BL As New Pedidos_BL
    ''' <summary>
    ''' init starts False on each new form.
    ''' </summary>
    Dim init As Boolean = False
    Dim BE_Kardex As New Kardex_BE
    Dim BE As New Documento_Transaccion_BE
    Dim BEmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)
    Dim lstDocumento As New List(Of Integer)
    Dim lstDocumentoCred As New List(Of Integer)

    ''' <summary>
    ''' InitializeComponent must run here so the designer-created controls exist before any other
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and disposing is False on the finalizer path, when managed
        ' objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
