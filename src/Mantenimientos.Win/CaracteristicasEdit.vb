' Collects a characteristic's description, identifier and state on a DevExpress form, checks that
' a description was entered, and saves it as a new record through the business-logic class. On
' success it sets Tag to 1 and closes the form, so the caller can tell that a record was saved. On
' failure or an exception it shows an alert and leaves the form open.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class CaracteristicasEdit
    Dim BE As Caracteristicas_BE = New Caracteristicas_BE

    Dim BLCaracterisiticas As Caracteristicas_BL = New Caracteristicas_BL

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnAceptar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick

        Try
            ' validar returns True when the input is invalid, so a True result stops the save.
            If validar() Then
                Exit Sub
            End If
            BE.Caracteristica = txtDEscripcion.EditValue
            BE.Identificador = txtIdentificador.EditValue
            BE.Codigo_estado = chkEstado.EditValue
            If BLCaracterisiticas.nuevaCaracteristica(BE) Then
                AlertControl1.Show(Me, "Éxito", "Se guardo la caracteristica.", "", My.Resources.accept)
                Me.Tag = 1
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se pudo guardar la caracteristica.", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "No se pudo guardar la caracteristica: " & ex.Message, "", My.Resources.problema)
        End Try

    End Sub

    Function validar() As Boolean

        validar = False

        ' Only the description is checked, so the identifier and state reach the entity as they
        ' were entered.
        If txtDEscripcion.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una descripción.", "", My.Resources.problema)
            validar = True
        End If

    End Function

End Class
