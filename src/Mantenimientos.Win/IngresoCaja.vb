' Windows form for recording an income into a cash box, received from a seller either as an
' advance payment or as a regularization. On load, inicio fills the box list and, when
' Idmovimiento is non-zero, reloads a stored movement into the controls. Saving runs valida, then
' prepara; prepara fills the movement entity BE and then calls Grabar_Voucher, which builds the
' accounting voucher BEVou. Nuevo or Actualiza then persists both entities, and imprimir sends a
' text receipt to a printer. The public properties must be set before the form loads, because
' inicio reads them only once.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class IngresoCaja

    ''' <summary>
    ''' Movement header sent to the business layer; when editing, inicio replaces it with the stored
    ''' header, so any fields prepara does not set keep their loaded values.
    ''' </summary>
    Dim BE As New Movimiento_Cuenta_Banco_BE
    ''' <summary>
    ''' Voucher that Grabar_Voucher rebuilds on each save; its Detalles list is replaced, not
    ''' appended to.
    ''' </summary>
    Private BEVou As New Voucher_BE
    ''' <summary>
    ''' Box list that backs cbCaja; rows are looked up through their indice column, which inicio
    ''' numbers.
    ''' </summary>
    Dim TBCajas As DataTable
    ''' <summary>
    ''' Zero marks a new movement: guardar calls Nuevo when it is zero and Actualiza otherwise.
    ''' </summary>
    Private _idmovimiento As Integer
    Private _codigo_banco, _cuenta_banco As String
    Private _tipo_movimiento As Integer
    Private idauditoria As Integer
    ''' <summary>
    ''' Set by Grabar_Voucher when building the voucher throws; guardar checks it to stop before
    ''' persisting.
    ''' </summary>
    Private voucher_fallido As Boolean
    ''' <summary>
    ''' Initial value for the rgTipo radio group (1 anticipo, 2 regularización), applied in inicio.
    ''' </summary>
    Public Property Tipo_movimiento() As Integer
        Get
            Return _tipo_movimiento
        End Get
        Set(ByVal value As Integer)
            _tipo_movimiento = value
        End Set
    End Property

    ''' <summary>
    ''' For a new movement, used with Cuenta_banco to preselect the matching box; for an existing
    ''' one, identifies the stored header to load.
    ''' </summary>
    Public Property Codigo_banco() As String
        Get
            Return _codigo_banco
        End Get
        Set(ByVal value As String)
            _codigo_banco = value
        End Set
    End Property

    Public Property Cuenta_banco() As String
        Get
            Return _cuenta_banco
        End Get
        Set(ByVal value As String)
            _cuenta_banco = value
        End Set
    End Property
    ''' <summary>
    ''' Must be set before Load: inicio uses it to choose between a blank form and loading a stored
    ''' movement.
    ''' </summary>
    Public Property Idmovimiento() As Integer
        Get
            Return _idmovimiento
        End Get
        Set(ByVal value As Integer)
            _idmovimiento = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
    Sub guardar()

        ' valida shows its own alerts, so a False result just ends the save with nothing
        ' persisted.
        Dim valide As Boolean = valida()
        If valide Then
            prepara()
            ' prepara has already shown the voucher error, so nothing is sent to the business
            ' layer.
            If voucher_fallido Then Exit Sub

            If Idmovimiento = 0 Then
                ' A non-positive result resets Idmovimiento to 0, so the next save tries Nuevo
                ' again.
                Idmovimiento = Movimiento_Cuenta_Banco_BL.Nuevo(BE, BEVou, Nothing)
                If Idmovimiento > 0 Then
                    AlertControl1.Show(Me, "Exito", "Se guardo el ingreso a la Caja : " & cbCaja.Text, "", My.Resources.accept)
                    imprimir()
                    Me.Close()
                Else
                    Idmovimiento = 0
                End If
            Else
                ' The update path uses the same BE and BEVou that prepara just refilled, then
                ' prints and closes like the insert path.
                Movimiento_Cuenta_Banco_BL.Actualiza(BE, BEVou)
                AlertControl1.Show(Me, "Exito", "Se actualizo el ingreso a la Caja : " & cbCaja.Text, "", My.Resources.accept)
                imprimir()
                Me.Close()
            End If
        End If
    End Sub
    Sub imprimir()
        Dim cantidad_caracteres As Integer = 40
        Dim fs As IO.StreamWriter
        ' The file name is the configured path prefix followed by a Rnd() value and ".txt", so
        ' each receipt gets its own file.
        Dim carpeta_temporal As String = Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"

        fs = IO.File.CreateText(carpeta_temporal)
        ' Raw printer control sequences are written as characters around the header and at the end
        ' of the ticket.
        fs.WriteLine(Chr(27) & Chr(33) & Chr(17))
        fs.WriteLine(Definiciones.Centrar_Impresion(Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa"), cantidad_caracteres))
        fs.WriteLine(Chr(27) & Chr(64))
        ' The number is zero-padded to six digits, e.g. movement 42 prints as "Nro :000042";
        ' PadRight pads short lines to 40 characters but never truncates longer ones.
        fs.WriteLine(("Nro :" & Idmovimiento.ToString("000000")).PadRight(cantidad_caracteres))
        fs.WriteLine(Chr(8) & Chr(8))
        fs.WriteLine(("Fecha Emision : " & deFechaEmision.EditValue).PadRight(cantidad_caracteres))
        fs.WriteLine(("Caja deposito : " & cbCaja.Text).PadRight(cantidad_caracteres))
        fs.WriteLine(("Recibi del Vendedor : ").PadRight(cantidad_caracteres))
        fs.WriteLine(cboVendedor.Descripcion.PadRight(cantidad_caracteres))
        ' Only values 1 and 2 print a concept line; any other value leaves it out.
        If rgTipo.EditValue = 1 Then
            fs.WriteLine(("Por concepto : PAGO ANTICIPADO").PadRight(cantidad_caracteres))
        ElseIf rgTipo.EditValue = 2 Then
            fs.WriteLine(("Por concepto : REGULARIZACION").PadRight(cantidad_caracteres))
        End If
        fs.WriteLine(("Nro Operacion : " & txtNumeroOperacion.EditValue).padright(cantidad_caracteres))
        fs.WriteLine(("Importe : " & txtImporte.EditValue).padright(cantidad_caracteres))
        fs.WriteLine(Chr(8) & Chr(8))
        fs.WriteLine(("Cajero(a) : " & System.Configuration.ConfigurationManager.AppSettings.Item("usuario")).PadRight(cantidad_caracteres))
        fs.WriteLine(Now.ToString.PadRight(cantidad_caracteres))
        fs.WriteLine(Chr(27) & Chr(100) & Chr(8))
        fs.WriteLine(Chr(27) & Chr(105)) 'corta papel
        fs.Close()
        ' Shell with Wait set to False returns at once, so the print command runs on its own; the
        ' following three-second sleep holds the form open before guardar closes it.
        Shell("print /d:\\localhost\bematech " & ControlChars.Quote & carpeta_temporal & ControlChars.Quote, AppWinStyle.Hide, False)
        Threading.Thread.Sleep(3000)
    End Sub

    Function valida() As Boolean
        ' Every check runs even after one fails, so several alerts can appear and focus ends on
        ' the last failing control.
        Dim flag As Boolean = True
        ' Val returns 0 for an empty or non-numeric value, so an unselected box, seller or amount
        ' all fail here.
        If Val(cbCaja.EditValue) = 0 Then
            flag = False
            cbCaja.Focus()
            AlertControl1.Show(Me, "Denegado", "Debe selecciona una Caja.", "", My.Resources.problema)
        End If

        If Val(cboVendedor.Codigo) = 0 Then
            flag = False
            cboVendedor.Focus()
            AlertControl1.Show(Me, "Denegado", "Debe selecciona un Cliente.", "", My.Resources.problema)
        End If

        If Val(txtImporte.EditValue) = 0 Then
            flag = False
            txtImporte.Focus()
            AlertControl1.Show(Me, "Denegado", "Debe ingresar importe.", "", My.Resources.problema)
        End If
        ' Grabar_Voucher reads idpersona from this same first row for every voucher line, so a
        ' DBNull here must block the save.
        If IsDBNull(cboVendedor.Tabla.Rows(0)("idpersona")) Then
            flag = False
            cboVendedor.Focus()
            AlertControl1.Show(Me, "Denegado", "El Vendedor no tiene un Cliente relacionado, no puede continuar.", "", My.Resources.problema)
        End If
        Return flag
    End Function
    Sub prepara()
        ' Zero for a new movement; for an edited one it holds the value inicio copied from the
        ' stored header.
        BE.IdAuditoria = idauditoria
        BE.Fecha = deFechaEmision.EditValue
        BE.Importe = txtImporte.EditValue
        BE.IdPersona = cboVendedor.Codigo
        BE.Operacion_banco = txtNumeroOperacion.EditValue

        ' Only 1 maps to "A"; any other radio value is saved as a regularization.
        If rgTipo.EditValue = 1 Then
            BE.Anticipo_regularizacion = "A"
            BE.Descripcion = "INGRESO A CAJA POR ANTICIPO"
        Else
            BE.Anticipo_regularizacion = "R"
            BE.Descripcion = "INGRESO A CAJA POR REGURALIZACION"
        End If

        ' Indices are unique, so at most one row matches; when none does, the bank fields keep
        ' whatever BE held before.
        For Each dr As DataRow In TBCajas.Select("indice=" & cbCaja.EditValue)
            BE.Codigo_Banco = dr("codigo_banco")
            BE.Cuenta_Banco = dr("cuenta_banco")
            BE.Codigo_Moneda = dr("codigo_moneda")
        Next


        BE.Ingreso_Egreso = "I"
        ' The exchange rate is taken for the current date, not the emission date.
        BE.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
        BE.Tipo_Persona = 1
        BE.Flag_Conciliado = "N"
        BE.Documento = txtNumeroOperacion.EditValue
        BE.Flag_Contabilizado = "S"
        BE.Automatico = "S"
        BE.Codigo_Concepto_Movimiento = "05"
        BE.Responsable = cboVendedor.Descripcion

        ' Must run after the box loop, since Grabar_Voucher reads Me.BE.Codigo_Banco and
        ' Cuenta_Banco to find the box's account.
        Grabar_Voucher()
    End Sub
    Sub inicio()
        Try

            TBCajas = Cuenta_Banco_BL.Lista_CB("")


            ' Numbers the rows 1..N in list order, e.g. the third row gets indice 3, giving cbCaja
            ' a non-zero key so that 0 can mean no box selected.
            Dim i As Integer = 0
            For Each dr As DataRow In TBCajas.Rows
                i += 1
                dr("indice") = i
            Next


            cbCaja.Properties.DataSource = TBCajas
            rgTipo.EditValue = Tipo_movimiento

            If Idmovimiento = 0 Then
                deFechaEmision.EditValue = Now
                ' In VB a Nothing string equals "", so with either property unset no box is
                ' preselected.
                If Codigo_banco <> "" And Cuenta_banco <> "" Then
                    For Each dr As DataRow In TBCajas.Rows
                        If dr("codigo_banco") = Codigo_banco And dr("cuenta_banco") = Cuenta_banco Then
                            cbCaja.EditValue = dr("indice")
                            Exit For
                        End If
                    Next
                End If

            Else
                ' From here on BE is the stored header, so prepara later updates that object
                ' instead of a fresh one.
                BE = Movimiento_Cuenta_Banco_BL.Obtener_Cabecera(Codigo_banco, Cuenta_banco, Me.Idmovimiento)


                ' The match is by both bank code and account; the last matching row wins if
                ' several share them.
                For Each dr As DataRow In TBCajas.Select("cuenta_banco=" & "'" & Cuenta_banco & "'" & " and codigo_banco=" & "'" & Codigo_banco & "'" & " ")

                    cbCaja.EditValue = dr("indice")

                Next
                txtImporte.EditValue = BE.Importe
                cboVendedor.Codigo = BE.IdPersona
                deFechaEmision.EditValue = BE.Fecha

                If BE.Anticipo_regularizacion = "A" Then
                    rgTipo.EditValue = 1
                ElseIf BE.Anticipo_regularizacion = "R" Then
                    rgTipo.EditValue = 2
                End If
                txtNumeroOperacion.EditValue = BE.Documento


                ' Kept so that prepara writes the same audit id back on update.
                idauditoria = BE.IdAuditoria

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Private Sub IngresoCaja_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub
    ''' <summary>
    ''' Anticipo builds two balanced lines for the amount: a debit to the box's account and a credit
    ''' to the advance-collection account. Regularización builds one credit line. Errors are
    ''' shown here and stop guardar from saving.
    ''' </summary>
    Public Sub Grabar_Voucher()
        ' Cleared first so that a failure from an earlier attempt does not block this save.
        voucher_fallido = False
        Try
            '------------------------------pago anticipado------------------
            Select Case rgTipo.EditValue
                ' Any value other than 1 or 2 matches no case, leaving BEVou and its Detalles as
                ' they were.
                Case 1
                    BEVou.IdVoucher = 0
                    ' Year and month come from the emission date (today's when it is empty).
                    BEVou.Anio = CDate(If(deFechaEmision.EditValue, Now)).Year
                    BEVou.Mes = CDate(If(deFechaEmision.EditValue, Now)).Month
                    BEVou.Codigo_Libro = "022"
                    ' Unlike Anio and Mes, the date itself is copied with no fallback to Now.
                    BEVou.Fecha = deFechaEmision.EditValue
                    BEVou.Glosa = "ANTICIPO"
                    BEVou.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)

                    BEVou.Flag_Automatico = "S"
                    BEVou.Codigo_Moneda = "01"
                    BEVou.Moneda = "S"

                    Dim secuencia As Integer = 0

                    Dim leasientos As New List(Of Voucher_BE.DetalleBE)

                    Dim be_mov As New Cuenta_Banco_BE.DetalleBE

                    ''***************************COBRO A BANCOS *************************************************
                    Dim st As Decimal = CType(txtImporte.EditValue, Decimal)
                    Dim sd As Decimal = 0
                    Dim st_ As Decimal = st

                    ' This local BE shadows the form's movement field, so the box lookup below
                    ' must use Me.BE to reach the movement's bank code and account.
                    Dim BE As Voucher_BE.DetalleBE

                    secuencia += 1
                    BE = New Voucher_BE.DetalleBE
                    BE.Secuencia = secuencia

                    ' The box's accounting detail is read with the bank code and account that
                    ' prepara copied from the selected box.
                    be_mov = Cuenta_Banco_BL.Obtener_Detalles(Me.BE.Codigo_Banco, Me.BE.Cuenta_Banco, 1)

                    BE.Cuenta = be_mov.Cuenta
                    BE.Partida = ""
                    BE.Codigo_Concepto = 0
                    BE.Tipo_Persona = 1
                    BE.IdPersona = cboVendedor.Tabla.Rows(0)("idpersona")
                    BE.Glosa = "ANTICIPO | " & cboVendedor.Descripcion
                    BE.Codigo_Documento = ""
                    BE.Documento = txtNumeroOperacion.EditValue

                    BE.Centro_Costo = ""
                    BE.DH = "D"
                    ' The analytic code is the person's numero_identidad, fetched from the first
                    ' row's idPersona.
                    BE.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0)("idPersona"), "numero_identidad", "")

                    BE.Fecha = deFechaEmision.EditValue
                    BE.Fecha_Vencimiento = Nothing
                    BE.Flag_Inafecto = "N"
                    BE.Flag_Afecto = "N"

                    BE.Tipo_Cambio = BEVou.Tipo_Cambio
                    BE.Codigo_Moneda = BEVou.Codigo_Moneda
                    BE.Moneda = BEVou.Moneda
                    BE.Importe_Soles = st
                    ' A zero exchange rate yields 0 instead of a division error; e.g. 350 soles at
                    ' a rate of 3.50 gives 100 dollars.
                    BE.Importe_Dolares = If(BEVou.Tipo_Cambio = 0, 0, st_ / BEVou.Tipo_Cambio)

                    leasientos.Add(BE)
                    '***************************FIN COBRO A BANCOS *************************************************

                    '***************************COBRANZA ANTICIPADA **********************************************
                    secuencia += 1
                    BE = New Voucher_BE.DetalleBE
                    BE.Secuencia = secuencia
                    ' The credit account comes from the automatic account lookup for the current
                    ' year, not for the emission date's year.
                    BE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("COBRANZA ANTICIPADA MN", Now.Year)
                    BE.Partida = ""
                    BE.Codigo_Concepto = 0
                    BE.Tipo_Persona = 1
                    BE.IdPersona = cboVendedor.Tabla.Rows(0)("idpersona")
                    BE.Glosa = ""
                    BE.Codigo_Documento = ""
                    BE.Documento = txtNumeroOperacion.EditValue

                    BE.Centro_Costo = ""
                    BE.DH = "H"
                    BE.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0)("idPersona"), "numero_identidad", "")

                    BE.Fecha = deFechaEmision.EditValue
                    BE.Fecha_Vencimiento = Nothing
                    BE.Flag_Inafecto = "N"
                    BE.Flag_Afecto = "N"

                    BE.Tipo_Cambio = BEVou.Tipo_Cambio
                    BE.Codigo_Moneda = BEVou.Codigo_Moneda
                    BE.Moneda = BEVou.Moneda
                    ' Debit and credit carry the same soles and dollar amounts, so the two-line
                    ' entry balances.
                    BE.Importe_Soles = st_
                    BE.Importe_Dolares = If(BEVou.Tipo_Cambio = 0, 0, st_ / BEVou.Tipo_Cambio)

                    leasientos.Add(BE)
                    '***************************FIN COBRANZA ANTICIPADA MN **************************************

                    BEVou.Detalles = leasientos
                Case 2
                    'regularizacion
                    BEVou.IdVoucher = 0
                    BEVou.Anio = CDate(If(deFechaEmision.EditValue, Now)).Year
                    BEVou.Mes = CDate(If(deFechaEmision.EditValue, Now)).Month
                    BEVou.Codigo_Libro = "022"
                    BEVou.Fecha = deFechaEmision.EditValue
                    BEVou.Glosa = "REGULARIZACION"
                    BEVou.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)

                    BEVou.Flag_Automatico = "S"
                    BEVou.Codigo_Moneda = "01"
                    BEVou.Moneda = "S"

                    Dim secuencia As Integer = 0

                    Dim leasientos As New List(Of Voucher_BE.DetalleBE)

                    Dim be_mov As New Cuenta_Banco_BE.DetalleBE

                    ''***************************COBRO A BANCOS *************************************************
                    Dim st As Decimal = CType(txtImporte.EditValue, Decimal)
                    Dim sd As Decimal = 0
                    Dim st_ As Decimal = st

                    Dim BE As Voucher_BE.DetalleBE

                    secuencia += 1
                    BE = New Voucher_BE.DetalleBE
                    BE.Secuencia = secuencia

                    ' Same box lookup as the advance case, again through Me.BE because the local
                    ' BE shadows the field.
                    be_mov = Cuenta_Banco_BL.Obtener_Detalles(Me.BE.Codigo_Banco, Me.BE.Cuenta_Banco, 1)

                    BE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("COBRANZA ANTICIPADA MN", Now.Year)
                    BE.Cuenta = be_mov.Cuenta
                    BE.Partida = ""
                    BE.Codigo_Concepto = 0
                    BE.Tipo_Persona = 1
                    BE.IdPersona = cboVendedor.Tabla.Rows(0)("idpersona")
                    BE.Glosa = "ADELANTO | " & cboVendedor.Descripcion
                    BE.Codigo_Documento = ""
                    BE.Documento = txtNumeroOperacion.EditValue

                    BE.Centro_Costo = ""
                    BE.DH = "H"
                    BE.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0)("idPersona"), "numero_identidad", "")

                    BE.Fecha = deFechaEmision.EditValue
                    BE.Fecha_Vencimiento = Nothing
                    BE.Flag_Inafecto = "N"
                    BE.Flag_Afecto = "N"

                    BE.Tipo_Cambio = BEVou.Tipo_Cambio
                    BE.Codigo_Moneda = BEVou.Codigo_Moneda
                    BE.Moneda = BEVou.Moneda
                    ' The single credit line carries the full amount in both currencies, using the
                    ' same zero-rate guard.
                    BE.Importe_Soles = st
                    BE.Importe_Dolares = If(BEVou.Tipo_Cambio = 0, 0, st_ / BEVou.Tipo_Cambio)

                    leasientos.Add(BE)
                    BEVou.Detalles = leasientos
            End Select

        Catch ex As Exception
            voucher_fallido = True
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
