' Lists exterior order headers ('E') in a grid, loaded on a background worker, and lets the user
' pick one. Load calls inicio, which calls actualizar to start the worker. DoWork runs hilo_inicio
' to fill TB, using the import listing when dtCompras is set. RunWorkerCompleted then runs
' hilo_fin to bind TB or show the captured error. On Aceptar, the focused row's cells are copied
' into the public properties and Tag is set to 1 before closing, leaving the chosen order readable
' on the closed form.
Imports TelviZo.BusinessLogic

Public Class ListaOrdenCabecera

    ''' <summary>
    ''' Written by hilo_inicio on the worker thread and bound to the grid only in hilo_fin, so it is
    ''' read after the worker has finished.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Carries a failure from the worker to hilo_fin, which treats a non-empty value as an error
    ''' and then resets it to "". VB string comparison treats its initial Nothing as equal to "", so
    ''' the first run counts as success.
    ''' </summary>
    Private msg_error As String

    ''' <summary>
    ''' When Nothing or "" (VB compares them as equal), no codigo_documento condition is added.
    ''' Otherwise the text is appended unquoted, e.g. "05" gives "a.local_exterior='E' and
    ''' a.codigo_documento=05".
    ''' </summary>
    Public Property tipoOrden As String
    ''' <summary>
    ''' Setting this before the form loads switches the listing to Listar_Todos_Cabecera_Impo, which
    ''' receives this table along with the same filter.
    ''' </summary>
    Public Property dtCompras As DataTable
    Public Property glosa As String
    Public Property tipo_cambio As Decimal
    Public Property total_soles_recepcionado As Decimal
    Public Property porcentaje As Decimal
    Public Property total_dolares_recepcionado As Decimal
    Public Property unidad_solicitada As Decimal
    Public Property unidad_recepcionada As Decimal

    Private _idorden As Integer
    Private _proveedor As String
    Private _documento As String
    Private _documentoOrigen As String
    Private _tipoDocumento As String
    Private _importe_soles As Decimal
    Private _importe_dolares As Decimal
    Private _moneda As String
    Private _codigo_moneda As String
    Private _fecha_emision As Date
    Private _flag_complementaria As String

    Public Property flag_complementaria() As String
        Get
            Return _flag_complementaria
        End Get
        Set(ByVal value As String)
            _flag_complementaria = value
        End Set
    End Property

    Public Property TipoDocumento() As String
        Get
            Return _tipoDocumento
        End Get
        Set(ByVal value As String)
            _tipoDocumento = value
        End Set
    End Property

    Public Property Fecha_emision() As Date
        Get
            Return _fecha_emision
        End Get
        Set(ByVal value As Date)
            _fecha_emision = value
        End Set
    End Property

    Public Property Documento() As String
        Get
            Return _documento
        End Get
        Set(ByVal value As String)
            _documento = value
        End Set
    End Property

    Public Property DocumentoOrigen() As String
        Get
            Return _documentoOrigen
        End Get
        Set(ByVal value As String)
            _documentoOrigen = value
        End Set
    End Property

    Public Property Codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property


    Public Property Moneda() As String
        Get
            Return _moneda
        End Get
        Set(ByVal value As String)
            _moneda = value
        End Set
    End Property


    Public Property Importe_dolares() As Decimal
        Get
            Return _importe_dolares
        End Get
        Set(ByVal value As Decimal)
            _importe_dolares = value
        End Set
    End Property

    Public Property Importe_soles() As Decimal
        Get
            Return _importe_soles
        End Get
        Set(ByVal value As Decimal)
            _importe_soles = value
        End Set
    End Property

    Public Property Proveedor() As String
        Get
            Return _proveedor
        End Get
        Set(ByVal value As String)
            _proveedor = value
        End Set
    End Property

    Public Property Idorden() As Integer
        Get
            Return _idorden
        End Get
        Set(ByVal value As Integer)
            _idorden = value
        End Set
    End Property

    Private Sub btnAceptar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' Only a positive idorden counts as a selection; anything else shows the alert and keeps
        ' the form open.
        Idorden = gvOrden.GetFocusedRowCellValue("idorden")
        If Idorden > 0 Then
            Fecha_emision = gvOrden.GetFocusedRowCellValue("fecha_emision")
            Proveedor = gvOrden.GetFocusedRowCellDisplayText("persona")
            Moneda = gvOrden.GetFocusedRowCellDisplayText("mon")
            ' This reads the formatted display text rather than the cell value, so it goes through
            ' VB's implicit String-to-Decimal conversion; the same holds for Importe_dolares.
            Importe_soles = gvOrden.GetFocusedRowCellDisplayText("importe_soles")
            Importe_dolares = gvOrden.GetFocusedRowCellDisplayText("importe_dolares")
            Documento = gvOrden.GetFocusedRowCellDisplayText("documento")
            TipoDocumento = gvOrden.GetFocusedRowCellDisplayText("tipo_documento")
            Codigo_moneda = gvOrden.GetFocusedRowCellValue("codigo_moneda")
            glosa = gvOrden.GetFocusedRowCellValue("observacion")
            tipo_cambio = gvOrden.GetFocusedRowCellValue("tipo_cambio")
            flag_complementaria = gvOrden.GetFocusedRowCellValue("flag_complementaria")
            DocumentoOrigen = gvOrden.GetFocusedRowCellValue("NroOrdenOrigen")
            total_soles_recepcionado = gvOrden.GetFocusedRowCellValue("total_soles_recepcionado")
            total_dolares_recepcionado = gvOrden.GetFocusedRowCellValue("total_dolares_recepcionado")
            unidad_solicitada = gvOrden.GetFocusedRowCellValue("unidad_solicitada")
            unidad_recepcionada = gvOrden.GetFocusedRowCellValue("unidad_recepcionada")
            porcentaje = gvOrden.GetFocusedRowCellValue("porcentaje")
            ' Tag = 1 marks a confirmed selection; closing through btnSalir leaves Tag unset.
            Me.Tag = 1
            Me.Close()
        Else
            AlertControl1.Show(Me, "Error", "Debe seleccionar una Orden", msg_error, My.Resources.problema)
        End If

    End Sub

    Sub inicio()
        actualizar()
    End Sub

    Public Sub actualizar()
        ' The empty branch ignores repeat requests while a load is running, since RunWorkerAsync
        ' on a busy worker raises an exception.
        If BackgroundWorker1.IsBusy Then
        Else
            ' Shown as a busy indicator for the duration of the load; hilo_fin hides it again
            ' whether the load succeeded or failed.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub hilo_inicio()
        ' Runs on the worker thread, so the exception is only stored in msg_error; no controls are
        ' touched until hilo_fin.
        Try
            If dtCompras Is Nothing Then
                TB = Compra_Orden_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.local_exterior='E'" & If(tipoOrden = Nothing, "", " and a.codigo_documento=" & tipoOrden))
            Else
                TB = Compra_Orden_BL.Listar_Todos_Cabecera_Impo(Nothing, Nothing, "a.local_exterior='E'" & If(tipoOrden = Nothing, "", " and a.codigo_documento=" & tipoOrden), dtCompras)
            End If
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    Public Sub hilo_fin()
        ' Runs from RunWorkerCompleted, after hilo_inicio has returned, so TB and msg_error are
        ' already final here.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' On failure this branch is skipped, so the grid keeps whatever data it showed before
            ' the refresh.
            gcOrden.DataSource = TB
            gvOrden.BestFitColumns()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub VisorDetelleOrden_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The first load starts as soon as the form loads, using whatever tipoOrden and dtCompras
        ' were set beforehand.
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

End Class
