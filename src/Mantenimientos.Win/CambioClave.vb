' Lets the user configured in the app settings change their password. The save button validates
' the form, reads that user, checks the entered current password against the stored one, and saves
' the new one. A failed-attempt counter kept on the form can lock the button, and the other
' buttons only close the form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class CambioClave

    Dim BE As New UsuarioBE
    Dim TBGrupo As New DataTable
    ''' <summary>
    ''' Counts wrong current-password entries for this form instance only; it resets when the form
    ''' is reopened.
    ''' </summary>
    Dim Intentos As Int16 = 0

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        ' After six wrong entries, Intentos is 6, so every later click returns silently with no
        ' message.
        If Intentos > 5 Then
            Exit Sub
        End If
        Dim _tiValidacion As New Collections.Generic.List(Of Integer)
        If Not Me.DxValidationProvider1.Validate Then
            Exit Sub
        Else
            ' BE is re-read on each click, and a Nothing Codigo_Usuario means no user was found.
            BE = UsuarioBL.Leer(ConfigurationManager.AppSettings("usuario_id"))
            If Not IsNothing(BE.Codigo_Usuario) Then
                ' Both sides go through ClaveCrear, so the entered text is compared in the same
                ' form as the stored value.
                If BE.Clave = Definiciones.ClaveCrear(txtClave.EditValue) Then
                    BE.Clave = Definiciones.ClaveCrear(txtNClave.EditValue)
                    If UsuarioBL.Grabar(BE) Then
                        AlertControl1.Show(Me, "Cambio correcto", "Se cambio la clave correctamente", "OK", My.Resources.ok)
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Error Actualizando", "No se pudo actualizar los datos, verifique", "Error", My.Resources.problema)
                    End If
                Else
                    Intentos += 1
                    AlertControl1.Show(Me, "Clave incorrecta", "La clave es incorrecta, verifique de nuevo (" & Intentos & ")", "Error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Usuario no existe", "No s eha recuperado la informacion del Usuario", "Error", My.Resources.problema)
            End If


        End If


    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem2.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click_1(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
