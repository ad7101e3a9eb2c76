' A form that lets the user pick which sales document to issue and then closes, reporting the
' choice through Codigo_Documento and Tag. Every choice path (button clicks, letter keys, function
' keys) ends in Aceptar or Salir. Aceptar stores the code, sets Tag to "1" and closes; Salir sets
' Tag to "0" without changing the code. The caller should read Tag after the form closes to tell a
' selection from a cancel before using Codigo_Documento.
Imports System.Drawing.Design
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports System.Configuration

''' <summary>
''' Formulario que muestra botones para seleccionar el tipo de documento
''' a emitir: ticket boleta, ticket factura, boleta, factura o documento manual. Cada vez que se presiona un boton,
''' el formulario se cierra, pues ya se ha elegido el tipo de documento.
''' </summary>
Public Class FacturaBoletaDocManual

    Public Property flag_soloDocManuales As String
    Public Property TBTarjeta As DataTable
    Private _Codigo_Documento As String
    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

#Region "Eventos"

    Private Sub btnDocManual_Click(sender As System.Object, e As System.EventArgs) Handles btnDocManual.Click
        Aceptar("000")
    End Sub

    Private Sub btnFactura_Click(sender As System.Object, e As System.EventArgs) Handles btnFactura.Click
        Aceptar("001")
    End Sub

    Private Sub btnBoleta_Click(sender As System.Object, e As System.EventArgs) Handles btnBoleta.Click
        Aceptar("002")
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub Tran_VentaRapida_Documento_A_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyData includes modifier keys, so only a bare F, B, M or N matches; Shift+F, for
        ' example, does nothing here.
        If e.KeyData = Keys.F Then
            Aceptar("001")
        ElseIf e.KeyData = Keys.B Then
            Aceptar("002")
        ElseIf e.KeyData = Keys.M Then
            Aceptar("000")
        ElseIf e.KeyData = Keys.N Then
            ' N reads the "codigo_notaventa" setting, unlike btnNotaVenta_Click, which reads
            ' "doc_notaventa".
            Aceptar(ConfigurationManager.AppSettings("codigo_notaventa"))
        End If

    End Sub

#End Region

#Region "Metodos"

    Public Sub Aceptar(ByVal Doc As String)
        ' Writes the backing field directly; any code is accepted, including Nothing when a
        ' configuration key is missing.
        _Codigo_Documento = Doc
        Me.Tag = "1"
        Me.Close()
    End Sub

    Public Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

#End Region

    Private Sub btnNotaVenta_Click(sender As System.Object, e As System.EventArgs)
        Aceptar(ConfigurationManager.AppSettings("doc_notaventa"))
    End Sub

    Private Sub btnTicketBoleta_Click(sender As System.Object, e As System.EventArgs) Handles btnTicketBoleta.Click
        ' CDbl needs a numeric setting: "1" or "1.0" selects the fixed code 068, while any other
        ' number falls back to the configured ticket code. A non-numeric value throws.
        If CDbl(ConfigurationManager.AppSettings("IsFacElectronica")) = 1 Then
            Aceptar("068")
        Else
            Aceptar(ConfigurationManager.AppSettings("doc_ticket_boleta"))
        End If
    End Sub

    Private Sub btnTicketFactura_Click(sender As System.Object, e As System.EventArgs) Handles btnTicketFactura.Click
        If CDbl(ConfigurationManager.AppSettings("IsFacElectronica")) = 1 Then
            Aceptar("067")
        Else
            Aceptar(ConfigurationManager.AppSettings("doc_ticket_factura"))
        End If
    End Sub

    Private Sub FacturaBoletaDocManual_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' F1 to F4 go through PerformClick, so they reach the same handlers as the buttons,
        ' including the IsFacElectronica branch.
        If (e.KeyCode = Keys.F1) Then
            btnTicketBoleta.PerformClick()
        End If
        If (e.KeyCode = Keys.F2) Then
            btnTicketFactura.PerformClick()
        End If
        If (e.KeyCode = Keys.F3) Then
            btnBoleta.PerformClick()
        End If
        If (e.KeyCode = Keys.F4) Then
            btnFactura.PerformClick()
        End If
    End Sub

    Private Sub FacturaBoletaDocManual_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim credencial As String
        ' A missing key yields Nothing, and VB treats Nothing as equal to "". So each button is
        ' enabled only when its setting exists and is non-empty.
        If ConfigurationManager.AppSettings("doc_ticket_factura") <> "" Then
            btnTicketFactura.Enabled = True
        Else
            btnTicketFactura.Enabled = False
        End If
        If ConfigurationManager.AppSettings("doc_ticket_boleta") <> "" Then
            btnTicketBoleta.Enabled = True
        Else
            btnTicketBoleta.Enabled = False
        End If
        If ConfigurationManager.AppSettings("doc_factura_manual") <> "" Then
            btnFactura.Enabled = True
        Else
            btnFactura.Enabled = False
        End If
        If ConfigurationManager.AppSettings("doc_boleta_manual") <> "" Then
            btnBoleta.Enabled = True
        Else
            btnBoleta.Enabled = False
        End If

        credencial = TelviZo.BusinessEntities.General.CredencialSistema.ToString
        ' InStr returns the 1-based position, or 0 when the text is absent, and Or combines these
        ' integers. For example, "xTest" gives 0 Or 2 = 2, which is nonzero and so true. The match
        ' is case-sensitive under the default Option Compare Binary. The check runs after the
        ' configuration checks, so it overrides them.
        If InStr(credencial, "NorriTia") Or InStr(credencial, "Test") Then
            btnBoleta.Enabled = False
            btnFactura.Enabled = False
        End If

    End Sub
End Class
