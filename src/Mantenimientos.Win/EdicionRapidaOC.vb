' Lets the user change the delivery date and the no-interface flag of one purchase order. On load,
' the header for idorden is read into BE and cached in the form's fields, so idorden must be set
' before the form loads. The Accept button calls grabar, which runs validar to copy the edited
' dates back into the fields and check them before sending the update.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class EdicionRapidaOC
    Dim BE As New Compra_Orden_BE
    Public Property idorden As Integer

    Dim fecha_entrega As Date
    Dim fecha_vencimiento As Date
    Dim fecha_emision As Date
    Dim idauditoria As Integer

    Public Sub inicio()
        ' Zero means no order was given, so the controls keep their designer values and BE stays a
        ' new, empty entity.
        If idorden = 0 Then Return
        BE = Compra_Orden_BL.Obtener_Cabecera(idorden)

        deFechaEntrega.EditValue = BE.Fecha_Entrega
        fecha_entrega = BE.Fecha_Entrega
        fecha_vencimiento = BE.Fecha_Vencimiento
        deFechaVencimiento.EditValue = BE.Fecha_Vencimiento

        fecha_emision = BE.Fecha_Emision
        txtNumeroDocumento.EditValue = BE.Numero_Orden
        idauditoria = BE.IdAuditoria
        chkSinInterface.EditValue = BE.flag_sin_interface

        ' The checkbox can be changed only when the stored flag is not "N".
        If BE.flag_sin_interface = "N" Then chkSinInterface.Enabled = False Else chkSinInterface.Enabled = True
    End Sub


    Private Sub fc(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Public Sub grabar()

        Try

            ' validar returns True when a check failed, so True stops the save.
            If validar() Then Return

            Dim flag_tmp As String
            flag_tmp = chkSinInterface.EditValue
            ' fecha_entrega holds the edited value here, because validar copied it from the
            ' editor.
            Dim r As Boolean = Compra_Orden_BL.ActualizaOC_EdicionRapida(BE.IdOrden, idauditoria, fecha_entrega, flag_tmp)

            If r Then
                AlertControl1.Show(Me, "Éxito", "Se actualizo el documento.", "", My.Resources.accept)
                ' Tag 1 marks a successful save; closing with btnSalir leaves Tag unset.
                Me.Tag = 1
                Me.Close()
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Function validar()
        Dim validacion As Boolean = False

        fecha_entrega = deFechaEntrega.EditValue
        fecha_vencimiento = deFechaVencimiento.EditValue


        ' Both checks always run. For example, with issue on the 10th, expiry on the 5th and
        ' delivery on the 8th, both fail and two alerts are shown.
        If fecha_entrega > fecha_vencimiento Then
            AlertControl1.Show(Me, "Denegado", "La fecha de entrega no puede ser mayor a la fecha de vencimiento", "", My.Resources.problema)

            validacion = True
        End If

        If fecha_entrega < fecha_emision Then
            AlertControl1.Show(Me, "Denegado", "La fecha de entrega no puede ser menos a la fecha de emisión", "", My.Resources.problema)
            validacion = True
        End If

        Return validacion
    End Function

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        grabar()
    End Sub
End Class
