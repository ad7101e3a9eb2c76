' Lets the user pick several pending cash-closing records for one branch and bank account, record
' one soles deposit and one dollar deposit for all of them, save the batch, print a deposit
' ticket, or reopen a closing. The caller sets the date range, company, branch, account, starting
' cash totals and module before the form loads, and Load then fills the grid and the account
' combos. Ticking rows in the grid recomputes the totals and enables the account and
' operation-number inputs only for a currency whose total is nonzero. Grabar relies on that
' enabled state when it validates, then stamps the selected rows and passes the whole table to the
' business layer.
Imports System.IO
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Public Class CierreDepositoMasivo

    Property Tabla As DataTable
    ''' <summary>
    ''' Filled in CargarDatos and bound to the grid; a row takes part in totals and saving only
    ''' while its SELECCION column holds "SI".
    ''' </summary>
    Property TBDetalleADepositar As DataTable
    Property IDCIERRE As Integer
    ''' <summary>
    ''' CODIGO_BANCO and CUENTA_BANCO go to Actualizar when a closing is reopened, and CUENTA_BANCO
    ''' also filters the rows loaded into the grid.
    ''' </summary>
    Property CODIGO_BANCO As String
    Property CUENTA_BANCO As String
    ''' <summary>
    ''' Printed on the ticket and passed to Actualizar as the date of the closing to reopen.
    ''' </summary>
    Property FECHA_CIERRE As Date
    Property FECHA_DEPOSITO As Date
    ''' <summary>
    ''' FECHA_INICIO and FECHA_FIN bound the range passed to Listar_Fechas_a_Depositar, so they must
    ''' be set before the form loads.
    ''' </summary>
    Property FECHA_INICIO As Date
    Property FECHA_FIN As Date
    ''' <summary>
    ''' The two cash totals are shown when the form opens and stay there until the first grid edit
    ''' recomputes them from the selected rows.
    ''' </summary>
    Property VENTA_EFECTIVO_SOLES As Decimal
    Property VENTA_EFECTIVO_DOLARES As Decimal
    Property VENTA_NOEFECTIVO_TARJETAS As Decimal
    Property VENTA_NOEFECTIVO_OTROS As Decimal
    Property FONDO_CAJA As Decimal
    Property SALDO_CAJA_CHICA As Decimal
    Property CODIGO_ESTADO As String
    Property OBSERVACION As String
    Property TIPO_CAMBIO_COMERCIAL As Decimal
    Property IDEMPRESA As Integer
    Property IDSUCURSAL As Integer
    Property IDSECUENCIA As Integer
    Property CODIGO_FORPAGO As String
    Property IMPORTE_SOLES As Decimal
    Property IMPORTE_DOLARES As Decimal
    Property CODIGO_MONEDA As String
    Property IMPORTE As Decimal
    Property NUMERO_OPERACION As String
    ''' <summary>
    ''' Printed with PadLeft on the ticket; if it is Nothing the call throws and Imprimir shows its
    ''' print error alert.
    ''' </summary>
    Property NOMBRECAJA As String
    Private EstadosEfectivo As DataTable
    Private CuentaBancosSoles As DataTable
    Private CuentaBancosDolares As DataTable
    Private TRCierreDeposito As DataTable
    Property BECierre As New CierreCaja_BE
    ''' <summary>
    ''' Ticket width in characters, used for the dashed separator and for centering the store name.
    ''' </summary>
    Dim Ancho As Integer = 40
    ''' <summary>
    ''' Collects the ticket body across Imprimir before it is written to the file.
    ''' </summary>
    Dim Cadena As String
    Property idmodulo As Integer
    ''' <summary>
    ''' Sums of IMPORTE_SOLES and IMPORTE_DOLARES over the selected rows, refreshed on each grid
    ''' cell change.
    ''' </summary>
    Private DepositoSoles As Double
    Private DepositoDolares As Double

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Close()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub CierreDepositoMasivo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarDatos()
    End Sub

    ''' <summary>
    ''' idmodulo must be set before Load; Comercial shows only the reopen button, POS_Online shows
    ''' only the save button, and any other value leaves both as designed.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            Select Case idmodulo
                Case General.eModulo.Comercial
                    btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnLiberar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Case General.eModulo.POS_Online
                    btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnLiberar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub CargarDatos()
        ' Both operation-number boxes start disabled, so Grabar skips their checks until the grid
        ' handler enables one for a currency with a nonzero total.
        txtTotalVentasSSNroOperacion.Enabled = False
        txtTotalVentasUSSNroOperacion.Enabled = False
        ValidaUsuario()
        cboFechaDeposito.EditValue = Now

        EstadosEfectivo = Estado_BL.Listar_Todos(" and CODIGO_ESTADO in ('09','15','43')")
        cboEstadoEfectivo.Properties.DataSource = EstadosEfectivo

        ' IDEMPRESA and IDSUCURSAL are integers, so only the text account value needs its single
        ' quotes doubled before it goes into the filter text.
        TBDetalleADepositar = CierreCaja_BL.Listar_Fechas_a_Depositar(FECHA_INICIO, FECHA_FIN, " and B.IDEMPRESA='" & Me.IDEMPRESA & "'" & "AND B.IDSUCURSAL='" & Me.IDSUCURSAL & "'" & "  AND B.CUENTA_BANCO='" & Replace(Me.CUENTA_BANCO, "'", "''") & "' ")
        gcDetalle.DataSource = TBDetalleADepositar
        CuentaBancosDolares = Cuenta_Banco_BL.ListarCuentaBancoSucursal(" and IDSUCURSAL ='" & Me.IDSUCURSAL & "' " & " and CODIGO_MONEDA='02' ")
        CuentaBancosSoles = Cuenta_Banco_BL.ListarCuentaBancoSucursal(" and IDSUCURSAL ='" & Me.IDSUCURSAL & "'" & " and CODIGO_MONEDA='01' ")

        cboTotalVentasUSSCtaDepositar.Properties.DataSource = CuentaBancosDolares
        cboTotalVentasSSCtaDepositar.Properties.DataSource = CuentaBancosSoles

        ' Picks the third row of the state list loaded from the three codes above and locks the
        ' combo, so the user cannot change the state.
        cboEstadoEfectivo.ItemIndex = 2
        cboEstadoEfectivo.Enabled = False

        txtTotalVentasSSEfectivoDepositar.Text = VENTA_EFECTIVO_SOLES
        txtTotalVentasUSSEfectivoDepositar.Text = VENTA_EFECTIVO_DOLARES

        '******************************LES DOY LA PECHE CUANDO SOLO TIENEN UNA CUENTA ENTONCES SELECCIONA POR DEFECTO *******************************
        If CuentaBancosDolares.Rows.Count = 1 Then
            cboTotalVentasUSSCtaDepositar.EditValue = CuentaBancosDolares.Rows(0).Item("LLAVE")
            cboTotalVentasUSSCtaDepositar.Enabled = False
        End If

        If CuentaBancosSoles.Rows.Count = 1 Then
            cboTotalVentasSSCtaDepositar.EditValue = CuentaBancosSoles.Rows(0).Item("LLAVE")
            cboTotalVentasSSCtaDepositar.Enabled = False
        End If
    End Sub

    Public Sub Grabar()
        ' An account is required only while the matching operation-number box is enabled, that is,
        ' only when that currency has a nonzero selected total.
        If cboTotalVentasUSSCtaDepositar.EditValue = Nothing And txtTotalVentasUSSNroOperacion.Enabled = True Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar Numero de Cuenta en Dolares", "error", My.Resources.problema)
            Exit Sub
        End If
        If cboTotalVentasSSCtaDepositar.EditValue = Nothing And txtTotalVentasSSNroOperacion.Enabled = True Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar Numero de Cuenta en Soles", "error", My.Resources.problema)
            Exit Sub
        End If
        If txtTotalVentasUSSNroOperacion.Text = "" And txtTotalVentasUSSNroOperacion.Enabled = True Then
            AlertControl1.Show(Me, "Error", "Ingresar Numero de Operacion en Dolares", My.Resources.problema)
            Exit Sub
        End If
        If txtTotalVentasSSNroOperacion.Text = "" And txtTotalVentasSSNroOperacion.Enabled = True Then
            AlertControl1.Show(Me, "Error", "Ingresar Numero de Operacion en Soles", "error", My.Resources.problema)
            Exit Sub
        End If
        ' This check ignores the enabled state, so it also matches when both boxes are empty.
        If txtTotalVentasSSNroOperacion.Text = txtTotalVentasUSSNroOperacion.Text Then
            AlertControl1.Show(Me, "Error", "Numeros de Operacion iguales", "error", My.Resources.problema)
            Exit Sub
        End If
        If txtTotalVentasUSSNroOperacion.Text <> "" Then
            ' The KeyPress handlers let only digits into these boxes, so CDbl turns the text into
            ' a number and any all-zero entry such as "000" is rejected.
            If CDbl(txtTotalVentasUSSNroOperacion.Text) * 1 = 0 And txtTotalVentasUSSNroOperacion.Enabled = True Then
                AlertControl1.Show(Me, "Error", "Numeros de Operacion Invalido", "error", My.Resources.problema)
                Exit Sub
            End If
        End If
        If txtTotalVentasSSNroOperacion.Text <> "" Then
            If CDbl(txtTotalVentasSSNroOperacion.Text) * 1 = 0 And txtTotalVentasSSNroOperacion.Enabled = True Then
                AlertControl1.Show(Me, "Error", "Numeros de Operacion Invalido", "error", My.Resources.problema)
                Exit Sub
            End If
        End If

        Dim mDataRow As DataRow

        For Each mDataRow In TBDetalleADepositar.Rows
            ' Unselected rows are skipped here but still stay in the table sent to NuevoMasivo,
            ' with their SELECCION value unchanged.
            If mDataRow.Item("SELECCION").ToString <> "SI" Then Continue For
            mDataRow.Item("FECHA_DEPOSITO") = cboFechaDeposito.EditValue
            ' A row gets soles deposit data only if it has a soles amount, and the same goes for
            ' dollars below.
            If mDataRow.Item("IMPORTE_SOLES") <> 0.0 Then
                mDataRow.Item("NUMERO_OPERACION_SOLES") = txtTotalVentasSSNroOperacion.Text
                ' The account key is cut by position: characters 0 to 2 give the bank code, 4 to 6
                ' the account, and 8 to 9 the currency, while positions 3 and 7 are skipped; a key
                ' shorter than ten characters makes Substring throw.
                mDataRow.Item("CODIGO_BANCO_SOLES") = cboTotalVentasSSCtaDepositar.EditValue.ToString.Substring(0, 3)
                mDataRow.Item("CUENTA_BANCO_SOLES") = cboTotalVentasSSCtaDepositar.EditValue.ToString.Substring(4, 3)
                mDataRow.Item("CODIGO_MONEDA_SOLES") = cboTotalVentasSSCtaDepositar.EditValue.ToString.Substring(8, 2)
            End If
            If mDataRow.Item("IMPORTE_DOLARES") <> 0.0 Then
                mDataRow.Item("NUMERO_OPERACION_DOLARES") = txtTotalVentasUSSNroOperacion.Text
                mDataRow.Item("CODIGO_BANCO_DOLARES") = cboTotalVentasUSSCtaDepositar.EditValue.ToString.Substring(0, 3)
                mDataRow.Item("CUENTA_BANCO_DOLARES") = cboTotalVentasUSSCtaDepositar.EditValue.ToString.Substring(4, 3)
                mDataRow.Item("CODIGO_MONEDA_DOLARES") = cboTotalVentasUSSCtaDepositar.EditValue.ToString.Substring(8, 2)
            End If
        Next

        If CierreCaja_BL.NuevoMasivo(TBDetalleADepositar) = True Then
            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el deposito con fecha " & Definiciones.MiFecha(cboFechaDeposito.EditValue), "Ok", My.Resources.ok)

            ' The form closes only on success; after a failure it stays open with the selected
            ' rows already stamped in memory, and saving again writes over those values.
            Salir()
        Else
            AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
        End If

    End Sub

    Public Sub Salir()
        Close()
    End Sub

    Private Sub txtTotalVentasSSNroOperacion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalVentasSSNroOperacion.KeyPress
        ' Only digits and control keys such as Backspace get through; every other key is
        ' swallowed.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTotalVentasUSSNroOperacion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalVentasUSSNroOperacion.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Public Sub Imprimir()
        Try
            FECHA_DEPOSITO = cboFechaDeposito.EditValue
            ' The date parts are joined without zero padding, and PadLeft(8) only widens shorter
            ' results and never cuts longer ones.
            Cadena = "RUC               : ".PadRight(21) & "20000000001" & vbCrLf & _
             "Fecha Deposito    : ".PadRight(21) & CStr(FECHA_DEPOSITO.Day & "/" & FECHA_DEPOSITO.Month & "/" & FECHA_DEPOSITO.Year).PadLeft(8) & vbCrLf & _
             "Fecha Cierre      : ".PadRight(21) & CStr(FECHA_CIERRE.Day & "/" & FECHA_CIERRE.Month & "/" & FECHA_CIERRE.Year).PadLeft(8) & vbCrLf & _
             "Estado            : ".PadRight(21) & cboEstadoEfectivo.Text.PadLeft(8) & vbCrLf & _
             "Caja              : ".PadRight(21) & NOMBRECAJA.PadLeft(8) & vbCrLf & _
             StrDup(Ancho, "-") & vbCrLf & " " & vbCrLf

            ' CDbl throws on empty or non-numeric text, which lands in the Catch and shows the
            ' print error.
            If CDbl(txtTotalVentasUSSEfectivoDepositar.Text) <> 0 Then
                ' The label is the account text minus as many characters as SoloNumeros keeps; for
                ' "BANK 12-34", aa is 10, bb is 5 ("12-34"), and the label is "BANK ", which
                ' assumes the digits and hyphens sit at the end of the text.
                Dim aa As Integer = Len(cboTotalVentasUSSCtaDepositar.Text)
                Dim bb As Integer = Len(SoloNumeros(cboTotalVentasUSSCtaDepositar.Text))

                Cadena = Cadena & _
             "Total Venta USS   : ".PadRight(21) & txtTotalVentasUSSEfectivoDepositar.Text.PadLeft(8) & Chr(13) & Chr(10) & _
             cboTotalVentasUSSCtaDepositar.Text.Substring(0, (aa - bb)) & Chr(13) & Chr(10) & SoloNumeros(cboTotalVentasUSSCtaDepositar.Text) & Chr(13) & Chr(10) & _
             "Nro Operacion     : ".PadRight(21) & txtTotalVentasUSSNroOperacion.Text.PadLeft(8) & Chr(13) & Chr(10) & " " & Chr(13) & Chr(10)

            End If
            If CDbl(txtTotalVentasSSEfectivoDepositar.Text) <> 0 Then
                Dim aa As Integer = Len(cboTotalVentasSSCtaDepositar.Text)
                Dim bb As Integer = Len(SoloNumeros(cboTotalVentasSSCtaDepositar.Text))
                Cadena = Cadena & _
             "Total Venta S/    : ".PadRight(21) & txtTotalVentasSSEfectivoDepositar.Text.PadLeft(8) & Chr(13) & Chr(10) & _
             cboTotalVentasSSCtaDepositar.Text.Substring(0, (aa - bb)) & Chr(13) & Chr(10) & SoloNumeros(cboTotalVentasSSCtaDepositar.Text) & Chr(13) & Chr(10) & _
             "Nro Operacion     : ".PadRight(21) & txtTotalVentasSSNroOperacion.Text.PadLeft(8) & Chr(13) & Chr(10) & " " & Chr(13) & Chr(10)
            End If

            Cadena = Cadena & _
             "Observacion       : " & txtObservacion.Text & " " & vbCrLf

            Randomize()
            ' Randomize seeds from the timer and Rnd yields a value in [0,1), whose text becomes
            ' the file name; the configured folder is joined directly, so it must end with a
            ' separator, and CreateText overwrites any file that already has the same name.
            Dim myfilename As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & CStr(Rnd()) & ".txt"
            Dim mySW As StreamWriter = File.CreateText(myfilename)

            mySW.WriteLine(" ")
            mySW.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho))
            mySW.WriteLine(" ")
            mySW.Write(Cadena)
            mySW.WriteLine(" ")
            mySW.WriteLine(" ")
            mySW.Close()

            ' The key must exist, because Equals on a missing setting throws and the Catch then
            ' reports a print error.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim blLegal As New ImpresionTicket_BL
                blLegal.ImprimirTicket(myfilename, "", 1)
            Else
                ' Runs the shell print command hidden against the configured port, then blocks the
                ' UI thread for three seconds before the success alert; the temporary file is left
                ' in place.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & myfilename & """", AppWinStyle.Hide)
                Threading.Thread.Sleep(3000)
            End If
            AlertControl1.Show(Me, "Impresion Correcta", "Su Impresion se realizo correctamente", "Ok", My.Resources.ok)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "Error de Impresion", My.Resources.problema)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Keeps only digits and hyphens, in their original order; for example "BANK 12-34" gives
    ''' "12-34". With no As clause, the function returns Object.
    ''' </summary>
    Public Function SoloNumeros(ByVal strCadena As String)
        Dim n As Integer
        Dim mystr As String = ""

        For n = 1 To Len(strCadena)
            If (Mid(strCadena, n, 1) Like "#") Or Mid(strCadena, n, 1) = "-" Then
                mystr = mystr & Mid(strCadena, n, 1)
            End If
        Next

        Return mystr
    End Function

    Private Sub btnLiberar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiberar.ItemClick
        ' Reopens the closing identified by date, company, branch, bank and account, and closes
        ' the form on success.
        If CierreCaja_BL.Actualizar(FECHA_CIERRE, IDEMPRESA, IDSUCURSAL, CODIGO_BANCO, CUENTA_BANCO) = True Then
            AlertControl1.Show(Me, "Liberacion de Cierre Caja", "Se Aperturo nuevamente el Cierre Caja de la Fecha " & FECHA_CIERRE, "Ok", My.Resources.ok)
            Close()
        Else
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "Error de Impresion", My.Resources.problema)
        End If

    End Sub

    Private Sub gvDetalle_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged


    End Sub

    Private Sub gvDetalle_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanging
        Dim mDataRow As DataRow

        ' The new value is not yet in the grid's data during CellValueChanging, so it is written
        ' straight into every table row sharing the focused IDCIERRE so that Compute below sees
        ' it.
        If e.Column.FieldName = "SELECCION" Then
            For Each mDataRow In TBDetalleADepositar.Rows
                If gvDetalle.GetFocusedRowCellValue("IDCIERRE") = mDataRow.Item("IDCIERRE") Then
                    mDataRow.Item("SELECCION") = e.Value
                End If
            Next
        End If
        ' The recomputation below runs for a change in any column, not only SELECCION.
        gvDetalle.UpdateCurrentRow()
        ' Compute returns DBNull when no row is selected, so the total falls back to 0; IIf
        ' evaluates both branches, so each sum is computed twice.
        DepositoSoles = IIf(IsDBNull(TBDetalleADepositar.Compute("SUM(IMPORTE_SOLES)", "SELECCION='SI'")), 0.0, TBDetalleADepositar.Compute("SUM(IMPORTE_SOLES)", "SELECCION='SI'"))
        DepositoDolares = IIf(IsDBNull(TBDetalleADepositar.Compute("SUM(IMPORTE_DOLARES)", "SELECCION='SI'")), 0.0, TBDetalleADepositar.Compute("SUM(IMPORTE_DOLARES)", "SELECCION='SI'"))
        txtTotalVentasSSEfectivoDepositar.EditValue = DepositoSoles
        txtTotalVentasUSSEfectivoDepositar.EditValue = DepositoDolares


        ' Only the soles totals are rounded to one decimal place, while dollar amounts are used as
        ' is.
        txtTotalVentasSSFINAL.EditValue = Redondeo(DepositoSoles)
        txtTotalVentasUSSFINAL.EditValue = DepositoDolares


        txtMontoDepositoSoles.EditValue = Redondeo(DepositoSoles)
        txtMontoDepositoDolares.EditValue = DepositoDolares



        ' Holds the rounding adjustment; for 12.45 it is 12.5 minus 12.45, which is 0.05. The
        ' dollar adjustment is always zero.
        txtTotalVentasSSRedondeo.EditValue = CDbl(Redondeo(DepositoSoles) - DepositoSoles)
        txtTotalVentasUSSRedondeo.EditValue = (DepositoDolares - DepositoDolares)

        ' These Enabled states drive which checks Grabar applies, so a zero total turns off both
        ' the account and operation-number requirements for that currency.
        If txtTotalVentasUSSEfectivoDepositar.EditValue = 0 Then
            cboTotalVentasUSSCtaDepositar.Enabled = False
            txtTotalVentasUSSNroOperacion.Enabled = False
        Else
            cboTotalVentasUSSCtaDepositar.Enabled = True
            txtTotalVentasUSSNroOperacion.Enabled = True
        End If

        If txtTotalVentasSSEfectivoDepositar.EditValue = 0 Then
            cboTotalVentasSSCtaDepositar.Enabled = False
            txtTotalVentasSSNroOperacion.Enabled = False
        Else
            cboTotalVentasSSCtaDepositar.Enabled = True
            txtTotalVentasSSNroOperacion.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Rounds to one decimal place by looking only at the hundredths digit, so any digits beyond it
    ''' are ignored.
    ''' </summary>
    Function Redondeo(ByVal Numero As Decimal) As Decimal

        Dim m1 As Integer            'Para almacenar la parte entera
        Dim m2 As Integer            'Para almacenar la parte decimal hasta 2 decimales
        Dim m3 As Integer            'Tercer decimal de la parte decimal
        Dim n1 As Decimal            'Resultado de la funcion
        Dim pd As Decimal            'Provisional para almacenar la parte decimal

        m1 = CInt(Int(Numero))
        pd = Numero - Int(Numero)
        ' m2 is the tenths digit and m3 the hundredths digit; for 12.45, m1 is 12, m2 is 4 and m3
        ' is 5.
        m2 = CInt(Int(pd * 10))
        m3 = CInt(Int((pd * 100) Mod 10))

        ' For 12.45 this gives 0.5 and a result of 12.5, 12.44 gives 12.4, and 12.96 takes the
        ' third branch, giving 13. Negative values floor first, so -1.25 gives m1 of -2 and a
        ' fraction of 0.75, which yields -1.2.
        If m3 >= 5 And m2 < 9 Then
            n1 = (m2 + 1) / 10
        ElseIf m3 < 5 And m2 <= 9 Then
            n1 = m2 / 10
        ElseIf m3 >= 5 And m2 = 9 Then
            n1 = 1
        End If
        Redondeo = m1 + n1

    End Function


End Class
