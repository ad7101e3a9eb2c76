' Checks that a quick retail sale's payment is complete before closing the form, and can let an
' unpaid balance through as credit when the app settings enable it. The ItemClick handler calls
' Imprimir, which runs Validar; only when Validar returns True does it call Vuelto, set the form's
' Tag to 1 and close. The credit path shows a confirmation dialog, then a password dialog, and
' compares the entered key with the "pwd_venta_credito_pos" setting. It then rejects the sale if
' Codigo_Auxiliar still equals the "codigo_auxiliar_pos" setting. btnImprimir is re-enabled after
' every attempt.
Partial Public Class VentaRapidaRetailFormaPago
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"
#End Region


    ''' <summary>
    ''' Returns True when nothing remains to be received, or when credit is authorized for a code
    ''' other than the configured auxiliary one. Every other path returns False, and five of the six
    ''' such paths call Validar_Panel_Cobranza first.
    ''' </summary>
    Public Function Validar()
        If Format(SRecibir, "n") > 0 Then
            AlertControl1.Show(Me, "Error", "El importe total no esta completo", "error", My.Resources.problema)
            If Configuration.ConfigurationManager.AppSettings("flag_venta_credito_pos") = "S" Then
                Using _Mensaje As New Mensaje_Confirmacion
                _Mensaje.Titulo = "Venta al Credito"
                _Mensaje.Mensaje = "¿Desea solicitar una autorizacion de credito?"
                _Mensaje.ShowDialog()
                ' The flow continues only when Tag is "1" and Respuesta is True; any other outcome
                ' counts as declining credit.
                If _Mensaje.Tag = "1" Then
                    If _Mensaje.Respuesta = True Then
                        Using _Explic As New Motivo_Referencia
                        _Explic.Titulo = "Clave de Autorizacion"
                        _Explic.PWD = True
                        _Explic.ShowDialog()
                        If _Explic.Tag = "1" Then
                            If _Explic.Referencia = Configuration.ConfigurationManager.AppSettings("pwd_venta_credito_pos") Then
                                ' Even with the right key, the sale is refused while
                                ' Codigo_Auxiliar equals the configured value, and this path skips
                                ' Validar_Panel_Cobranza.
                                If Codigo_Auxiliar = Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                                    AlertControl1.Show(Me, "Error", "Para realizar una venta al credito debe elegir un Cliente", "error", My.Resources.problema)
                                    Return False
                                Else
                                    Return True
                                End If
                            Else
                                AlertControl1.Show(Me, "Error", "Clave de Autorizacion incorrecta", "error", My.Resources.problema)
                                Validar_Panel_Cobranza()
                                Return False
                            End If
                        Else
                            Validar_Panel_Cobranza()
                            Return False
                        End If
                        End Using
                    Else
                        Validar_Panel_Cobranza()
                        Return False
                    End If
                Else
                    Validar_Panel_Cobranza()
                    Return False
                End If
                End Using
            Else
                Validar_Panel_Cobranza()
                Return False
            End If
        Else
            Return True
        End If
    End Function

    Public Sub Imprimir()
        If Validar() = True Then
            Vuelto()
            ' Tag is set to 1 only on the successful path, so this close can be told apart from
            ' others.
            Me.Tag = 1
            Me.Close()
        End If
        ' Runs whether or not validation passed.
        btnImprimir.Enabled = True
    End Sub

    Private Sub btmImpresionPreliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmImpresionPreliminar.ItemClick
        Imprimir()
    End Sub

End Class
