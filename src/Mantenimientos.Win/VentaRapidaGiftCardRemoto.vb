' A dialog that takes a gift card or corporate card number, checks it against the central site,
' and reports the outcome through the form's Tag, "1" for an accepted card and "0" for a cancel.
' On load it sets captions for the card mode, picks the touch or standard input box from the
' flag_touch_panel app setting, and starts a background worker. Aceptar validates the input and
' queries the card header, then closes only when the card exists and has a positive balance.
' Buscar instead takes a card chosen in a search form, and either path leaves the number in
' GiftCard.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.Configuration

Public Class VentaRapidaGiftCardRemoto
    Dim BE_Sede As New Sede_Central_BE
    Dim BE As New Gift_Card_Sede_Central_BE

    Dim Conexion_SC As Boolean
    ''' <summary>
    ''' Con_SC is written by both Aceptar, as an extra filter clause, and Validar_SedeCentral, as a
    ''' connection string. In gift-card mode Aceptar passes whatever value it already holds.
    ''' </summary>
    Dim Server_SC, DB_SC, Usuario_SC, PWD_SC, Con_SC As String
    Dim _GiftCard As String

    ''' <summary>
    ''' Only the exact value "S" selects corporate mode. Any other value, including Nothing, behaves
    ''' as gift-card mode.
    ''' </summary>
    Public Property flag_corporativo As String
    ''' <summary>
    ''' Read only in corporate mode, where it restricts the lookup to cards belonging to this
    ''' person.
    ''' </summary>
    Public Property idpersona As Int32

#Region "Propiedades"

    ''' <summary>
    ''' Filled by Aceptar or Buscar before the form closes with Tag "1".
    ''' </summary>
    Public Property GiftCard As String
        Get
            Return Me._GiftCard
        End Get
        Set(value As String)
            Me._GiftCard = value
        End Set
    End Property

#End Region

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

    Private Sub Tran_VentaRapida_NC_D1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        CargarDatos_Fin()
    End Sub

#Region "Funciones y Subs"

    Sub CargarDatos()
        If flag_corporativo = "S" Then
            btnBuscar.Enabled = False
            lbReferencia.Caption = "Tarjeta Corporativa"
            lbGeneral.Text = "T. Corp."
            lbReferencia.Glyph = Nothing
        Else
            btnBuscar.Enabled = True
            lbReferencia.Caption = "Gift Card"
            lbGeneral.Text = "Gift Card"
        End If

        If CBool(System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            txtGiftCard.Visible = False
            txtGiftCard_TouchPanel.Visible = True
        Else
            txtGiftCard.Visible = True
            txtGiftCard_TouchPanel.Visible = False
        End If

        ' DoWork and RunWorkerCompleted call CargarDatos_Inicio and CargarDatos_Fin, so the
        ' worker's effect depends entirely on those two subs.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Returns early with an alert whenever the input is missing, the lookup throws, the card is
    ''' not found or its balance is not positive. In all of these cases the dialog stays open.
    ''' </summary>
    Sub Aceptar()

        If CBool(System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            If txtGiftCard_TouchPanel.EditValue = Nothing Then
                If flag_corporativo = "S" Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Tarjeta Corporativa", "error", My.Resources.problema)
                Else
                    AlertControl1.Show(Me, "Error", "Ingrese el Gift Card", "error", My.Resources.problema)
                End If

                txtGiftCard_TouchPanel.Focus()
                Exit Sub
            End If
        Else
            If txtGiftCard.EditValue = Nothing Then
                If flag_corporativo = "S" Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Tarjeta Corporativa", "error", My.Resources.problema)
                Else
                    AlertControl1.Show(Me, "Error", "Ingrese el Gift Card", "error", My.Resources.problema)
                End If
                txtGiftCard.Focus()
                Exit Sub
            End If
        End If

        If CBool(System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            _GiftCard = txtGiftCard_TouchPanel.EditValue
        Else
            _GiftCard = txtGiftCard.EditValue
        End If

        Try
            If flag_corporativo = "S" Then
                ' For example, idpersona 42 yields " AND FLAG_CORPORATIVO = 'S' and IDPERSONA = 42
                ' ", so a card owned by another person is reported as not found.
                Con_SC = " AND FLAG_CORPORATIVO = 'S' and IDPERSONA = " & idpersona & " "
            End If
            BE = Gift_Card_Sede_Central_BL.Obtener_Cabecera(_GiftCard, Con_SC)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central, vuelva a intentarlo", "error", My.Resources.problema)
            Exit Sub
        End Try

        ' An empty Gift_Card on the returned entity is how a missing card is detected.
        If BE.Gift_Card = "" Then
            If flag_corporativo = "S" Then
                AlertControl1.Show(Me, "Error", "No existe el número de T. Corporativa o el DNI asociado no es el correcto", "error", My.Resources.problema)
            Else
                AlertControl1.Show(Me, "Error", "No existe el Nro. Gift Card", "error", My.Resources.problema)
            End If
        Else
            ' Balance is Ingresos minus Egresos. With 100 and 100 the result is 0 and the card is
            ' rejected; with 100 and 60 the balance is 40 and the card is accepted.
            If (BE.Ingresos - BE.Egresos) <= 0 Then
                If flag_corporativo = "S" Then
                    AlertControl1.Show(Me, "Error", "La tarjeta corporativa no tiene saldo por cobrar", "error", My.Resources.problema)
                Else
                    AlertControl1.Show(Me, "Error", "El Nro. Gift Card no tiene saldo por cobrar", "error", My.Resources.problema)
                End If

            Else
                Me.Tag = "1"
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the central site record and decodes each field through ClaveMostrar. It then assembles
    ''' a SQL Server style connection string into Con_SC.
    ''' </summary>
    Public Sub Validar_SedeCentral()
        Server_SC = ""
        DB_SC = ""
        Usuario_SC = ""
        PWD_SC = ""

        BE_Sede = Sede_Central_BL.Obtener()

        Server_SC = Definiciones.ClaveMostrar(BE_Sede.Server)
        DB_SC = Definiciones.ClaveMostrar(BE_Sede.DB)
        Usuario_SC = Definiciones.ClaveMostrar(BE_Sede.Usuario)
        PWD_SC = Definiciones.ClaveMostrar(BE_Sede.PWD)

        Con_SC = "Data Source=" & Server_SC & ";Initial Catalog=" & DB_SC & ";User Id=" & Usuario_SC & ";Password=" & PWD_SC & ";"

    End Sub

    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' The search form gets the corporate flag only when it is "S". A selection from it closes this
    ''' dialog as accepted without the balance check done in Aceptar.
    ''' </summary>
    Sub Buscar()
        Dim frm As New VentaRapidaGiftCardRemotoEdit
        If flag_corporativo = "S" Then
            frm.flag_corporativo = flag_corporativo
        End If

        frm.ShowDialog()

        If frm.Tag = "1" Then
            _GiftCard = frm.Gift_Card
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub

#Region "Carga de forms en background worker"

    ''' <summary>
    ''' Runs on the worker thread. With an empty body, the worker completes immediately.
    ''' </summary>
    Sub CargarDatos_Inicio()

    End Sub

    Sub CargarDatos_Fin()

    End Sub

#End Region

#End Region

End Class
