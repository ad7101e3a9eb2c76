' Shows a grid of kardex records for one person and lets the user tick which ones to return to the
' calling form. On load, actualizar looks up a movement id and, if one is found, starts
' BackgroundWorker1. The worker fills TB through actualizar_inicio, and actualizar_fin then binds
' TB to the grid on completion. agregar collects the ticked rows into lista, sets Tag to "1" and
' closes, so the caller reads both after the form closes.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class VisorGuias

#Region "Propiedades del Formulario"

    ''' <summary>
    ''' Must be set before the form loads, because actualizar_inicio builds it into the query
    ''' filter.
    ''' </summary>
    Public Property idpersona As Integer

    ''' <summary>
    ''' Filled only by agregar with (idkardex, documento) pairs of ticked rows, and empty when none
    ''' are ticked.
    ''' </summary>
    Public Property lista() As List(Of KeyValuePair(Of Integer, String))
        Get
            Return _lista
        End Get
        Set(value As List(Of KeyValuePair(Of Integer, String)))
            _lista = value
        End Set
    End Property

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
        End Set
    End Property


#End Region

    ' Variables
#Region "Variables Formulario"
    Dim BE As Object
    ''' <summary>
    ''' Replaced on the worker thread in actualizar_inicio and bound to gcGuias only after the
    ''' worker completes.
    ''' </summary>
    Dim TB As New DataTable 'carga los kardex que se van a facturar
    ''' <summary>
    ''' Passes an exception message from the worker thread to actualizar_fin, where an empty string
    ''' means the load succeeded.
    ''' </summary>
    Dim msg_error As String
    Dim idmovimiento As Integer
    Dim _lista As New List(Of KeyValuePair(Of Integer, String))
    Dim _id As Integer

#End Region

    ' Proceso Principal de Plantilla
#Region "Principal"

    Public Sub inicio()
        Try
            actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

    ' Proceso Principales con Detalle

#Region "Detalle"

    Public Sub producto()

    End Sub

    Public Sub eliminar()

    End Sub

    Public Sub agregar()
        gvGuias.Focus()
        ' Commits a pending checkbox edit to TB before it is queried, so the last toggled row is
        ' not missed.
        gvGuias.UpdateCurrentRow()
        gvGuias.Focus()
        Dim _listatmp As New List(Of KeyValuePair(Of Integer, String))
        ' The "ok" column exists only if actualizar_inicio got past loading, so a failed load
        ' yields an empty lista.
        If TB.Columns.Contains("ok") Then
            ' True concatenates as "True", so the filter reads ok='True' and matches only ticked
            ' rows.
            For Each row As DataRow In TB.Select("ok='" & True & "'")
                _listatmp.Add(New KeyValuePair(Of Integer, String)(CInt(row("idkardex")), CStr(row("documento"))))
            Next
        End If

        lista = _listatmp

        ' Marks the selection as confirmed for the caller, whereas salir closes without setting
        ' it.
        Tag = "1"

        Close()
    End Sub

#End Region

    ' Metodos de Notificacion y Visualizacion
#Region "Notificacion Y Visualizacion"

    Public Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' A result of 0 means no movement matched, and the worker is then never started, so the
        ' grid stays empty.
        Me.idmovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_venta", "S", "S")
        If Me.idmovimiento = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe configurar el movimiento por Venta.", "", My.Resources.problema)
        Else
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub actualizar_inicio()
        Try
            ' For example, idpersona 7 and idmovimiento 3 end the filter with "a.idpersona=7 and
            ' a.idmovimiento=3".
            TB = (Kardex_BL.salidasPorFacturar(0, "a.codigo_documento='005' and a.codigo_estado not in ('05') and a.idpersona=" & Me.idpersona & " and a.idmovimiento=" & Me.idmovimiento & ""))
            ' The selection checkbox column is added in memory, and each row is set to False so
            ' that every row starts unticked instead of null.
            TB.Columns.Add("ok", GetType(Boolean))

            For Each r As DataRow In TB.Rows
                r("ok") = False
            Next
        Catch ex As Exception
            ' The worker thread must not touch controls, so the message is stored for
            ' actualizar_fin to show on the UI thread.
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared so that a later refresh does not show the same error again.
            msg_error = ""
            Exit Sub
        End If
        gcGuias.DataSource = TB
        gvGuias.BestFitColumns()
    End Sub

    Public Sub salir()
        Close()
    End Sub

    ' Validaciones de Objetos y Guardar
    Public Function validar() As Boolean
        Return False
    End Function

    Public Sub guardar()
        Try
            If validar() Then Return

            preparar()
            AlertControl1.Show(Me, "Éxito", "Se guardaron la nueva Marca.", "", My.Resources.accept)
            Me.Close()
            AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)

            AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
            Me.Close()
            AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub preparar()

    End Sub

#End Region


#Region "Funciones Formulario"

    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

    ' Acciones del Formulario
#Region "Acciones Formulario"

    Private Sub plantilla_editar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        guardar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs on a thread-pool thread, so only TB and msg_error are written here.
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Raised on the UI thread, which is what makes the grid binding in actualizar_fin
        ' possible.
        actualizar_fin()
    End Sub

    Private Sub btnAgregar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        agregar()
    End Sub


#End Region



End Class
