' Code-behind for the AvanceMeta form that routes toolbar clicks, the search button, the grid
' click and form load to the form's nuevo, editar, anular, eliminar, exportar, actualizar,
' auditoria, salir and inicio routines. Background loading is split into actualizar_inicio on the
' hiloDatos worker and actualizar_fin on completion. A linear map helper rescales values between
' ranges.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraSplashScreen


Partial Public Class AvanceMeta
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Funciones"

    ''' <summary>
    ''' Rescales valueIn linearly from baseMin..baseMax onto limitMin..limitMax, e.g. map(5, 0, 10,
    ''' 0, 100) = (100*5)/10 + 0 = 50. Inputs outside the base range are extrapolated, not clamped,
    ''' and baseMax equal to baseMin throws a Decimal DivideByZeroException.
    ''' </summary>
    Public Function map(valueIn As Decimal, baseMin As Decimal, baseMax As Decimal, limitMin As Decimal, limitMax As Decimal) As Decimal
        Return (((limitMax - limitMin) * (valueIn - baseMin)) / (baseMax - baseMin)) + limitMin
    End Function

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Each toolbar button delegates to exactly one form routine, so behaviour changes belong in
    ''' those routines rather than here.
    ''' </summary>
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    '------------------------------------------------
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        ' DoWork runs off the UI thread, so actualizar_inicio should not touch controls directly.
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        ' Completion is raised after DoWork finishes, normally back on the UI thread, so
        ' actualizar_fin is the place to bind results to controls.
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        ' Buscar and the Actualizar toolbar button share the same refresh path.
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' A grid click opens the same editing flow as the Editar button.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs)
        editar()
    End Sub
#End Region


End Class
