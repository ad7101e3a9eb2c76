Imports TelviZo.BusinessLogic
' The reject button of this screen: the ticked pending requests go back as rejected.
Partial Public Class SolicitudesRecepcion

    Public Sub rechazar()
        If Not XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then Exit Sub
        Dim filas() As DataRow = TB_Pendiente.Select("ok='" & True & "'")
        If filas.Length = 0 Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim m As New Mensaje_Confirmacion
        m.Titulo = "Rechazar la Solicitud"
        m.Mensaje = "¿Desea Rechazar las Solicitudes marcadas?"
        m.ShowDialog()
        If m.Tag <> "1" Then Exit Sub
        Try
            For Each fila As DataRow In filas
                If Compra_Solicitud_BL.desaprobarSC(CInt(fila("idsolicitud")), CInt(fila("idauditoria")), "RECHAZADO EN RECEPCION") Then
                    AlertControl1.Show(Me, "Rechazado", "Se rechazo la SC : " & fila("documento"), "", My.Resources.accept)
                End If
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        Actualizar()
    End Sub

End Class
