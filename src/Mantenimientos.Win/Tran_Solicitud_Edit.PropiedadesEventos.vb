' Connects the toolbar, button and grid events of this window to the form's own routines, and sets
' which bar buttons show based on the user's access rights. Each button handler only calls one
' routine such as Grabar or Recepcionar. Cell editing in GridView2 is controlled by the Editar
' flag: btnEditar turns it on and opens the editor, and moving to another row turns it off.
' Valida_Usuario uses Flag_Recepcion and Id_Registro to choose which program's rights decide
' whether Grabar, Exportar and Imprimir are visible.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data

Partial Public Class Tran_Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    ''' <summary>
    ''' Valida_Usuario reads this through its backing field _Id_Registro. A value of 0 is checked
    ''' against the Insertar right, and any other value against the Actualizar right.
    ''' </summary>
    Public Property Id_Registro As Integer
    ''' <summary>
    ''' When True, Grabar is always hidden and the Guias rights are checked instead of the
    ''' Guias_Proveedor rights.
    ''' </summary>
    Public Property Flag_Recepcion As Boolean
    Public Property Filas As DataRow()

    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit controls set Tag to "0" before closing, so either way of leaving the form
        ' gives the same Tag value.
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnAgregar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAgregar.ItemClick
        ' Producto runs only when the header check returns True. Otherwise nothing happens from
        ' this click.
        If Validar_Cabecera() = True Then
            Producto()
        End If
    End Sub
    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnRecepcionar.Click
        Recepcionar()
    End Sub
    Private Sub btnRechazar_Click(sender As Object, e As EventArgs) Handles btnRechazar.Click
        Rechazar()
    End Sub
    Private Sub btnExtornar_Click(sender As Object, e As EventArgs) Handles btnExtornar.Click
        Extornar()
    End Sub
    Private Sub btnReEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReEnviar.Click
        ReEnviar()
    End Sub
    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub GridView2_ShowingEditor(sender As Object, e As CancelEventArgs) Handles GridView2.ShowingEditor
        ' Cells stay read-only unless Editar is set. Every attempt to open an editor is cancelled
        ' until btnEditar has been used.
        If Editar = False Then
            e.Cancel = True
        End If
    End Sub
    Private Sub GridView2_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        ' Any change of focused row clears the flag, so an edit allowed by btnEditar does not
        ' carry over to the next row.
        Editar = False
    End Sub
    Private Sub btnEditar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditar.ItemClick
        ' The flag has to be set before ShowEditor. If the order were reversed, ShowingEditor
        ' would cancel the editor.
        Editar = True
        GridView2.ShowEditor()
    End Sub
    Private Sub btnEliminar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Private Sub btnDistribucion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDistribucion.ItemClick
        Distribucion()
    End Sub

    Public Sub Valida_Usuario()
        Try
            If Flag_Recepcion = True Then
                btnGrabar.Visibility = BarItemVisibility.Never
                ' IIf returns Object, and the result is converted to BarItemVisibility on
                ' assignment. Exportar and Imprimir are shown only if EsAccesible allows them.
                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Guias, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Guias, eTipoAcceso.Imprimir), BarItemVisibility.Always, BarItemVisibility.Never)
            Else
                ' For example, a new record with Id_Registro 0 shows Grabar only if the user has
                ' the Insertar right on Guias_Proveedor.
                If _Id_Registro = 0 Then
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Guias_Proveedor, eTipoAcceso.Insertar), BarItemVisibility.Always, BarItemVisibility.Never)
                Else
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Guias_Proveedor, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)
                End If
                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Guias_Proveedor, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Guias_Proveedor, eTipoAcceso.Imprimir), BarItemVisibility.Always, BarItemVisibility.Never)
            End If
        Catch ex As Exception
            ' The exception is not rethrown. Buttons set before the failure keep their new
            ' visibility, and the rest keep their designer state.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
