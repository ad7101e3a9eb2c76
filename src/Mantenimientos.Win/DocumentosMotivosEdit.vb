' Edits one document reason, tied to a document code and an Id that must be set before the form
' loads. On Load, inicio fills the movement lookup and, for an existing Id, copies the fetched
' record into the editors. Guardar runs validar, copies the editors back into the shared BE
' through preparar, then inserts or updates through Documento_BL. On success it sets Tag to "1"
' and closes the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports TelviZo

Public Class DocumentosMotivosEdit

#Region "Declaraciones"

    ''' <summary>
    ''' BE is replaced by the fetched record when Id is set, so an update sends that entity with
    ''' only the fields preparar overwrites changed.
    ''' </summary>
    Dim BE As New BusinessEntities.Documento_BE.MotivosBE
    Dim TB As New DataTable

    ''' <summary>
    ''' inicio uses this to filter movements and to look up the record, and preparar writes it onto
    ''' the saved entity.
    ''' </summary>
    Private _codigo_documento As String
    Property Codigo_documento() As String
        Get
            Return Me._codigo_documento
        End Get
        Set(ByVal value As String)
            Me._codigo_documento = value
        End Set
    End Property


    ''' <summary>
    ''' inicio treats only an empty Id as new, while guardar also treats "0" as new. With Id "0",
    ''' inicio looks up ID "0" and guardar then inserts.
    ''' </summary>
    Private _id As String
    Property Id() As String
        Get
            Return Me._id
        End Get
        Set(ByVal value As String)
            Me._id = value
        End Set
    End Property


#End Region

    Sub inicio()

        Try
            ' Codes 003 and 069 list movements for "E", and every other code lists movements for
            ' "S". Both calls pass 0 as the first argument.
            If Codigo_documento = "003" Or Codigo_documento = "069" Then 'Cotizacion
                cbMovimiento.Properties.DataSource = BusinessLogic.Almacen_Movimiento_BL.traerMovimientosPorAlmacen(0, "E")
            Else
                cbMovimiento.Properties.DataSource = BusinessLogic.Almacen_Movimiento_BL.traerMovimientosPorAlmacen(0, "S")
            End If

            If Id = "" Then
                ' A new record only sets the active flag to "01". Every other editor keeps its
                ' designer value.
                chkActivo.EditValue = "01"
            Else
                BE = BusinessLogic.Documento_BL.traerMotivoPorID(Id, Codigo_documento)

                txtMotivo.EditValue = BE.motivo
                txtAbreviado.EditValue = BE.abreviado
                chkPredeterminado.EditValue = BE.flag_predeterminado
                chkContraGuia.EditValue = BE.flag_contra_guia
                chkContraOD.EditValue = BE.flag_contra_OD
                chkContraStock.EditValue = BE.flag_contra_stock
                chkContraPedido.EditValue = BE.flag_contra_pedido
                cbMovimiento.EditValue = BE.idmovimiento
                chkActivo.EditValue = BE.codigo_estado
                chkContraPreVentas.EditValue = BE.flag_preventa
                rgDescuentos.EditValue = BE.flag_descuento
                chkAdelantada.EditValue = BE.flag_diferida
                chkRequiereReferenca.EditValue = BE.flag_requiere_factura
                chkPorConsignacion.EditValue = BE.flag_consignacion
                rgDocumentoAlmacen.EditValue = BE.codigo_documento_almacen
            End If

        Catch ex As Exception
            ' On any load error the alert shows the exception message and the form stays open with
            ' whatever was filled so far.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub producto()

    End Sub

    Sub eliminar()

    End Sub

    Sub salir()
        Close()
    End Sub

    ''' <summary>
    ''' A True result stops guardar before anything is written. As written it returns False, so
    ''' every save proceeds.
    ''' </summary>
    Function validar() As Boolean
        Return False
    End Function

    Sub guardar()
        Dim band As Boolean
        Try
            band = validar()
            If band = True Then Exit Sub
            preparar()

            ' An empty Id or an Id of 0 inserts BE as a new reason. Any other Id updates the record
            ' that inicio loaded into BE.
            If Id = "" OrElse Id = "0" Then

                If BusinessLogic.Documento_BL.NuevoMotivo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardon los datos.", "", My.Resources.accept)
                    ' Tag becomes "1" only after a successful insert or update, just before Close.
                    ' A failed save leaves Tag unchanged and keeps the form open.
                    Me.Tag = "1"
                    Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BusinessLogic.Documento_BL.actualizaMotivo(BE) Then

                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Editor values are assigned untyped. flag_factura is always "S", whatever the editors hold.
    ''' </summary>
    Sub preparar()
        BE.codigo_documento = Codigo_documento
        BE.motivo = txtMotivo.EditValue
        BE.abreviado = txtAbreviado.EditValue
        BE.codigo_estado = chkActivo.EditValue
        BE.flag_consignacion = chkPorConsignacion.EditValue
        BE.flag_contra_guia = chkContraGuia.EditValue
        BE.flag_contra_stock = chkContraStock.EditValue
        BE.flag_preventa = chkContraPreVentas.EditValue
        BE.flag_diferida = chkAdelantada.EditValue
        BE.flag_requiere_factura = chkRequiereReferenca.EditValue
        BE.flag_descuento = rgDescuentos.EditValue
        BE.flag_contra_pedido = chkContraPedido.EditValue
        BE.codigo_documento_almacen = rgDocumentoAlmacen.EditValue
        BE.flag_factura = "S"
        BE.idmovimiento = cbMovimiento.EditValue
        BE.flag_contra_OD = chkContraOD.EditValue
        BE.flag_predeterminado = chkPredeterminado.EditValue
    End Sub

    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#Region "Eventos"

    Private Sub plantilla_editar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Because loading happens here, Codigo_documento and Id must be assigned before the form
        ' is shown.
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

#End Region

    Private Sub chkPorConsignacion_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkPorConsignacion.CheckedChanged
        ' Only the non-"S" branch acts: it re-enables the movement lookup, which chkContraGuia may
        ' have disabled.
        If chkPorConsignacion.EditValue = "S" Then
        Else
            cbMovimiento.Enabled = True
        End If
    End Sub

    Private Sub chkContraGuia_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkContraGuia.CheckedChanged
        ' Checking this clears the movement and disables the lookup, so preparar saves Nothing as
        ' idmovimiento. Unchecking re-enables the lookup without restoring the earlier value.
        If chkContraGuia.EditValue = "S" Then
            cbMovimiento.EditValue = Nothing
            cbMovimiento.Enabled = False
        Else
            cbMovimiento.Enabled = True
        End If
    End Sub
End Class
