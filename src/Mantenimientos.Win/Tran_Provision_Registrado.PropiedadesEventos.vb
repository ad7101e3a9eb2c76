' Wires the form's events and exposes its settings: five properties store values in backing
' fields, the Load event calls Inicio, and button clicks hand off to Grabar, Exportar, Auditoria
' and Actualizar. A BackgroundWorker splits the refresh into two parts: Actualizar_Inicio runs on
' the worker thread, and Actualizar_Fin runs once that work completes. While the worker is busy,
' closing the form first asks the user. Both exit commands set Tag to "0" before closing.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities.General
Imports System.Speech.Synthesis
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGrid.Blending
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.VisualBasic
Partial Public Class Tran_Provision_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

#Region "Propiedades Personalizadas"

    ''' <summary>
    ''' Each property below only stores or returns its backing field. There is no validation, and
    ''' nothing in this file reads them back.
    ''' </summary>
    Public Property Filtro() As String
        Get
            Return _Filtro
        End Get
        Set(ByVal value As String)
            _Filtro = value
        End Set
    End Property

    Public Property IdPersona() As Integer
        Get
            Return _IdPersona
        End Get
        Set(ByVal value As Integer)
            _IdPersona = value
        End Set
    End Property

    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal value As Date)
            _Fecha = value
        End Set
    End Property
    Public Property Filas() As DataRow()
        Get
            Return _Filas
        End Get
        Set(ByVal value As DataRow())
            _Filas = value
        End Set
    End Property


    Public Property Programa() As ePrograma
        Set(ByVal Value As ePrograma)
            _Programa = Value
        End Set
        Get
            Return _Programa
        End Get
    End Property
#End Region
    ''' <summary>
    ''' The prompt appears only while the worker is running. Yes requests cancellation but lets the
    ''' close go ahead, because CancelAsync only raises the worker's cancellation flag and does not
    ''' wait for it to stop. No or Cancel sets e.Cancel and keeps the form open. When the worker is
    ''' idle, the form closes with no prompt.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    ''' <summary>
    ''' Tag is set to "0" before closing, so anyone reading Tag afterwards sees that value for this
    ''' exit.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Behaves the same as the toolbar exit, so both paths leave the same Tag value.
    ''' </summary>
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' For the "ok" column, the value being edited is written into the focused row and committed
    ''' immediately. The row therefore reflects the change without the user leaving the cell.
    ''' </summary>
    Private Sub BandedGridView1_CellValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView1.CellValueChanging
        If e.Column.FieldName = "ok" Then
            BandedGridView1.SetFocusedValue(e.Value)
            BandedGridView1.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    ''' <summary>
    ''' This handler runs off the UI thread. Whatever Actualizar_Inicio does here happens in the
    ''' background.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' This runs after DoWork returns, including after a cancellation request, so Actualizar_Fin is
    ''' reached whether or not the work finished normally.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private _Fecha As Date
    Private _Programa As ePrograma
End Class
