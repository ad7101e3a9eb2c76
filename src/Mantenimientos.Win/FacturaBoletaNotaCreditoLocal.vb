' A Windows form that lets the user choose a document series and type a document number, then
' looks up that sales document's header and returns it to the caller. The caller sets
' Codigo_Documento, and optionally FlagDocManual, before the form loads. Load runs CargarDatos,
' which sets the caption and builds the series list for cbSerie. Aceptar validates the input,
' fetches the header and stores Idtransaccion, tipo_doc_ref, Documento and the resolved code
' before closing with Tag "1". Salir closes with Tag "0", and the two search dialogs can also
' accept with Tag "1", so callers should read the properties only when Tag is "1".
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class FacturaBoletaNotaCreditoLocal

    ''' <summary>
    ''' Holds the header fetched most recently by Aceptar; its Idtransaccion and tipo_doc are copied
    ''' out just before the form closes.
    ''' </summary>
    Dim BE As New DocumentoVenta_BE
    ''' <summary>
    ''' Data source for cbSerie, with columns numero_serie, serie and codigo_documento; Aceptar
    ''' reads codigo_documento from the selected row.
    ''' </summary>
    Dim TBSeries As New DataTable
    Dim TBx As New DataTable

    ''' <summary>
    ''' Serves as both input and output: the caller's value picks the caption and series list, and
    ''' Aceptar replaces it with the code of the document it found. It may hold quoted lists such as
    ''' '003','xxx' rather than a single code.
    ''' </summary>
    Private _Codigo_Documento As String
    ''' <summary>
    ''' Nothing or "N" maps codes to the 024/025/026 families in Aceptar; any other value maps them
    ''' to 001/002/003.
    ''' </summary>
    Private _FlagDocManual As String

    Private _Documento As String
    Private _idtransaccion As Integer

    ''' <summary>
    ''' Set only on the non-touch path of Aceptar and by Buscar_FT_BV.
    ''' </summary>
    Public Property serie_documento As Integer

    Public Property tipo_doc_ref As String

#Region "Properties"

    Public Property Idtransaccion() As Integer
        Get
            Return _idtransaccion
        End Get
        Set(ByVal value As Integer)
            _idtransaccion = value
        End Set
    End Property

    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

    Public Property FlagDocManual() As String
        Get
            Return _FlagDocManual
        End Get
        Set(ByVal value As String)
            _FlagDocManual = value
        End Set
    End Property

    Public Property Documento() As String
        Get
            Return _Documento
        End Get
        Set(ByVal value As String)
            _Documento = value
        End Set
    End Property

#End Region

#Region "Evenets de los Controles del Formulario"

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

#End Region

#Region "Load del Formulario"

    Private Sub Tran_VentaRapida_NC_D1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        CargarDatos()
    End Sub

#End Region

#Region "Shown del Formulario"

    Private Sub Tran_VentaRapida_NotaCredito_B_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Runs after Load has bound the data source, so the first series is preselected.
        cbSerie.ItemIndex = 0
    End Sub

#End Region

#Region "Métodos del Formulario"

    Public Sub CargarDatos()
        Try

            ' Codes arrive in the same quoted format the data layer receives, so the match
            ' includes the single quotes.
            If _Codigo_Documento = "'003'" Then
                lbReferencia.Caption = "Nota de Credito - Local"
                Me.Text = "Nota de Credito - Local"
            ElseIf _Codigo_Documento = "'003','" + ConfigurationManager.AppSettings("doc_ticket_notacredito") + "'" Then
                lbReferencia.Caption = "Nota de Credito - Local"
                Me.Text = "Nota de Credito - Local"
            ElseIf _Codigo_Documento = "001" Then
                lbReferencia.Caption = "Factura - Local"
                Me.Text = "Factura - Local"
            ElseIf _Codigo_Documento = "002" Then
                lbReferencia.Caption = "Boleta de Venta - Local"
                Me.Text = "Boleta de Venta - Local"
            ElseIf _Codigo_Documento = "067" Then
                lbReferencia.Caption = "Comprobante Factura - Local"
                Me.Text = "Comprobante Factura - Local"
            ElseIf _Codigo_Documento = "068" Then
                lbReferencia.Caption = "Comprobante Boleta - Local"
                Me.Text = "Comprobante Boleta - Local"
            ElseIf _Codigo_Documento = "069" Then
                lbReferencia.Caption = "Comprobante Nota de Crédito - Local"
                Me.Text = "Comrpobante Nota de Crédito - Local"
            ElseIf _Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                lbReferencia.Caption = "Ticket Factura - Local"
                Me.Text = "Ticket Factura - Local"
            ElseIf _Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                lbReferencia.Caption = "Ticket Boleta - Local"
                Me.Text = "Ticket Boleta - Local"
            End If

            ' When the flag is "S", the bank account record supplies the series first, followed by
            ' the branch's own series.
            If ConfigurationManager.AppSettings("flag_numerador_caja") = "S" Then
                Dim objetoCB As New Cuenta_Banco_BE

                objetoCB = Cuenta_Banco_BL.Obtener(ConfigurationManager.AppSettings("codigo_banco"), ConfigurationManager.AppSettings("cuenta_banco"))

                TBSeries.Columns.Add("numero_serie", GetType(Integer))
                TBSeries.Columns.Add("serie", GetType(String))
                TBSeries.Columns.Add("codigo_documento", GetType(String))

                Dim row As DataRow

                row = TBSeries.NewRow

                row("numero_serie") = objetoCB.Numero_serie
                ' Pads to three digits for display, e.g. series 5 becomes "005".
                row("serie") = objetoCB.Numero_serie.ToString("000")
                row("codigo_documento") = _Codigo_Documento

                TBSeries.Rows.Add(row)
                TBSeries.AcceptChanges()

                ' A zero electronic series means the account has none, so no second row is added.
                If objetoCB.Serie_documento_electronico <> 0 Then

                    row = TBSeries.NewRow

                    row("numero_serie") = objetoCB.Serie_documento_electronico
                    row("serie") = objetoCB.Serie_documento_electronico.ToString("000")
                    row("codigo_documento") = _Codigo_Documento

                    TBSeries.Rows.Add(row)
                    TBSeries.AcceptChanges()
                End If

                Dim TBSeries2 As New DataTable

                ' Returns the same column names as TBSeries, so Merge fills the existing columns
                ' rather than adding new ones.
                TBSeries2 = Documento_Serie_BL.Lista_CB(Codigo_Documento, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)

                ' The table has no primary key, so Merge appends rows. Branch rows whose series is
                ' already listed are removed first.
                For Each row In TBSeries.Rows
                    For Each fila As DataRow In TBSeries2.Select("numero_serie = " & row("numero_serie").ToString())
                        TBSeries2.Rows.Remove(fila)
                    Next
                Next
                TBSeries.Merge(TBSeries2)
            Else
                TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            End If

            ' Any rows present in TBx are appended to the series list.
            If Not IsNothing(TBx) Then
                If TBx.Rows.Count > 0 Then
                    TBSeries.Merge(TBx)
                End If
            End If

            cbSerie.Properties.DataSource = TBSeries

            ' Shows and focuses only one number editor. The touch editor starts at 0 because
            ' Aceptar treats 0 as "no number entered".
            If ConfigurationManager.AppSettings("flag_touch_panel") Then
                txtNumero_TouchPanel.Visible = True
                txtNumero.Visible = False
                txtNumero_TouchPanel.EditValue = 0
                txtNumero_TouchPanel.Focus()
            Else
                txtNumero.Visible = True
                txtNumero_TouchPanel.Visible = False
                txtNumero.EditValue = 0
                txtNumero.Focus()
            End If
            txtNumero.EditValue = ""
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Aceptar()

        If ConfigurationManager.AppSettings("flag_touch_panel") Then
            ' Builds series and number as text, e.g. series 1 and number 123 give "1-0000123".
            Documento = CStr(cbSerie.EditValue & "-" & txtNumero_TouchPanel.EditValue.ToString("0000000"))
        Else
            Documento = txtNumero.Text
            serie_documento = cbSerie.EditValue
        End If

        If ConfigurationManager.AppSettings("flag_touch_panel") Then
            If cbSerie.EditValue = Nothing Or txtNumero_TouchPanel.EditValue = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese el Nº de Documento", "error", My.Resources.problema)
                cbSerie.Focus()
                Exit Sub
            End If

            ' State '05' is excluded from the lookup. An empty Documento on the result is treated
            ' as "not found".
            BE = DocumentoVenta_BL.ObtenerCabecera_Documento(_Codigo_Documento, CInt(txtNumero_TouchPanel.EditValue), CInt(cbSerie.EditValue), "CODIGO_ESTADO<>'05'")

            If BE.Documento = "" Then
                AlertControl1.Show(Me, "Error", "El Nº de Documento no existe", "error", My.Resources.problema)
                txtNumero_TouchPanel.Focus()
                Exit Sub
            End If

            If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Then

                ' The balance may be stored negative, so it is made absolute before the check.
                BE.Saldo = Math.Abs(BE.Saldo)
                If BE.Saldo <= 0 Then
                    AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                    txtNumero_TouchPanel.Focus()
                    Exit Sub
                End If
            End If
        Else
            If cbSerie.EditValue = Nothing Or txtNumero.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "Ingrese el Nº de Documento", "error", My.Resources.problema)
                cbSerie.Focus()
                Exit Sub
            End If

            ' Reads the code of the selected series row and strips its quotes so it can be
            ' compared with plain codes.
            _Codigo_Documento = cbSerie.GetColumnValue("codigo_documento")
            _Codigo_Documento = _Codigo_Documento.Replace("'", "")

            ' Widens the single code into a pair joined by ',' so that, once wrapped in quotes, it
            ' covers both related document codes. For example, "068" with no manual flag becomes
            ' "025','068".
            If IsNothing(FlagDocManual) Or FlagDocManual = "N" Then
                If _Codigo_Documento = "026" Or Codigo_Documento = "069" Then
                    _Codigo_Documento = "026', '069"
                ElseIf _Codigo_Documento = "025" Or _Codigo_Documento = "068" Then
                    _Codigo_Documento = "025','068"
                Else
                    _Codigo_Documento = "024','067"
                End If
            Else
                If _Codigo_Documento = "003" Or Codigo_Documento = "069" Then
                    _Codigo_Documento = "003', '069"
                ElseIf _Codigo_Documento = "002" Or _Codigo_Documento = "068" Then
                    _Codigo_Documento = "002','068"
                Else
                    _Codigo_Documento = "001','067"
                End If
            End If

            ' Only the credit-note pairs get the extra TIPO_NOTACREDITO = 1 condition, so other
            ' credit notes are reported as missing.
            If Codigo_Documento = "003', '069" Or Codigo_Documento = "026', '069" Then
                BE = DocumentoVenta_BL.ObtenerCabecera_Documento(_Codigo_Documento, txtNumero.EditValue, cbSerie.EditValue, "CODIGO_ESTADO<>'05' AND TIPO_NOTACREDITO = 1 ")
            Else
                BE = DocumentoVenta_BL.ObtenerCabecera_Documento(_Codigo_Documento, txtNumero.EditValue, cbSerie.EditValue, "CODIGO_ESTADO<>'05' ")
            End If

            ' Replaces the code pair with the single code of the found document, which the balance
            ' check below and the caller then use.
            _Codigo_Documento = BE.Codigo_Documento

            ' Idtransaccion 0 is how this path detects that no matching header was returned.
            If BE.Idtransaccion = 0 Then
                AlertControl1.Show(Me, "Error", "El Nº de Documento no existe o no es por Cambio de Prenda", "error", My.Resources.problema)
                txtNumero.Focus()
                Exit Sub
            End If

            ' Only credit-note codes, including the configured ticket credit-note code, must have
            ' a non-zero balance; other document types pass straight through.
            If _Codigo_Documento = "003" Or Codigo_Documento = "069" Or _Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                BE.Saldo = Math.Abs(BE.Saldo)
                If BE.Saldo <= 0 Then
                    AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                    txtNumero.Focus()
                    Exit Sub
                End If

            End If

        End If

        ' The result properties are filled before Close so the caller can read them after the
        ' dialog returns.
        Me.Tag = "1"
        Idtransaccion = BE.Idtransaccion
        tipo_doc_ref = BE.tipo_doc

        Me.Close()
    End Sub

    Public Sub Salir()
        ' Tag "0" tells the caller the dialog was cancelled.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Public Sub Buscar_NC()

        ' Opens the credit-note search modally. On acceptance it copies that dialog's code,
        ' document and flag, then closes this form as accepted without running Aceptar.
        Dim myFrm As New NotaCreditoLocal

        myFrm.ShowDialog()

        If myFrm.Tag = "1" Then
            _Codigo_Documento = myFrm.Codigo_Documento
            _Documento = myFrm.Documento
            _FlagDocManual = myFrm.FlagDocManual
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        ' Only the exact unquoted "003" goes to the credit-note search; every other value,
        ' including quoted lists, opens the invoice/receipt search.
        If _Codigo_Documento = "003" Then
            Buscar_NC()
        Else
            Buscar_FT_BV()
        End If
    End Sub

    Public Sub Buscar_FT_BV()

        ' Passes the current code so the search starts with the same document type. On acceptance
        ' it copies the series and transaction as well, then closes with Tag "1".
        Dim myFrm As New FacturaBoletaLocal

        myFrm.Codigo_Documento = _Codigo_Documento

        myFrm.ShowDialog()

        If myFrm.Tag = "1" Then
            _Codigo_Documento = myFrm.Codigo_Documento
            _Documento = myFrm.Documento
            serie_documento = myFrm.numero_serie
            _FlagDocManual = myFrm.FlagDocManual
            Idtransaccion = myFrm.idtransaccion
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub

#End Region

End Class
