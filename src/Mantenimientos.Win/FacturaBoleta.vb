''' <summary>
''' Lets the user pick a document code, records that choice, and closes. Each button or key path
''' passes a code to Aceptar, which stores it in Codigo_Documento, sets Tag to "1" and closes the
''' form. Salir sets Tag to "0" instead, so callers should check Tag before reading
''' Codigo_Documento. The load handler decides which ticket buttons are enabled, so
''' flag_soloDocManuales must be assigned before the form loads.
''' </summary>
Public Class FacturaBoleta
    Public Property flag_soloDocManuales As String
    ''' <summary>
    ''' Set to "S" only by the factura and boleta paths, whether from the buttons or the F and B
    ''' keys. The ticket paths leave it unchanged.
    ''' </summary>
    Public Property flag_docManual As String
    Public Property Codigo_Documento As String
#Region "EVENTOS"

    Private Sub btnFactura_Click(sender As Object, e As EventArgs) Handles btnFactura.Click
        flag_docManual = "S"
        Aceptar("001")
    End Sub

    Private Sub btnBoleta_Click(sender As Object, e As EventArgs) Handles btnBoleta.Click
        flag_docManual = "S"
        Aceptar("002")
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub Tran_VentaRapida_Documento_B_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' KeyData includes modifier keys, so only a bare F or B matches. Shift+F or Ctrl+B selects
        ' nothing.
        If e.KeyData = Keys.F Then
            flag_docManual = "S"
            Aceptar("001")
        ElseIf e.KeyData = Keys.B Then
            flag_docManual = "S"
            Aceptar("002")
        End If
    End Sub

#End Region

#Region "METODOS"

    Public Sub Aceptar(ByVal valor As String)
        ' Writes the auto-property's backing field directly, which has the same effect as
        ' assigning Codigo_Documento.
        _Codigo_Documento = valor
        Me.Tag = "1"
        Me.Close()
    End Sub

    Public Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

#End Region


    Private Sub btnTIcketBoleta_Click(sender As Object, e As EventArgs) Handles btnTIcketBoleta.Click

        ' When IsFacElectronica is "1", a fixed code is used instead of the doc_ticket_boleta
        ' setting.
        If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
            Aceptar("068")
            Exit Sub
        End If
        Aceptar(System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta"))
    End Sub

    Private Sub btnTicketFactura_Click(sender As Object, e As EventArgs) Handles btnTicketFactura.Click
        If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
            Aceptar("067")
            Exit Sub
        End If
        Aceptar(System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura"))
    End Sub

    Private Sub FacturaBoleta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '08/10/2018 Validar si es factura o boleta electronica para ocultar los botones d etickett factura y ticket boletas

        If System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") <> "" Then
            btnTicketFactura.Enabled = True
        Else
            btnTicketFactura.Enabled = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") <> "" Then
            btnTIcketBoleta.Enabled = True
        Else
            btnTIcketBoleta.Enabled = False
        End If

        '18/12/2017 Si en el formulario de tickets de ventas, en la configuracion de filtro se tiene que se muestran solo documentos manuales
        'no mostrar doc electronicos, versi√≥n para version 13.2.0
        If flag_soloDocManuales = "S" Then
            ' This runs after the config checks, so it disables both ticket buttons even when
            ' their settings are filled.
            btnTIcketBoleta.Enabled = False
            btnTicketFactura.Enabled = False
        End If
    End Sub
End Class
