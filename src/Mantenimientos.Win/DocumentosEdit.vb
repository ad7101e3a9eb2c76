' Edit form for one document type. On load it either starts a blank record or fetches the record
' for Id through Documento_BL, copies each field into a control, and lists the document's motives
' in a grid. Saving validates the input, copies the controls back into the shared BE entity, then
' inserts or updates it, closing the form on success. The add and edit actions for motives open
' DocumentosMotivosEdit modally and reload the grid only when that dialog reports a change.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class DocumentosEdit
    ''' <summary>
    ''' Shared entity: Obtener fills it in inicio, preparar overwrites it field by field before
    ''' saving, and the motive dialogs read Codigo_Documento from it.
    ''' </summary>
    Dim BE As New Documento_BE
    Dim TB As New DataTable
    Private _id As String
    ''' <summary>
    ''' Key of the document being edited, set by the caller before the form loads. inicio treats a
    ''' value equal to zero as new, while guardar treats an empty string as new.
    ''' </summary>
    Public Property Id() As String
        Get
            Return _id
        End Get
        Set(value As String)
            _id = value
        End Set
    End Property
    Sub inicio()
        Try
            ' Id is a String compared with the number 0, so it is compared numerically; for
            ' example "0" and "00" both take the new-record branch.
            If Id = 0 Then
                ' A new document starts with the status code "01" in the active checkbox; no other
                ' control is preset.
                chkActivo.EditValue = "01"
            Else
                BE = Documento_BL.Obtener(Id)
                txtDocumento.EditValue = BE.Documento
                txtAbreviado.EditValue = BE.Abreviado
                txtCodTributario.EditValue = BE.Codigo_Tributario
                chkRequiereSerie.EditValue = BE.Flag_Serie
                rgDebeHaber.EditValue = BE.DH
                txtComentario.EditValue = BE.Comentario
                chkActivo.EditValue = BE.Codigo_Estado
                chkDocCredito.EditValue = BE.Flag_Credito
                chkDocAlmacen.EditValue = BE.Flag_Almacen
                chkRegistroVentas.EditValue = BE.Flag_Venta
                chkRegistroCompras.EditValue = BE.Flag_Compra
                chkDocNotaCredito.EditValue = BE.Flag_NotaCredito
                chkDocGastos.EditValue = BE.Flag_Gasto
                chkReciboHonorarios.EditValue = BE.Flag_Honorarios
                chkComprobanteRetencion.EditValue = BE.Flag_Retencion
                chkComprobantePercepcion.EditValue = BE.Flag_Percepcion
                chkDocNotaDebito.EditValue = BE.flag_notadebito
                chkOrdenCompra.EditValue = BE.Flag_oc
                chkOrdenServicio.EditValue = BE.Flag_OS
                chkCotizacion.EditValue = BE.Flag_Cotizacion
                chkTicket.EditValue = BE.FLag_Pos
                chkPagoAdelantado.EditValue = BE.Flag_PagoAdelantado
                chkRequerimiento.EditValue = BE.Flag_requerimiento
                chkFacturaElectronica.EditValue = BE.Flag_fact_electronica

                ' Motives are loaded only for an existing document, after its fields are filled,
                ' so a new record shows an empty grid.
                traerMotivos()
            End If

        Catch ex As Exception
            ' Any failure while loading appears as an alert with the exception text. The form
            ' stays open, showing only the fields filled before the error.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub traerMotivos()
        Try
            ' Each call rebinds the grid from a fresh query, which is how adding or editing a
            ' motive refreshes it.
            gcMotivos.DataSource = Documento_BL.traerMotivos(Id, "")
            gvMotivos.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub eliminar()

    End Sub
    Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns True when the input is invalid, and guardar aborts on True. Only the document name
    ''' is required.
    ''' </summary>
    Public Function validar() As Boolean
        Dim Flag As Boolean = False
        If txtDocumento.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Denegado", "Debe ingresar el nombre del Documento.", "", My.Resources.problema)
            txtDocumento.Focus()
            Flag = True
        End If
        Return Flag
    End Function
    Sub guardar()
        Try
            If validar() Then Exit Sub
            preparar()
            ' An empty Id means insert; any other value, including "0", goes to Actualiza.
            If Me.Id = "" Then
                If Documento_BL.Nuevo(BE) Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se guardo el Documento.", "", My.Resources.accept)
                    ' The form closes only on success. A False result leaves it open so the user
                    ' can retry.
                    Me.Close()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If Documento_BL.Actualiza(BE) Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Close()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub preparar()

        ' The key is copied from Id, so an update targets the record loaded in inicio.
        BE.Codigo_Documento = Id
        BE.Codigo_Tributario = txtCodTributario.EditValue
        BE.Documento = txtDocumento.EditValue
        BE.Abreviado = txtAbreviado.EditValue
        BE.Flag_Serie = chkRequiereSerie.EditValue
        BE.DH = rgDebeHaber.EditValue
        BE.Comentario = txtComentario.EditValue
        BE.Codigo_Estado = chkActivo.EditValue
        BE.Flag_Credito = chkDocCredito.EditValue
        BE.Flag_Almacen = chkDocAlmacen.EditValue
        BE.Flag_Venta = chkRegistroVentas.EditValue
        BE.Flag_Compra = chkRegistroCompras.EditValue
        BE.Flag_NotaCredito = chkDocNotaCredito.EditValue
        BE.Flag_Gasto = chkDocGastos.EditValue
        BE.Flag_Honorarios = chkReciboHonorarios.EditValue
        BE.Flag_Retencion = chkComprobanteRetencion.EditValue
        BE.Flag_Percepcion = chkComprobantePercepcion.EditValue
        BE.flag_notadebito = chkDocNotaDebito.EditValue
        BE.Flag_oc = chkOrdenCompra.EditValue
        BE.Flag_OS = chkOrdenServicio.EditValue
        BE.Flag_Cotizacion = chkCotizacion.EditValue
        BE.FLag_Pos = chkTicket.EditValue
        BE.Flag_PagoAdelantado = chkPagoAdelantado.EditValue
        BE.Flag_requerimiento = chkRequerimiento.EditValue
        BE.Flag_fact_electronica = chkFacturaElectronica.EditValue
    End Sub
    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Dim FRM As New DocumentosMotivosEdit
        ' The parent key comes from BE, which holds the loaded key for an existing document.
        FRM.Codigo_documento = BE.Codigo_Documento
        FRM.ShowDialog()
        ' The dialog signals a saved change by setting Tag to "1"; any other value skips the
        ' reload.
        If FRM.Tag = "1" Then
            traerMotivos()
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        FRM.Dispose()
    End Sub

    Private Sub btnEditar_Click(sender As Object, e As EventArgs) Handles btnEditar.Click
        editarMotivo()
    End Sub
    Sub editarMotivo()
        ' Does nothing when no row is focused or the focused row has no motive code.
        If gvMotivos.GetFocusedRowCellValue("CODIGO_MOTIVO") <> Nothing Then
            Dim FRM As New DocumentosMotivosEdit
            FRM.Id = gvMotivos.GetFocusedRowCellValue("CODIGO_MOTIVO")
            FRM.Codigo_documento = BE.Codigo_Documento
            FRM.ShowDialog()
            If FRM.Tag = "1" Then
                traerMotivos()
            End If
            FRM.Dispose()
        End If
    End Sub

    Private Sub gcMotivos_DoubleClick(sender As Object, e As EventArgs) Handles gcMotivos.DoubleClick
        editarMotivo()
    End Sub
End Class
