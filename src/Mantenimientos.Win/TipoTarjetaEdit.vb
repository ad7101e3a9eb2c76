' Edits one card-type record in a form: on load, a zero Idtipotarjeta starts a blank record marked
' active, otherwise the record is fetched through TipoTarjeta_BL and copied into the controls.
' Saving checks the name and amount, copies the controls back into the same entity and calls nuevo
' or actualizar depending on that id. Alerts report each outcome, and the form closes only after a
' successful save or through the exit button.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class TipoTarjetaEdit
    ''' <summary>
    ''' Holds the entity loaded in inicio and is reused by guardar, so on update any fields the form
    ''' does not overwrite keep their loaded values.
    ''' </summary>
    Private BE As New TarjetaTipo_BE
    Private BLTarjeta As New TipoTarjeta_BL
    ''' <summary>
    ''' Must be set before the form loads, because the Load handler reads it; zero means a new
    ''' record.
    ''' </summary>
    Public Property Idtipotarjeta As Int32

    Private Sub TipoTarjetaEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub
    Sub inicio()

        If Idtipotarjeta = 0 Then
            chkEstado.EditValue = "01" 'Activo
        Else
            BE = BLTarjeta.traerTarjetaPoriD(Idtipotarjeta)
            txtTarjeta.EditValue = BE.Nombre
            txtImporte.EditValue = BE.Importe
            txtPorcentaje.EditValue = BE.Porc_descuento
            cbColor.EditValue = BE.Color
            chkEstado.EditValue = BE.Codigo_estado
            chkPrimeraCompra.EditValue = BE.Flag_dscto_primera_compra

        End If

    End Sub
    Sub guardar()
        Try
            ' Checks run in order, name then amount; the first failure shows an alert, focuses
            ' that control and leaves without saving anything.
            If txtTarjeta.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Nombre.", "",
                                   My.Resources.problema)
                txtTarjeta.Focus()
                Exit Sub
            End If
            If txtImporte.EditValue = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Importe.", "",
                                   My.Resources.problema)
                txtImporte.Focus()
                Exit Sub
            End If
            If txtPorcentaje.EditValue = 0 Then
            End If

            BE.Nombre = txtTarjeta.EditValue
            BE.Importe = txtImporte.EditValue
            BE.Porc_descuento = txtPorcentaje.EditValue
            BE.Color = cbColor.EditValue
            BE.Codigo_estado = chkEstado.EditValue
            BE.Flag_dscto_primera_compra = chkPrimeraCompra.EditValue
            ' The same zero test as in inicio picks insert or update; a False result keeps the
            ' form open with its values so the user can retry.
            If Idtipotarjeta = 0 Then
                Dim pasa As Boolean = BLTarjeta.nuevo(BE)
                If pasa Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "",
                                   My.Resources.accept)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se guardaron los datos.", "",
                                   My.Resources.problema)
                End If
            Else
                Dim pasa As Boolean = BLTarjeta.actualizar(BE)
                If pasa Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "",
                                   My.Resources.accept)

                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se actualizaron los datos.", "",
                                   My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Any exception raised while validating, converting or saving is shown with its
            ' message as the alert detail, and the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                                   ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub tbnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tbnSalir.ItemClick
        Me.Close()
    End Sub
End Class
