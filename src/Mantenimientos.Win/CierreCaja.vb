' Declares the state of a DevExpress form for closing a cash register: its label and picture
' controls, the business-entity objects, and the working DataTables. Paired decimal totals carry
' _S and _D suffixes and start at zero. Disposal releases the designer's component container
' before the base form. The constructor creates TBMov before InitializeComponent builds the
' controls.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CierreCaja
    Inherits DevExpress.XtraEditors.XtraForm

    'Form invalida a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no components, so the check avoids
        ' calling Dispose on Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on every call, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtEfectivo_D As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSaldoCajaChica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFondoCaja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl

    Dim BEDocCaja As New Documento_Caja_BE
    ''' <summary>
    ''' Unlike the entities above, BEAux has no New, so it is Nothing until assigned.
    ''' </summary>
    Dim BEAux As Auxiliar_BE
    Dim BE As New Cierre_Diario_Pos_BE
    ''' <summary>
    ''' These tables are created empty when the form is built, so they are never Nothing.
    ''' </summary>
    Dim TablaCaja As New DataTable
    Dim TBDep As New DataTable
    Dim TB_Existencia As New DataTable
    Dim TB_DevDinero As New DataTable
    Dim TB_DocsEmit As New DataTable
    Dim TB_Cab As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim TB_Precio As New DataTable
    Dim TB_Dscto As New DataTable
    Dim Msje_Error As String
    Dim Cadena As String

    ''' <summary>
    ''' Each Decimal total starts at 0.
    ''' </summary>
    Dim T_Efec_S As Decimal
    Dim T_Efec_D As Decimal
    Dim T_NoEfec_S As Decimal
    Dim T_NoEfec_D As Decimal
    Dim cantVend, cantDev As Decimal
    Dim sumDocs As Decimal

    Dim T_Efectivo_S As Decimal
    Dim T_Efectivo_D As Decimal
    Dim T_Tarjetas_S, T_Tarjetas_D As Decimal
    Dim T_Otros_S, T_Otros_D As Decimal
    Dim T_Fondo_Caja_S, T_Fondo_Caja_D As Decimal
    Dim T_Ingreso_Efectivo_S, T_Ingreso_Efectivo_D As Decimal
    Dim T_Salida_Efectivo_S, T_Salida_Efectivo_D As Decimal
    Dim T_Devolucion_Efectivo_S, T_Devolucion_Efectivo_D As Decimal
    Dim T_Cambio_Moneda_S, T_Cambio_Moneda_D As Decimal
    Dim Ancho As Integer = 40
    Dim Contador As Integer
    ''' <summary>
    ''' This starts at 0 until CargarDatos gives it the register's rate (tipo_cambio_pos).
    ''' </summary>
    Dim tc_dia_cierre As Decimal = 0

    ''' <summary>
    ''' TRCierreDeposito has no New, so it stays Nothing until a table is assigned.
    ''' </summary>
    Dim TRCierreDeposito As DataTable

    Public Sub New()
        ' TBMov holds an empty table before InitializeComponent runs.
        TBMov = New DataTable()
        InitializeComponent()
    End Sub

End Class
