' Guards the form's command that sends the codes in TB, with their stock, to VTEX. The click
' handler refuses to start while TB is missing or empty or any of the six background workers is
' busy, then asks for confirmation and starts BackgroundWorker6.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Partial Public Class StockFecha
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Subir Stock"
    ''' <summary>
    ''' Starts the stock upload on BackgroundWorker6 only when TB has rows, workers 1 to 6 are idle
    ''' and the user confirms. Checks run in order, and only the first failing one shows its alert.
    ''' </summary>
    Private Sub btnSubirStock_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Testing for Nothing first means Rows.Count is never read on a missing table; both cases
        ' show the same alert.
        If IsNothing(TB) Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para Cargar a Vtex.", "", My.Resources.problema)

        ElseIf TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para Cargar a Vtex.", "", My.Resources.problema)
        ElseIf Me.BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla.", "", My.Resources.problema)
        ElseIf Me.BackgroundWorker2.IsBusy Then
            ' Workers 2, 3 and 4 share one message, so the alert does not say which of them is
            ' busy.
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "", My.Resources.problema)
        ElseIf Me.BackgroundWorker3.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "", My.Resources.problema)
        ElseIf Me.BackgroundWorker4.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "", My.Resources.problema)
        ElseIf Me.BackgroundWorker5.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un WhiteLabel, primero debe cancelarlo", "", My.Resources.problema)
        ElseIf Me.BackgroundWorker6.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una carga de Stock, primero debe esperar que termine", "", My.Resources.problema)
        Else
            ' Posicion is reset before the dialog opens, so it is zeroed even if the user
            ' declines.
            Posicion = 0

            Dim Confirm As New Mensaje_Confirmacion
            Confirm.Titulo = "Pregunta"
            Confirm.Mensaje = "¿Esta seguro de enviar todos estos código con Stock a VTEX?"
            Confirm.ShowDialog()
            ' Respuesta is read only when the dialog set Tag to "1"; any other Tag starts nothing.
            If Confirm.Tag = "1" Then
                If Confirm.Respuesta Then
                    ' The buttons are disabled before the worker starts; this handler never
                    ' re-enables them.
                    btnActualizar.Enabled = False
                    btnBuscar.Enabled = False
                    btnSalir.Enabled = False
                    beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Me.BackgroundWorker6.RunWorkerAsync()
                End If
            End If
            ' The dialog is disposed whatever the answer was.
            Confirm.Dispose()
        End If
    End Sub
#End Region

End Class
