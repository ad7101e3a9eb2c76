' Shows a day-and-month string as "day de month-name", and closes the form on its button click or
' timer tick.
Imports TelviZo.BusinessEntities.Definiciones

Public Class Onomastico

    Private _Cumpleanio As String
    Property Cumpleanio() As String
        Get
            Return _Cumpleanio
        End Get
        Set(ByVal value As String)
            _Cumpleanio = value
            ' The value needs at least four characters: two for the day, then the month number as
            ' an eMeses value. For example, "0503" shows "05 de " followed by the name for 3.
            lbCumpleanio.Text = value.Substring(0, 2) + " de " + CType(value.Substring(2, 2), eMeses).ToString
        End Set
    End Property

    Private Sub btnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMin.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the form without user action when the timer ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub

End Class
