' Lets a salesperson get authorization for a manual discount. On load, the descriptions of each
' manual promotion of type "Descuento Manual" fill the reason lookup. Typing a numeric key and
' pressing Enter asks Venta_BL.AnalizadorHD for matching authorizer rows, and Accept appears only
' when rows come back. Accept stamps the chosen reason onto those rows, shows a responsibility
' warning and closes. TBAnalizadoHD stays filled after closing only when Accept completed, and
' every other exit empties it.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Win.Gauges.Digital
Public Class AutorizaDescuento
    Public IdVendedor As Integer
    Public NombreVendedor As String
    ''' <summary>
    ''' Replaced by the key lookup result, whose rows then carry the authorizer, the requesting
    ''' seller and the chosen reason.
    ''' </summary>
    Public TBAnalizadoHD As New DataTable
    Public TB As New DataTable
    ''' <summary>
    ''' Must be set before the form loads, since Load walks it with For Each.
    ''' </summary>
    Public PromocionesManualesActivas As List(Of MotorPromociones_BE)
    ''' <summary>
    ''' Set only by Accept, so FormClosing keeps the authorization rows.
    ''' </summary>
    Private Aceptado As Boolean


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        TBAnalizadoHD.Clear()
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Private Sub AutorizaDescuento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Any close without Accept, including the title-bar close, empties the authorization rows.
        If Not Aceptado Then TBAnalizadoHD.Clear()
    End Sub

    Private Sub AutorizaDescuento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TB.Columns.Add("IDMOTOR")
        TB.Columns.Add("DESCRIPCION")
        ' Only promotions typed "Descuento Manual" contribute, and each of their MANUALES entries
        ' becomes one reason row.
        For Each objProm As MotorPromociones_BE In PromocionesManualesActivas
            If objProm.TIPO_PROMOCION = "Descuento Manual" Then
                For Each obj As MotorPromocionesManuales_BE In objProm.MANUALES
                    Dim DR = TB.NewRow
                    DR("IDMOTOR") = obj.IDMOTOR
                    DR("DESCRIPCION") = obj.DESCRIPCION
                    TB.Rows.Add(DR)
                Next
            End If
        Next

        txtSolicitante.Text = NombreVendedor
        ' Hidden until a key matches.
        btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        cbMotivos.Properties.DataSource = TB
    End Sub


    Private Sub txtClaveAutorizador_KeyUp(sender As Object, e As KeyEventArgs) Handles txtClaveAutorizador.KeyUp
        If e.KeyCode = Keys.Enter Then

            ' Validando que se haya escrito como en numero
            Dim Clave As Integer
            ' For example, "12a" or a blank box fails TryParse and goes to the warning branch
            ' without calling the lookup.
            If Integer.TryParse(txtClaveAutorizador.Text, Clave) Then
                ' The designer caps the key at 9 characters; only whole numbers that fit an
                ' Integer are taken as a key.
                TBAnalizadoHD = Venta_BL.AnalizadorHD(Clave)

                ' Every returned row is stamped with this form's IdVendedor, and with several rows
                ' the last one's NOMBRES is shown.
                For Each item As DataRow In TBAnalizadoHD.Rows

                    txtAutorizador.Text = CStr(item("NOMBRES"))
                    item("IDVENDEDOR") = IdVendedor
                    txtClaveAutorizador.Text = ""
                    btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    txtComentario.Focus()

                Next

                ' An unmatched key hides Accept again even if an earlier key had matched, because
                ' TBAnalizadoHD was just replaced.
                If TBAnalizadoHD.Rows.Count = 0 Then
                    btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    txtClaveAutorizador.Text = ""
                    txtClaveAutorizador.Focus()
                    AlertControl1.Show(Me, "Clave Incorrecta", "Ingresar Correctamente su Clave de Autorizacion",
                                       "", My.Resources.warning)
                End If

            Else
                txtClaveAutorizador.Text = ""
                txtClaveAutorizador.Focus()
                AlertControl1.Show(Me, "Clave Incorrecta", "Ingresar Correctamente su Clave de Autorizacion",
                                   "", My.Resources.warning)
            End If
        End If

    End Sub

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' A reason must be picked, and no row is changed until then.
        If IsNothing(cbMotivos.EditValue) Then
            AlertControl1.Show(Me, "SELECCIONAR MOTIVO", "Debe seleccionar al menos un motivo",
                               "", My.Resources.warning)

        Else
            For Each item As DataRow In TBAnalizadoHD.Rows

                ' The same reason id and its display text go on every authorizer row.
                item("IDMOTOR") = cbMotivos.EditValue
                item("DESCRIPCION") = cbMotivos.Properties.GetDisplayText(cbMotivos.EditValue)

            Next

            Dim Msg As New MensajeSimple

            'Cargamos el mensaje
            Dim Mensaje As String = ""
            Dim DT_lst As New DataTable

            Msg.Titulo = "ADVERTENCIA"
            Mensaje = NombreVendedor & ", TODO DESCUENTO MANUAL QUE REALICE SERA BAJO SU RESPONSABILIDAD, SERA MONITOREADO Y AUDITADO." & vbNewLine & vbNewLine &
                    "REVISAR QUE LOS DESCUENTOS ASIGNADOS ESTEN CORRECTOS PARA NO INCURRIR EN ERRORES."
            Msg.Mensaje = Mensaje

            Msg.ShowDialog()
            Msg.Dispose()

            ' Set before Salir so that FormClosing does not clear the rows.
            Aceptado = True
            Salir()

        End If

    End Sub
End Class
