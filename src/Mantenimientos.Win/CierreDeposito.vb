' Windows form that records the bank deposit of a day's cash sales in soles and dollars for a cash
' closing. It prints a deposit ticket and, in the commercial module, reopens or re-dates a deposit
' group. The caller must set the public properties (closing date, company, branch, bank, sales
' totals, module) before the form loads, because Load runs CargarDatos, which reads them to look
' up an existing deposit and fill the account combos. When a deposit already exists its rows are
' shown read-only; otherwise Grabar copies the properties and the entered accounts, amounts and
' operation numbers into BECierre and sends it to CierreCaja_BL.Nuevo. Imprimir builds its ticket
' from the current control values, so it reflects either a loaded deposit or a newly entered one.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports System.Windows.Forms
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports DevExpress.XtraBars
Public Class CierreDeposito
    ''' <summary>
    ''' Estado rows limited to codes '09' and '15' and bound to the state combo, whose first row is
    ''' selected and locked on load.
    ''' </summary>
    Private EstadosEfectivo As DataTable
    Private CuentaBancosSoles As DataTable
    Private CuentaBancosDolares As DataTable
    ''' <summary>
    ''' Rows returned by CierreCaja_BL.Existe for the current closing date, company, branch, bank
    ''' and account; any row locks the form and disables saving.
    ''' </summary>
    Private TRCierreDeposito As DataTable
    Public Property Tabla() As System.Data.DataTable
    Public Property IDCIERRE As Integer
    Public Property CODIGO_BANCO() As String
    Public Property CUENTA_BANCO() As String
    Public Property FECHA_CIERRE() As Date
    Public Property FECHA_DEPOSITO() As Date
    Public Property VENTA_EFECTIVO_SOLES() As Decimal
    Public Property VENTA_EFECTIVO_DOLARES() As Decimal
    Public Property VENTA_NOEFECTIVO_TARJETAS() As Decimal
    Public Property VENTA_NOEFECTIVO_OTROS() As Decimal
    Public Property FONDO_CAJA() As Decimal
    Public Property SALDO_CAJA_CHICA() As Decimal
    Public Property CODIGO_ESTADO() As String
    Public Property OBSERVACION() As String
    Public Property TIPO_CAMBIO_COMERCIAL() As Decimal
    Public Property IDEMPRESA() As Integer
    Public Property IDSUCURSAL() As Integer
    Public Property IDSECUENCIA() As Integer
    Public Property CODIGO_FORPAGO() As String
    Public Property IMPORTE_SOLES() As Decimal
    Public Property IMPORTE_DOLARES() As Decimal
    Public Property CODIGO_MONEDA() As String
    Public Property IMPORTE() As Decimal
    Public Property NUMERO_OPERACION() As String
    Public Property NOMBRECAJA() As String
    Public Property IDGRUPODEPOSITO() As String
    ''' <summary>
    ''' Created once with the form and filled by Grabar, so a second Grabar on the same instance
    ''' overwrites the same entity.
    ''' </summary>
    Public Property BECierre() As CierreCaja_BE = New CierreCaja_BE
    ''' <summary>
    ''' Ticket width in characters, used for the dashed separator, the blank trailing lines and
    ''' centring the shop name.
    ''' </summary>
    Dim Ancho As Integer = 40
    ''' <summary>
    ''' Ticket body accumulated by Imprimir and written after the centred header.
    ''' </summary>
    Dim Cadena As String

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub btnImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub
    Private Sub CierreDeposito_Load(sender As Object, e As EventArgs) Handles Me.Load
        CargarDatos()
    End Sub
    ''' <summary>
    ''' Comercial shows release and date change but hides save; POS_Online shows only save; any
    ''' other value keeps the designer visibility. idmodulo must be set before Load, since
    ''' CargarDatos calls this first.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            Select Case idmodulo
                Case General.eModulo.Comercial
                    Me.btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Me.btnLiberar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnCambioFechaDeposito.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Case General.eModulo.POS_Online
                    Me.btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Me.btnLiberar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnCambioFechaDeposito.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Property idmodulo As Integer
    Public Sub CargarDatos()
        ValidaUsuario()
        TRCierreDeposito = CierreCaja_BL.Existe(FECHA_CIERRE, IDEMPRESA, IDSUCURSAL, CODIGO_BANCO, CUENTA_BANCO)
        cboFechaDeposito.EditValue = Now
        EstadosEfectivo = Estado_BL.Listar_Todos(" and CODIGO_ESTADO in ('09','15')")
        cboEstadoEfectivo.Properties.DataSource = EstadosEfectivo

        ' Dollar accounts are filtered on currency code '02' and soles accounts on '01'; the same
        ' codes sit at characters 8-9 of each account's LLAVE, which the loading loop and Grabar
        ' rely on.
        CuentaBancosDolares = Cuenta_Banco_BL.ListarCuentaBancoSucursal(" and IDSUCURSAL ='" & IDSUCURSAL & "'  and CODIGO_MONEDA='02' ")
        CuentaBancosSoles = Cuenta_Banco_BL.ListarCuentaBancoSucursal(" and IDSUCURSAL ='" & IDSUCURSAL & "' and CODIGO_MONEDA='01' ")

        cboTotalVentasUSSCtaDepositar.Properties.DataSource = CuentaBancosDolares
        cboTotalVentasSSCtaDepositar.Properties.DataSource = CuentaBancosSoles

        cboEstadoEfectivo.ItemIndex = 0
        cboEstadoEfectivo.Enabled = False
        ' Sales totals prefill the amounts; a zero total disables that currency's account and
        ' operation number, so Grabar finds no account and writes the zero placeholder for it.
        txtTotalVentasSSEfectivoDepositar.Text = VENTA_EFECTIVO_SOLES
        txtTotalVentasUSSEfectivoDepositar.Text = VENTA_EFECTIVO_DOLARES

        If VENTA_EFECTIVO_DOLARES = 0 Then
            cboTotalVentasUSSCtaDepositar.Enabled = False
            txtTotalVentasUSSNroOperacion.Enabled = False
        Else
            cboTotalVentasUSSCtaDepositar.Enabled = True
            txtTotalVentasUSSNroOperacion.Enabled = True
        End If
        If VENTA_EFECTIVO_SOLES = 0 Then
            cboTotalVentasSSCtaDepositar.Enabled = False
            txtTotalVentasSSNroOperacion.Enabled = False
        Else
            cboTotalVentasSSCtaDepositar.Enabled = True
            txtTotalVentasSSNroOperacion.Enabled = True
        End If
        Dim r As DataRow
        ' An existing deposit makes every input read-only and replaces the prefilled amounts with
        ' the stored values.
        If TRCierreDeposito.Rows.Count > 0 Then
            btnGrabar.Enabled = False


            cboEstadoEfectivo.Enabled = False
            cboTotalVentasSSCtaDepositar.Enabled = False
            cboTotalVentasUSSCtaDepositar.Enabled = False
            txtObservacion.Enabled = False
            txtTotalVentasSSEfectivoDepositar.Enabled = False
            txtTotalVentasSSNroOperacion.Enabled = False
            txtTotalVentasUSSEfectivoDepositar.Enabled = False
            txtTotalVentasUSSNroOperacion.Enabled = False


            For Each r In TRCierreDeposito.Rows
                cboEstadoEfectivo.EditValue = r("CODIGO_ESTADO")
                cboFechaDeposito.EditValue = r("FECHA_DEPOSITO")
                txtObservacion.Text = r("OBSERVACION")
                ' Each stored row is routed by the currency code at LLAVE characters 8-9: '01'
                ' fills the soles fields, '02' the dollar fields. If several rows share a
                ' currency, the last one wins.
                If r("LLAVE").ToString.Substring(8, 2) = "01" Then
                    txtTotalVentasSSEfectivoDepositar.Text = r("IMPORTE")
                    txtTotalVentasSSNroOperacion.Text = r("NUMERO_OPERACION")
                    cboTotalVentasSSCtaDepositar.EditValue = r("LLAVE")
                End If
                If r("LLAVE").ToString.Substring(8, 2) = "02" Then
                    txtTotalVentasUSSEfectivoDepositar.Text = r("IMPORTE")
                    txtTotalVentasUSSNroOperacion.Text = r("NUMERO_OPERACION")
                    cboTotalVentasUSSCtaDepositar.EditValue = r("LLAVE")
                End If
            Next
            AlertControl1.Show(Me, "Cierre Caja", "Cierre con Deposito Realizado", "Ok", My.Resources.ok)
        Else
            btnGrabar.Enabled = True
        End If


        ' Runs after the existing-deposit branch, so a currency with exactly one account always
        ' gets that account selected and locked, replacing any stored LLAVE shown for it.
        If CuentaBancosDolares.Rows.Count = 1 Then
            cboTotalVentasUSSCtaDepositar.EditValue = CuentaBancosDolares.Rows(0)("LLAVE")
            cboTotalVentasUSSCtaDepositar.Enabled = False
        End If
        If CuentaBancosSoles.Rows.Count = 1 Then
            cboTotalVentasSSCtaDepositar.EditValue = CuentaBancosSoles.Rows(0)("LLAVE")
            cboTotalVentasSSCtaDepositar.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Combines form properties with current control values into BECierre and saves it together
    ''' with Tabla. The state is always written as '43' and the exchange rate comes from the
    ''' tipo_cambio_pos setting. On success the form closes; on failure it stays open with an alert.
    ''' </summary>
    Public Sub Grabar()

        BECierre.FECHA_CIERRE = FECHA_CIERRE
        BECierre.FECHA_DEPOSITO = cboFechaDeposito.EditValue
        BECierre.VENTA_EFECTIVO_SOLES = VENTA_EFECTIVO_SOLES
        BECierre.VENTA_EFECTIVO_DOLARES = VENTA_EFECTIVO_DOLARES
        BECierre.VENTA_NOEFECTIVO_TARJETAS = VENTA_NOEFECTIVO_TARJETAS
        BECierre.VENTA_NOEFECTIVO_OTROS = VENTA_NOEFECTIVO_OTROS
        BECierre.FONDO_CAJA = FONDO_CAJA
        BECierre.SALDO_CAJA_CHICA = SALDO_CAJA_CHICA
        BECierre.CODIGO_ESTADO = "43"
        BECierre.OBSERVACION = txtObservacion.Text
        BECierre.TIPO_CAMBIO_COMERCIAL = ConfigurationManager.AppSettings("tipo_cambio_pos")
        BECierre.IDEMPRESA = IDEMPRESA
        BECierre.IDSUCURSAL = IDSUCURSAL
        BECierre.CUENTA_BANCO = CUENTA_BANCO
        BECierre.CODIGO_BANCO = CODIGO_BANCO
        ' The amount texts convert to Decimal implicitly, so a non-numeric amount raises a
        ' conversion error here.
        BECierre.IMPORTE_SOLES = txtTotalVentasSSEfectivoDepositar.Text
        BECierre.IMPORTE_DOLARES = txtTotalVentasUSSEfectivoDepositar.Text

        ' No selected account means no deposit in that currency, recorded as zeros plus the
        ' NO_GRABAR_OPERACION marker. Otherwise the LLAVE is cut by position: a key shaped
        ' AAA-BBB-CC gives bank AAA, account BBB and currency CC.
        If cboTotalVentasSSCtaDepositar.EditValue = Nothing Then
            BECierre.CODIGO_BANCO_SOLES = 0
            BECierre.CUENTA_BANCO_SOLES = 0
            BECierre.CODIGO_MONEDA_SOLES = 0
            BECierre.IMPORTES_SOLES = 0
            BECierre.NUMERO_OPERACION_SOLES = "NO_GRABAR_OPERACION"
        Else
            BECierre.CODIGO_BANCO_SOLES = cboTotalVentasSSCtaDepositar.EditValue.ToString().Substring(0, 3)
            BECierre.CUENTA_BANCO_SOLES = cboTotalVentasSSCtaDepositar.EditValue.ToString().Substring(4, 3)
            BECierre.CODIGO_MONEDA_SOLES = cboTotalVentasSSCtaDepositar.EditValue.ToString().Substring(8, 2)
            BECierre.IMPORTES_SOLES = txtTotalVentasSSEfectivoDepositar.Text
            BECierre.NUMERO_OPERACION_SOLES = txtTotalVentasSSNroOperacion.Text
        End If
        If cboTotalVentasUSSCtaDepositar.EditValue = Nothing Then
            BECierre.CODIGO_BANCO_DOLARES = 0
            BECierre.CUENTA_BANCO_DOLARES = 0
            BECierre.CODIGO_MONEDA_DOLARES = 0
            BECierre.IMPORTES_DOLARES = 0
            BECierre.NUMERO_OPERACION_DOLARES = "NO_GRABAR_OPERACION"
        Else
            BECierre.CODIGO_BANCO_DOLARES = cboTotalVentasUSSCtaDepositar.EditValue.ToString().Substring(0, 3)
            BECierre.CUENTA_BANCO_DOLARES = cboTotalVentasUSSCtaDepositar.EditValue.ToString().Substring(4, 3)
            BECierre.CODIGO_MONEDA_DOLARES = cboTotalVentasUSSCtaDepositar.EditValue.ToString().Substring(8, 2)
            BECierre.IMPORTES_DOLARES = txtTotalVentasUSSEfectivoDepositar.Text
            BECierre.NUMERO_OPERACION_DOLARES = txtTotalVentasUSSNroOperacion.Text
        End If

        BECierre.MAQUINA_CREACION = Definiciones.Maquina()
        BECierre.USUARIO_CREACION = ConfigurationManager.AppSettings("usuario_id")
        If CierreCaja_BL.Nuevo(BECierre, Tabla, "") Then

            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo cierre: " & BECierre.FECHA_CIERRE, "Ok", My.Resources.ok)
            Dim oBandeja As BandejaCierreCaja = New BandejaCierreCaja()
            Salir()
        Else
            AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
        End If
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Accepts only digits and control keys such as Backspace; setting Handled drops any other
    ''' typed character. Pasted text does not pass through KeyPress.
    ''' </summary>
    Private Sub txtTotalVentasSSNroOperacion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotalVentasSSNroOperacion.KeyPress
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
        Else
            e.Handled = True
        End If
    End Sub


    Private Sub txtTotalVentasUSSNroOperacion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotalVentasUSSNroOperacion.KeyPress
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Takes the deposit date from the picker, builds the ticket text, writes it to a new file and
    ''' prints it either through ImpresionTicket_BL or the shell print command, depending on
    ''' configuration.
    ''' </summary>
    Public Sub Imprimir()
        Try
            FECHA_DEPOSITO = cboFechaDeposito.EditValue
            ' Each label is 20 characters, so PadRight(21) adds one space. Dates are
            ' day/month/year without zero padding, and PadLeft(8) only pads and never truncates,
            ' so longer values run past the column.
            Cadena = "Fecha Deposito    : ".PadRight(21) & (CStr(FECHA_DEPOSITO.Day) & "/" & CStr(FECHA_DEPOSITO.Month) & "/" & CStr(FECHA_DEPOSITO.Year)).PadLeft(8) & vbCr & vbLf _
                   & "Fecha Cierre      : ".PadRight(21) & (CStr(FECHA_CIERRE.Day) & "/" & CStr(FECHA_CIERRE.Month) & "/" & CStr(FECHA_CIERRE.Year)).PadLeft(8) & vbCr & vbLf _
                  & "Estado            : ".PadRight(21) & cboEstadoEfectivo.Text.PadLeft(8) & vbCr & vbLf _
                  & "Caja              : ".PadRight(21) & NOMBRECAJA.PadLeft(8) & vbCr & vbLf _
                  & StrDup(Ancho, "-") & vbCr & vbLf & " " & vbCr & vbLf
            ' A currency's block is printed only when its amount is not zero; the text is compared
            ' as a number.
            If txtTotalVentasUSSEfectivoDepositar.Text <> 0 Then
                ' The account text is split into two lines. Len2 - Len1 counts the characters that
                ' are neither digits nor hyphens, and that many are taken from the start as the
                ' bank name; SoloNumeros supplies the number. For BANCO 123-45 this is 12 - 6 = 6,
                ' printing BANCO and then 123-45. The split lines up only when every digit and
                ' hyphen comes at the end.
                Dim Len2 As Integer = Len(cboTotalVentasUSSCtaDepositar.Text)
                Dim Len1 As Integer = Len(SoloNumeros(cboTotalVentasUSSCtaDepositar.Text))
                Cadena = Cadena & "Total Venta USS   : ".PadRight(21) & txtTotalVentasUSSEfectivoDepositar.Text.PadLeft(8) & Chr(13) & Chr(10) _
                       & cboTotalVentasUSSCtaDepositar.Text.Substring(0, Len2 - Len1) & Chr(13) & Chr(10) _
                       & SoloNumeros(cboTotalVentasUSSCtaDepositar.Text) & Chr(13) & Chr(10) _
                       & "Nro Operacion     : ".PadRight(21) & txtTotalVentasUSSNroOperacion.Text.PadLeft(8) & Chr(13) & Chr(10) _
                       & " " & Chr(13) & Chr(10)
            End If
            If txtTotalVentasSSEfectivoDepositar.Text <> 0 Then
                Dim Len2 As Integer = Len(cboTotalVentasSSCtaDepositar.Text)
                Dim Len1 As Integer = Len(SoloNumeros(cboTotalVentasSSCtaDepositar.Text))
                Cadena = Cadena & "Total Venta S/    : ".PadRight(21) & txtTotalVentasSSEfectivoDepositar.Text.PadLeft(8) & Chr(13) & Chr(10) _
                       & cboTotalVentasSSCtaDepositar.Text.Substring(0, Len2 - Len1) & Chr(13) & Chr(10) _
                       & SoloNumeros(cboTotalVentasSSCtaDepositar.Text) & Chr(13) & Chr(10) _
                       & "Nro Operacion     : ".PadRight(21) & txtTotalVentasSSNroOperacion.Text.PadLeft(8) & Chr(13) & Chr(10) _
                       & " " & Chr(13) & Chr(10)
            End If

            Cadena = Cadena & "Observacion       : " & txtObservacion.Text & " " & vbNewLine

            Dim Archivo As IO.StreamWriter
            Dim Ruta As String
            ' Randomize seeds from the timer and Rnd returns a value in [0, 1), so each ticket
            ' goes to a new file in the ruta_impresion_pos folder, named by that number's text.
            Randomize()
            Ruta = ConfigurationManager.AppSettings("ruta_impresion_pos") & CStr(Rnd()) & ".txt"
            Archivo = IO.File.CreateText(Ruta)
            ' Output is the shop name from nombre_tienda_pos centred to Ancho, then the body, then
            ' two lines of spaces.
            Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho))
            Archivo.Write(Cadena)
            Archivo.WriteLine(StrDup(Ancho, " "))
            Archivo.WriteLine(StrDup(Ancho, " "))
            Archivo.Close()

            ' IsFacElectronica equal to 1 sends the file through ImpresionTicket_BL; any other
            ' value spools it to the configured port with the DOS print command. Shell does not
            ' wait for that command, so the three-second pause holds back the confirmation while
            ' print reads the file.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim implementacion As New ImpresionTicket_BL
                implementacion.ImprimirTicket(Ruta, "", 1)
            Else
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & Ruta & """", AppWinStyle.Hide)
                System.Threading.Thread.Sleep((3 * 1000))
            End If

            AlertControl1.Show(Me, "Impresion Correcta", "Su Impresion se realizo correctamente", "Ok", My.Resources.ok)

        Catch ex As Exception
            ' Any failure in building, writing or printing the ticket, including a missing
            ' setting, ends here with a generic alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "Error de Impresion", My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps only digits (Like "#" matches one digit) and hyphens, in their original order. For
    ''' example, Cta 12-3 A gives 12-3, and text with neither gives an empty string.
    ''' </summary>
    Public Function SoloNumeros(strCadena As String)
        Dim i As Integer
        Dim strLimpia As String = ""
        For i = 1 To Len(strCadena)
            If Mid(strCadena, i, 1) Like "#" Or Mid(strCadena, i, 1) = "-" Then
                strLimpia = strLimpia & Mid(strCadena, i, 1)
            End If
        Next i
        Return strLimpia
    End Function

    ''' <summary>
    ''' Passes IDGRUPODEPOSITO to Actualizar2 and reports the FECHA_CIERRE of each returned row as
    ''' reopened. The dates are joined with ", " and the last separator is cut. The form closes only
    ''' when rows come back; an empty result shows the error alert and keeps it open.
    ''' </summary>
    Private Sub btnLiberar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLiberar.ItemClick
        Dim _dtDeposito As New DataTable
        Dim liberado As String = ""
        _dtDeposito = CierreCaja_BL.Actualizar2(IDGRUPODEPOSITO)

        If _dtDeposito.Rows.Count > 0 Then
            For Each datarow As DataRow In _dtDeposito.Rows
                liberado = liberado & datarow("FECHA_CIERRE") & ", "
            Next
            liberado = liberado.Substring(0, liberado.Length - 2)
            AlertControl1.Show(Me, "Liberacion de Cierre Caja", "Se Aperturo nuevamente los Cierre Caja de las Fechas " & liberado, "Ok", My.Resources.ok)
            Me.Close()
        Else
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "Error de Impresion", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the release button, but sends the picker's date with the group to
    ''' CambioFechaDeposito; CDate fails if the picker is empty.
    ''' </summary>
    Private Sub btnCambioFechaDeposito_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCambioFechaDeposito.ItemClick
        Dim _dtDeposito As New DataTable
        Dim mensaje As String = ""
        _dtDeposito = CierreCaja_BL.CambioFechaDeposito(IDGRUPODEPOSITO, CDate(cboFechaDeposito.EditValue))

        If _dtDeposito.Rows.Count > 0 Then
            For Each datarow As DataRow In _dtDeposito.Rows
                mensaje = mensaje & datarow("FECHA_CIERRE") & ", "
            Next
            mensaje = mensaje.Substring(0, mensaje.Length - 2)
            AlertControl1.Show(Me, "Modificacion Fecha Depostio del Cierre Caja", "Se Modifico la Fecha de Deposito del Cierre Caja del " & mensaje, "Ok", My.Resources.ok)
            Me.Close()
        Else
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "Error de Impresion", My.Resources.problema)
        End If
    End Sub
End Class
