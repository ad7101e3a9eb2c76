' Shows a balance given through the saldo property next to its value in points, and closes with
' Tag set to "1" on accept or "0" on exit, so the caller reads Tag once the form has closed. Load
' fills both labels, and the toolbar and button handlers only route to Aceptar or Salir.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class VentaRapidaPuntosFP
    Dim BE_Sede As New Sede_Central_BE
    Dim BE As New Gift_Card_Sede_Central_BE
    Dim Conexion_SC As Boolean
    Dim Server_SC As String
    Dim DB_SC As String
    Dim Usuario_SC As String
    Dim PWD_SC As String
    Dim Con_SC As String

    Dim _GiftCard As String

    Public Property GiftCard() As String
        Set(ByVal value As String)
            _GiftCard = value
        End Set
        Get
            Return _GiftCard
        End Get
    End Property

    Public Property flag_corporativo As String
    Public Property idpersona As Integer
    Public Property saldo As Decimal


    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub
  
    Private Sub Tran_VentaRapida_NC_D1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    ''' <summary>
    ''' Runs only from Load, so saldo must be set before the form is shown.
    ''' </summary>
    Sub CargarDatos()

        lbl_saldo.Text = saldo
        ' Points are saldo divided by 0.03, rounded to a whole number; for example, a saldo of
        ' 1.50 gives 50 points.
        lbl_puntos.Text = Math.Round(saldo / 0.03, 0)


    End Sub

    Sub Aceptar()
        ' The caller tells acceptance from exit by this "1" against the "0" set in Salir.
        Me.Tag = "1"
        Me.Close()
    End Sub

    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
