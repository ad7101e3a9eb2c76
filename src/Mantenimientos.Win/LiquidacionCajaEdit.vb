' Records the cash-desk settlement of a distribution order. It totals the order's sales and
' movements in soles, lets the user enter cash, advances and cheques, and saves everything through
' one business-layer call. Load runs inicio, which fills the lookup tables and, when Idregistro is
' nonzero, reloads the saved header and both bank movements. Picking a seller loads the seller's
' advance balance and filters the orders; picking an order computes the amount to settle. Saving
' runs valida, then prepara, which fills BE, BEMovEfectivo, BEMovCheques and the voucher (through
' grabarVoucher) before actualizaCajaActualizaBanco receives all four; imprimir writes a text
' ticket and sends it to a printer.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessLogic.Varios_BL
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports System.Configuration
Imports Configuration = System.Configuration

''' <summary>
''' The module-level fields hold the state shared between loading, the change handlers, saving and
''' printing, so the entities filled in prepara are the same objects later passed to the business
''' layer.
''' </summary>
Public Class LiquidacionCajaEdit

    ''' <summary>
    ''' inicio adds an "indice" value to each row, numbered from 1. cbCaja's value is that number,
    ''' and prepara maps it back to the row's codigo_banco and cuenta_banco.
    ''' </summary>
    Dim TBCajas As New DataTable
    ''' <summary>
    ''' Bound to the grid. Its "importe" column is summed into txtTotalNoEfectivo, and prepara turns
    ''' its rows into BE.Cheques.
    ''' </summary>
    Dim TBCheques As New DataTable
    Dim TBClientes As New DataTable
    Dim TBMonedas As New DataTable
    ''' <summary>
    ''' In edit mode its IdVoucher comes from the saved header's Idvoucher_liquidacion;
    ''' grabarVoucher fills every other field before the save.
    ''' </summary>
    Dim BEVou As New Voucher_BE
    ''' <summary>
    ''' Only used while inicio numbers the TBCajas rows.
    ''' </summary>
    Dim contador As Integer
    Dim filtro As String
    ''' <summary>
    ''' Settlement header. In edit mode it is replaced by the loaded header; prepara then overwrites
    ''' its totals, accounts and cheques.
    ''' </summary>
    Dim BE As New OrdenDistribucion_BE
    Private _idvendedor As Integer, _iddistribucion As Integer, _idregistro As Integer
    ''' <summary>
    ''' total_efectivo is rebuilt from zero each time an order is chosen; por_rendir is recomputed
    ''' by actualiza_saldos.
    ''' </summary>
    Dim total_efectivo As Decimal, total_noefectivo As Decimal, por_rendir As Decimal
    ''' <summary>
    ''' Taken from the first row of the chosen order's table and copied into BE.Idauditoria by
    ''' prepara.
    ''' </summary>
    Dim idauditoria As Integer
    ''' <summary>
    ''' Movement for the cash amount into the chosen caja; in edit mode it is loaded from the ids
    ''' stored on the header.
    ''' </summary>
    Dim BEMovEfectivo As New Movimiento_Cuenta_Banco_BE
    ''' <summary>
    ''' Movement for the cheque amount into the fixed bank "000", account "003".
    ''' </summary>
    Dim BEMovCheques As New Movimiento_Cuenta_Banco_BE
    Dim voucher As New Voucher_BE
    ''' <summary>
    ''' Advance balance found for the seller. txtAnticipos_EditValueChanged puts it back into
    ''' txtSaldo whenever the advance returns to zero.
    ''' </summary>
    Dim saldo_afavor As Decimal
    ''' <summary>
    ''' True only while inicio is loading a saved record.
    ''' </summary>
    Dim edicion As Boolean
    ''' <summary>
    ''' Set by prepara before it calls grabarVoucher, which copies it into the voucher and every
    ''' detail line.
    ''' </summary>
    Dim GlosaLiquidacion As String
    ''' <summary>
    ''' Taken from the seller row in prepara. grabarVoucher uses it as Analitico on every line, so
    ''' it must be set first.
    ''' </summary>
    Dim DNIVendedor As String


    ''' <summary>
    ''' Zero means a new settlement, and any other value loads that record for editing. It must be
    ''' set before the form loads, because inicio reads it once.
    ''' </summary>
    Public Property Idregistro() As Integer
        Get
            Return _idregistro
        End Get
        Set(ByVal value As Integer)
            _idregistro = value
        End Set
    End Property
    ''' <summary>
    ''' Read only by the edit branch of inicio to preselect the order combo.
    ''' </summary>
    Public Property Iddistribucion() As Integer
        Get
            Return _iddistribucion
        End Get
        Set(ByVal value As Integer)
            _iddistribucion = value
        End Set
    End Property

    Public Property Idvendedor() As Integer
        Get
            Return _idvendedor
        End Get
        Set(ByVal value As Integer)
            _idvendedor = value
        End Set
    End Property

    ''' <summary>
    ''' Fills the lookups, then branches on Idregistro. Any exception is shown as an alert and
    ''' leaves the form partly loaded.
    ''' </summary>
    Sub inicio()
        Try


            TBCajas = Cuenta_Banco_BL.Lista_CB("")
            TBMonedas = TelviZo.BusinessLogic.Varios_BL.Lista_CB_Monedas("")
            cboMonedas.DataSource = TBMonedas

            TBClientes = Persona_BL.Listar_Todos(1, "")
            cboClientes.DataSource = TBClientes
            contador = 0

            ' Numbering starts at 1, so a selected caja always has a positive value, which valida
            ' requires.
            For Each row As DataRow In TBCajas.Rows
                contador = contador + 1
                row("indice") = contador
            Next
            cbCaja.Properties.DataSource = TBCajas
            cbCaja.ItemIndex = 0
            ' A new record defaults the date to now and disables printing. Printing is only
            ' offered for saved records, whose BE was loaded here.
            If Idregistro = 0 Then
                deFechaEmision.EditValue = Now
                edicion = False
                ' A new record asks for the cheques of distribution 0; btnAgregar then adds rows
                ' to whatever table comes back.
                TBCheques = OrdenDistribucion_BL.chequesRecibios(0)
                btnImprimir.Enabled = False
            Else
                edicion = True
                btnImprimir.Enabled = True
                BE = OrdenDistribucion_BL.obtenerCabecera(Idregistro)
                cboVendedor.Codigo = BE.Idvendedor
                cboOrdenDistribucion.Codigo = Iddistribucion
                deFechaEmision.EditValue = BE.Fecha_liquidacion
                ' Each movement is reloaded from the bank, account and id triple kept on the
                ' header. The header's id is then replaced by the loaded Movimiento, and the same
                ' entity objects are passed again when saving.
                BEMovEfectivo = Movimiento_Cuenta_Banco_BL.Obtener_Cabecera(BE.Codigo_banco, BE.Cuenta_banco, BE.Idmovimiento)
                BE.Idmovimiento = BEMovEfectivo.Movimiento
                BEMovCheques = Movimiento_Cuenta_Banco_BL.Obtener_Cabecera(BE.Codigo_banco_cheques, BE.Cuenta_banco_cheques, BE.Idmovimiento_cheques)
                BE.Idmovimiento_cheques = BEMovCheques.Movimiento
                TBCheques = OrdenDistribucion_BL.chequesRecibios(BE.Iddistribucion)
                txtAnticipos.EditValue = BE.Importe_anticipo
                txtTotalNoEfectivo.EditValue = BE.Total_noefectivo
                txtTotalEfectivo.EditValue = BE.Total_efectivo
                BEVou.IdVoucher = BE.Idvoucher_liquidacion
                ' Selects the caja whose bank and account match the header. If none matches,
                ' cbCaja keeps the first item chosen above.
                For Each row As DataRow In TBCajas.Rows
                    If row("codigo_banco") = BE.Codigo_banco And row("cuenta_banco") = BE.Cuenta_banco Then
                        cbCaja.EditValue = row("indice")
                        Exit For
                    End If
                Next
                edicion = False

            End If

            ' Bound after the branch, so the grid shows whichever cheque table was loaded.
            GridControl1.DataSource = TBCheques


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub LiquidacionCaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call inicio()

    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        grabar()
    End Sub

    ''' <summary>
    ''' valida shows its own alerts and blocks the save. prepara rethrows any failure, which the
    ''' Catch here shows. On success the form closes; on a False result it stays open. Both branches
    ''' pass the same four entities.
    ''' </summary>
    Sub grabar()
        Try
            If valida() Then
                prepara()
                If Idregistro = 0 Then
                    If OrdenDistribucion_BL.actualizaCajaActualizaBanco(BE, BEMovEfectivo, BEMovCheques, BEVou) Then
                        AlertControl1.Show(Me, "Éxito", "Se guardo el ingreso a la caja " & cbCaja.Text, "", My.Resources.accept)
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", "", My.Resources.problema)
                    End If

                Else
                    If OrdenDistribucion_BL.actualizaCajaActualizaBanco(BE, BEMovEfectivo, BEMovCheques, BEVou) Then
                        AlertControl1.Show(Me, "Éxito", "Se guardo el ingreso a la caja " & cbCaja.Text, "", My.Resources.accept)
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", "", My.Resources.problema)
                    End If
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' The order is header, cash movement, cheque movement, cheque list, and last the voucher. The
    ''' voucher reads the header's bank and account and the gloss set here.
    ''' </summary>
    Sub prepara()
        Try
            Dim oCheque As OrdenDistribucion_BE.ChequesBE
            Dim lcheques As New List(Of OrdenDistribucion_BE.ChequesBE)
            ' With an order description "1501" and a seller "X", the gloss is "LIQUIDACIÓN N° OD
            ' 1501 POR  X", with two spaces before the seller.
            GlosaLiquidacion = "LIQUIDACIÓN N° OD " & cboOrdenDistribucion.Descripcion & " POR  " & cboVendedor.Descripcion
            ' Reads the first row of the seller combo's table as the chosen seller. The same row
            ' supplies idpersona for the movements and the voucher lines.
            DNIVendedor = cboVendedor.Tabla.Rows(0).Item("documento_identidad")
            ' Text box values are assigned directly to the header, while the movement amounts
            ' below go through Val.
            BE.Total_efectivo = txtTotalEfectivo.EditValue
            BE.Total_noefectivo = txtTotalNoEfectivo.EditValue
            BE.Por_rendir = txtPorRendir.EditValue
            BE.Iddistribucion = cboOrdenDistribucion.Codigo
            BE.Idauditoria = idauditoria
            BE.Caja = cbCaja.Text

            BE.Importe_anticipo = txtAnticipos.EditValue
            BE.Fecha_liquidacion = deFechaEmision.EditValue

            BEMovEfectivo.Automatico = "S"
            BEMovEfectivo.Fecha = Now
            BEMovEfectivo.Ingreso_Egreso = "I"
            ' The cash movement carries cash alone, while the cheque movement below
            ' carries non-cash alone. For example, 500 cash and 200 in cheques give 500 here and
            ' 200 there.
            BEMovEfectivo.Importe = Val(txtTotalEfectivo.EditValue)


            ' This idpersona value is replaced below by cboVendedor.Codigo, so the cash movement
            ' is saved with the combo code.
            BEMovEfectivo.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")
            BEMovEfectivo.Descripcion = GlosaLiquidacion
            BEMovEfectivo.Tipo_Persona = 1
            BEMovEfectivo.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
            BEMovEfectivo.Responsable = cboVendedor.Descripcion



            ' Maps the chosen indice back to the caja's bank and account. If no row matches, the
            ' movement keeps the values it already had.
            For Each row As DataRow In TBCajas.Rows
                If row("indice") = cbCaja.EditValue Then
                    BEMovEfectivo.Cuenta_Banco = row("cuenta_banco")
                    BEMovEfectivo.Codigo_Banco = row("codigo_banco")
                    Exit For
                End If
            Next

            ' Copied to the header so that grabarVoucher looks up the same cash account for the
            ' first voucher line.
            BE.Cuenta_banco = BEMovEfectivo.Cuenta_Banco
            BE.Codigo_banco = BEMovEfectivo.Codigo_Banco
            BEMovEfectivo.IdPersona = cboVendedor.Codigo
            BEMovEfectivo.Codigo_Concepto_Movimiento = "05"


            BEMovCheques.Automatico = "S"
            BEMovCheques.Fecha = Now
            BEMovCheques.Ingreso_Egreso = "I"
            BEMovCheques.Importe = Val(txtTotalNoEfectivo.EditValue)
            ' This fixed account "003" in bank "000" is the same pair grabarVoucher passes to
            ' Obtener_Detalles for the non-cash line.
            BEMovCheques.Cuenta_Banco = "003"
            BEMovCheques.Codigo_Banco = "000"
            BEMovCheques.Codigo_Concepto_Movimiento = "05"

            BEMovCheques.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")
            BEMovCheques.Descripcion = GlosaLiquidacion
            BEMovCheques.Tipo_Persona = 1
            BEMovCheques.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
            BEMovCheques.Responsable = cboVendedor.Descripcion

            BE.Cuenta_banco_cheques = BEMovCheques.Cuenta_Banco
            BE.Codigo_banco_cheques = BEMovCheques.Codigo_Banco
            ' Commits pending row states first, so deleted rows are gone before the loop reads the
            ' table.
            TBCheques.AcceptChanges()
            ' Each grid row becomes one cheque. A null currency defaults to "01" and a null
            ' deferral flag to "N". The other columns have no null check, so a DBNull there makes
            ' the conversion throw, which aborts the save through the Catch.
            For Each row As DataRow In TBCheques.Rows
                oCheque = New OrdenDistribucion_BE.ChequesBE
                oCheque.Banco = row("banco")
                oCheque.Fecha_emision = row("fecha_emision")
                oCheque.Fecha_pago = row("fecha_pago")
                oCheque.Codigo_moneda = IIf(IsDBNull(row("codigo_moneda")), "01", row("codigo_moneda"))
                oCheque.Flag_diferido = IIf(IsDBNull(row("flag_diferido")), "N", row("flag_diferido"))
                oCheque.Idpersona = row("idpersona")
                oCheque.Importe = row("importe")
                lcheques.Add(oCheque)
            Next
            BE.Cheques = lcheques

            ' Called last because it depends on GlosaLiquidacion, DNIVendedor and BE's bank and
            ' account, all set above.
            grabarVoucher()
        Catch ex As Exception
            ' Only the message is kept; grabar catches this and shows it.
            Throw New Exception(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Every check runs even after one fails, so several alerts can appear together. For example,
    ''' cash 800 plus advances 300 exceeds a total of 1000 and is rejected. Zero cash passes, and
    ''' only negative cash is refused.
    ''' </summary>
    Function valida() As Boolean
        valida = True
        If Val(txtTotalEfectivo.EditValue) + Val(txtAnticipos.EditValue) > Val(txtTotalLiquidacion.EditValue) Then
            AlertControl1.Show(Me, "Proceso denegado", "La suma de los importes son mayores al saldo a rendir", "", My.Resources.problema)
            valida = False
        End If

        If Val(txtTotalEfectivo.EditValue) < 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar un importe", "", My.Resources.problema)
            txtTotalEfectivo.Focus()
            valida = False
        End If
        If Val(cbCaja.EditValue) <= 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una caja.", "", My.Resources.problema)
            cbCaja.Focus()
            valida = False
        End If

        ' A zero exchange rate is refused here. grabarVoucher divides every soles amount by this
        ' rate, and it only runs after this check has passed.
        If (Tipo_Cambio_BL.Obtener_TC_Venta("02", Now) = 0) Then
            AlertControl1.Show(Me, "Denegado", "No se encontro el Tipo de Cambio. Por favor de coordine con el área de Finanzas.", "", My.Resources.problema)
            valida = False
        End If
    End Function

    Private Sub txtTotalEfectivo_EditValueChanged(sender As Object, e As EventArgs)
        actualiza_saldos()

    End Sub
    ''' <summary>
    ''' Pending = total settlement − cash − non-cash − advances. For example, 1000 − 500 − 200 − 100
    ''' = 200.
    ''' </summary>
    Sub actualiza_saldos()
        ' The two EditValues are subtracted before Val is applied, and the advance on a later line
        ' is subtracted without Val.
        por_rendir = Val(txtTotalLiquidacion.EditValue - txtTotalEfectivo.EditValue)
        por_rendir = por_rendir - Val(txtTotalNoEfectivo.EditValue)
        por_rendir = por_rendir - txtAnticipos.EditValue
        txtPorRendir.EditValue = por_rendir

    End Sub
    Private Sub txtTotalNoEfectivo_EditValueChanged(sender As Object, e As EventArgs)
        actualiza_saldos()
    End Sub

    ''' <summary>
    ''' Runs when an order is picked. The settlement total is the order's sales with codigo_forpag
    ''' "001" or "003", plus the soles amounts of all its movements.
    ''' </summary>
    Private Sub cboOrdenDistribucion_Actualizado(Valor As String) Handles cboOrdenDistribucion.Actualizado
        If Val(cboOrdenDistribucion.Codigo) <> 0 Then
            Dim dtLiquidacion As New DataTable
            Dim dtMovEfectivo As New DataTable
            Dim dtAnticipo As New DataTable
            Dim total_movimientos As Decimal

            total_efectivo = 0
            idauditoria = cboOrdenDistribucion.Tabla.Rows(0).Item("idauditoria")
            ' The order code is joined directly into the filter text passed to liquidacionVentas.
            filtro = " a.iddistribucion=" & cboOrdenDistribucion.Codigo
            dtLiquidacion = Documento_Transaccion_BL.liquidacionVentas(filtro)
            dtMovEfectivo = Documento_Transaccion_BL.ListaTodosMovimientosPorOD(cboOrdenDistribucion.Codigo)
            ' total_movimientos starts at zero because it is a fresh local Decimal, and it adds
            ' importe_soles from every movement of the order.
            For Each row As DataRow In dtMovEfectivo.Rows
                total_movimientos = total_movimientos + row("importe_soles")
            Next
            dtAnticipo = FormaPagoBL.listarTodos
            Dim fp_anticipo As String = ""
            For Each row As DataRow In dtAnticipo.Select("flag_credito='S'")
                fp_anticipo = row("codigo_forpag")
            Next
            ' For example, "001" rows of 600, "003" rows of 150 and movements of 50 give 800.
            For Each row As DataRow In dtLiquidacion.Select("codigo_forpag='001'")
                total_efectivo = total_efectivo + row("importe_total_soles")
            Next
            For Each row As DataRow In dtLiquidacion.Select("codigo_forpag='003'")
                total_efectivo = total_efectivo + row("importe_total_soles")
            Next
            total_efectivo = total_efectivo + total_movimientos
            ' Pending starts equal to the total and only drops once the amounts are typed in and
            ' actualiza_saldos runs.
            txtTotalLiquidacion.EditValue = Format(total_efectivo, "0.00")
            txtPorRendir.EditValue = Format(total_efectivo, "0.00")

        End If
    End Sub

    Private Sub cboVendedor_Actualizado(Valor As String)


        If Val(cboVendedor.Codigo) <> 0 Or cboVendedor.Codigo <> Nothing Then
            cboOrdenDistribucion.Filtro = "a.idvendedor=" & cboVendedor.Codigo & " and a.codigo_estado='06'" 'Actualizado


        End If
    End Sub

    Private Sub cboVendedor_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnSalir2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir2.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' A new cheque defaults to today, currency "01", not deferred and amount 0, so the non-cash
    ''' total does not change until its amount is edited.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Dim row As DataRow = TBCheques.NewRow()
        row("flag_diferido") = "N"
        row("fecha_emision") = Now
        row("fecha_pago") = Now
        row("importe") = 0
        row("codigo_moneda") = "01"
        TBCheques.Rows.Add(row)
        TBCheques.AcceptChanges()
        GridControl1.Update()
        TBCheques.AcceptChanges()

    End Sub

    ''' <summary>
    ''' A date in the focused row's emission cell is taken as proof that a row is focused. After
    ''' confirmation, every selected row is deleted and the non-cash total is summed again.
    ''' </summary>
    Private Sub btnElimina_Click(sender As Object, e As EventArgs) Handles btnElimina.Click
        If IsDate(GridView1.GetFocusedRowCellValue("fecha_emision")) = True Then
            Dim msg As Mensaje_Confirmacion = New Mensaje_Confirmacion
            msg.Titulo = "Cheques"
            msg.Mensaje = "¿Esta seguro de eliminar el cheque seleccionado?"
            msg.ShowDialog()
            If msg.Respuesta Then
                GridView1.DeleteSelectedRows()
                TBCheques.AcceptChanges()
                actualizaNoEfectivo()
                AlertControl1.Show(Me, "Éxito", "Se elimino el egistro.", "", My.Resources.accept)
            End If

        Else
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar una registro.", "", My.Resources.problema)
        End If
    End Sub

    Private Sub cboClientes_EditValueChanged(sender As Object, e As EventArgs) Handles cboClientes.EditValueChanged
    End Sub

    ''' <summary>
    ''' Only edits to "importe" change the total. AcceptChanges runs after every cell edit.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column.FieldName = "importe" Then
            actualizaNoEfectivo()
        End If
        TBCheques.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Resets the total to 0 and adds each cheque amount. Each assignment fires
    ''' txtTotalNoEfectivo's change handler, so pending is recomputed at every step. Cheques of 100
    ''' and 250 give 350.
    ''' </summary>
    Sub actualizaNoEfectivo()
        txtTotalNoEfectivo.EditValue = 0
        For Each row As DataRow In TBCheques.Rows
            txtTotalNoEfectivo.EditValue += row("importe")
        Next
    End Sub

    ''' <summary>
    ''' Looks up the seller's advance balance for the year of the emission date, account "122" and
    ''' the seller's identity number. The date box must already hold a date, which inicio sets for
    ''' new records. It then limits the order combo to this seller.
    ''' </summary>
    Private Sub cboVendedor_Actualizado1(Valor As String) Handles cboVendedor.Actualizado

        If Val(cboVendedor.Codigo) > 0 Then
            Dim fechab As Date
            fechab = New Date
            fechab = deFechaEmision.EditValue

            saldo_afavor = Voucher_BL.buscarSaldoAnticipo(fechab.Year, "122", Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0).Item("idPersona"), "numero_identidad", ""))
            txtSaldo.EditValue = saldo_afavor
            cboOrdenDistribucion.Filtro = "a.idvendedor=" & cboVendedor.Codigo
        End If
    End Sub

    ''' <summary>
    ''' If cash plus advances exceeds the total, it only shows an alert: the value stays and pending
    ''' is not updated.
    ''' </summary>
    Private Sub txtTotalEfectivo_EditValueChanged_1(sender As Object, e As EventArgs) Handles txtTotalEfectivo.EditValueChanged
        If Val(txtTotalEfectivo.EditValue) + Val(txtAnticipos.EditValue) > Val(txtTotalLiquidacion.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "La suma de los importes son mayores al saldo a rendir", "", My.Resources.problema)
        Else
            actualiza_saldos()
        End If

    End Sub
    ''' <summary>
    ''' Builds the voucher in soles. Debit lines are the caja account for cash, an optional advance
    ''' line, the non-cash account, and an optional pending line to "141". The credit is the
    ''' settlement total. With 1000 split as 500 cash, 100 advance, 200 cheques and 200 pending, the
    ''' debits equal the 1000 credit, as actualiza_saldos keeps them.
    ''' </summary>
    Public Sub grabarVoucher()
            ' Year, month and date come from the current clock, not from the emission date.
            BEVou.Anio = Now.Year
            BEVou.Mes = Now.Month
            BEVou.Codigo_Libro = "022"
            BEVou.Fecha = Now
            BEVou.Glosa = GlosaLiquidacion
            ' Read once here. Every line's dollar amount is its soles amount divided by this rate;
            ' 350 soles at 3.5 gives 100.
            BEVou.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
            BEVou.Flag_Automatico = "S"
            BEVou.Codigo_Moneda = "01"
            BEVou.Moneda = "S"

            Dim item As Integer = 0
            Dim lDetalle As New List(Of Voucher_BE.DetalleBE)
            Dim CB As New Cuenta_Banco_BE.DetalleBE
            Dim Importe As Decimal = Val(txtTotalEfectivo.EditValue) + Val(txtTotalNoEfectivo.EditValue)

            Dim sinImpuesto As Decimal = Decimal.Zero
            Dim conImpuesto As Decimal = Decimal.Zero


            Dim total As Decimal = Importe

            '-----------------------------------CONTRA-CUENTA-----------------------------------------------------------
            item = item + 1
            ' Secuencia grows only when a line is added, so the numbers stay consecutive when
            ' optional lines are skipped.
            Dim oVoucher_Detalle As New Voucher_BE.DetalleBE
            oVoucher_Detalle.Secuencia = item

            ' Uses the bank and account that prepara stored on BE from the chosen caja.
            CB = Cuenta_Banco_BL.Obtener_Detalles(BE.Codigo_banco, BE.Cuenta_banco, 1)
            'cuenta: efectivo
            oVoucher_Detalle.Cuenta = CB.Cuenta
            oVoucher_Detalle.Partida = ""
            oVoucher_Detalle.Codigo_Concepto = 0
            oVoucher_Detalle.Tipo_Persona = 1
            oVoucher_Detalle.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")
            oVoucher_Detalle.Glosa = GlosaLiquidacion
            oVoucher_Detalle.Codigo_Documento = ""
            oVoucher_Detalle.Documento = ""
            oVoucher_Detalle.Centro_Costo = ""
            oVoucher_Detalle.DH = "D"
            oVoucher_Detalle.Analitico = DNIVendedor
            oVoucher_Detalle.Fecha = Now
            oVoucher_Detalle.Fecha_Vencimiento = Nothing

            oVoucher_Detalle.Flag_Inafecto = "S"
            oVoucher_Detalle.Flag_Afecto = "N"


            oVoucher_Detalle.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
            oVoucher_Detalle.Codigo_Moneda = BEVou.Codigo_Moneda
            oVoucher_Detalle.Moneda = BEVou.Moneda

            ' This line takes the text box value directly, while the other lines pass theirs
            ' through Val.
            oVoucher_Detalle.Importe_Soles = txtTotalEfectivo.EditValue
            oVoucher_Detalle.Importe_Dolares = txtTotalEfectivo.EditValue / BEVou.Tipo_Cambio

            lDetalle.Add(oVoucher_Detalle)

            '-----------------------Anticipo--------------------------
            If Val(txtAnticipos.EditValue) <> 0 Then
                ' Added only when the advance is nonzero. Its account is looked up by name for the
                ' current year.
                item = item + 1
                oVoucher_Detalle = New Voucher_BE.DetalleBE
                oVoucher_Detalle.Secuencia = item
                oVoucher_Detalle.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("COBRANZA ANTICIPADA MN", Now.Year)
                oVoucher_Detalle.Partida = ""
                oVoucher_Detalle.Codigo_Concepto = 0
                oVoucher_Detalle.Tipo_Persona = 1

                oVoucher_Detalle.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")

                oVoucher_Detalle.Glosa = GlosaLiquidacion
                oVoucher_Detalle.Codigo_Documento = ""
                oVoucher_Detalle.Documento = ""
                oVoucher_Detalle.Centro_Costo = ""
                oVoucher_Detalle.DH = "D"

                oVoucher_Detalle.Analitico = DNIVendedor


                oVoucher_Detalle.Fecha = Now
                oVoucher_Detalle.Fecha_Vencimiento = Nothing
                oVoucher_Detalle.Flag_Inafecto = "S"
                oVoucher_Detalle.Flag_Afecto = "N"

                oVoucher_Detalle.Tipo_Cambio = BEVou.Tipo_Cambio
                oVoucher_Detalle.Codigo_Moneda = BEVou.Codigo_Moneda
                oVoucher_Detalle.Moneda = BEVou.Moneda


                oVoucher_Detalle.Importe_Soles = Val(txtAnticipos.EditValue)
                oVoucher_Detalle.Importe_Dolares = Val(txtAnticipos.EditValue) / BEVou.Tipo_Cambio
                lDetalle.Add(oVoucher_Detalle)


            End If
            '-----------------------------------NO EFECTIVO-----------------------------------------------------------
            item = item + 1


            oVoucher_Detalle = New Voucher_BE.DetalleBE
            oVoucher_Detalle.Secuencia = item

            ' The non-cash line is always added, even when its amount is zero.
            CB = Cuenta_Banco_BL.Obtener_Detalles("000", "003", 1)
            oVoucher_Detalle.Cuenta = CB.Cuenta
            oVoucher_Detalle.Partida = ""
            oVoucher_Detalle.Codigo_Concepto = 0
            oVoucher_Detalle.Tipo_Persona = 1
            oVoucher_Detalle.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")
            oVoucher_Detalle.Glosa = GlosaLiquidacion
            oVoucher_Detalle.Codigo_Documento = ""
            oVoucher_Detalle.Documento = ""
            oVoucher_Detalle.Centro_Costo = ""
            oVoucher_Detalle.DH = "D"
            oVoucher_Detalle.Analitico = DNIVendedor
            oVoucher_Detalle.Fecha = Now
            oVoucher_Detalle.Fecha_Vencimiento = Nothing

            oVoucher_Detalle.Flag_Inafecto = "S"
            oVoucher_Detalle.Flag_Afecto = "N"

            ' calculo en moneda nacional
            oVoucher_Detalle.Tipo_Cambio = BEVou.Tipo_Cambio
            oVoucher_Detalle.Codigo_Moneda = BEVou.Codigo_Moneda
            oVoucher_Detalle.Moneda = BEVou.Moneda

            oVoucher_Detalle.Importe_Soles = Val(txtTotalNoEfectivo.EditValue)
            oVoucher_Detalle.Importe_Dolares = Val(txtTotalNoEfectivo.EditValue) / BEVou.Tipo_Cambio

            lDetalle.Add(oVoucher_Detalle)

            ' Added only when pending is nonzero. A negative pending amount becomes a negative
            ' debit.
            If Val(txtPorRendir.EditValue) <> 0 Then
                item = item + 1
                oVoucher_Detalle = New Voucher_BE.DetalleBE
                oVoucher_Detalle.Secuencia = item

                oVoucher_Detalle.Cuenta = "141"
                oVoucher_Detalle.Partida = ""
                oVoucher_Detalle.Codigo_Concepto = 0
                oVoucher_Detalle.Tipo_Persona = 1
                oVoucher_Detalle.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")
                oVoucher_Detalle.Glosa = GlosaLiquidacion

                oVoucher_Detalle.Codigo_Documento = ""
                oVoucher_Detalle.Documento = ""
                oVoucher_Detalle.Centro_Costo = ""
                oVoucher_Detalle.DH = "D"
                oVoucher_Detalle.Analitico = DNIVendedor
                oVoucher_Detalle.Fecha = Now
                oVoucher_Detalle.Fecha_Vencimiento = Nothing

                oVoucher_Detalle.Flag_Inafecto = "S"
                oVoucher_Detalle.Flag_Afecto = "N"


                oVoucher_Detalle.Tipo_Cambio = BEVou.Tipo_Cambio
                oVoucher_Detalle.Codigo_Moneda = BEVou.Codigo_Moneda
                oVoucher_Detalle.Moneda = BEVou.Moneda

                oVoucher_Detalle.Importe_Soles = txtPorRendir.EditValue
                oVoucher_Detalle.Importe_Dolares = txtPorRendir.EditValue / BEVou.Tipo_Cambio
                lDetalle.Add(oVoucher_Detalle)
            End If

            item = item + 1
            oVoucher_Detalle = New Voucher_BE.DetalleBE
            oVoucher_Detalle.Secuencia = item


            ' The only credit ("H") line. It carries the full settlement total, so it balances the
            ' debit lines above.
            oVoucher_Detalle.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR MN", Now.Year)
            oVoucher_Detalle.Partida = ""
            oVoucher_Detalle.Codigo_Concepto = 0
            oVoucher_Detalle.Tipo_Persona = 1
            oVoucher_Detalle.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")
            oVoucher_Detalle.Glosa = GlosaLiquidacion
            oVoucher_Detalle.Codigo_Documento = ""
            oVoucher_Detalle.Documento = ""
            oVoucher_Detalle.Centro_Costo = ""
            oVoucher_Detalle.DH = "H"
            oVoucher_Detalle.Analitico = DNIVendedor

            oVoucher_Detalle.Fecha = Now
            oVoucher_Detalle.Fecha_Vencimiento = Nothing
            oVoucher_Detalle.Flag_Inafecto = "S"
            oVoucher_Detalle.Flag_Afecto = "N"


            oVoucher_Detalle.Tipo_Cambio = BEVou.Tipo_Cambio
            oVoucher_Detalle.Codigo_Moneda = BEVou.Codigo_Moneda
            oVoucher_Detalle.Moneda = BEVou.Moneda

            oVoucher_Detalle.Importe_Soles = txtTotalLiquidacion.EditValue
            oVoucher_Detalle.Importe_Dolares = txtTotalLiquidacion.EditValue / BEVou.Tipo_Cambio
            lDetalle.Add(oVoucher_Detalle)
            ' Replaces any detail list the voucher held before.
            BEVou.Detalles = lDetalle

    End Sub
    ''' <summary>
    ''' The IsInitializing guard skips the logic during form setup. When the total would be
    ''' exceeded, only the alert shows and pending is left unchanged.
    ''' </summary>
    Private Sub txtAnticipos_EditValueChanged(sender As Object, e As EventArgs) Handles txtAnticipos.EditValueChanged
        If IsInitializing Then Exit Sub
        If Val(txtTotalEfectivo.EditValue) + Val(txtAnticipos.EditValue) > Val(txtTotalLiquidacion.EditValue) Then
            AlertControl1.Show(Me, "Proceso denegado", "La suma de los importes son mayores al saldo a rendir", "", My.Resources.problema)
        Else
            ' Once the advance is cleared, the seller's balance is shown in txtSaldo again.
            If txtAnticipos.EditValue = 0 Then
                txtSaldo.EditValue = saldo_afavor
            Else

            End If
            actualiza_saldos()

        End If
    End Sub

    Private Sub txtTotalNoEfectivo_EditValueChanged_1(sender As Object, e As EventArgs) Handles txtTotalNoEfectivo.EditValueChanged
        actualiza_saldos()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub
    ''' <summary>
    ''' Writes a 40-column text ticket named after a random number under the configured print path,
    ''' then sends it to the print command. The cheque header is printed once, before the first
    ''' cheque.
    ''' </summary>
    Sub imprimir()
        Try
            Dim i As Integer = 40
            Dim oVendedor As Persona_BE
            Dim archivo As String
            ' Rnd gives a value from 0 up to but not including 1, so each call builds a different
            ' file name in the configured folder.
            archivo = Configuration.ConfigurationManager.AppSettings.Item("ruta_impresion_pos") & Rnd() & ".txt"
            Using objReader As StreamWriter = File.CreateText(archivo)
            objReader.WriteLine(Chr(27) & "!" & Chr(17))
            objReader.WriteLine(Definiciones.Centrar_Impresion("LIQUIDACION DE CAJA", i))
            objReader.WriteLine(Chr(27) & "@")

            objReader.WriteLine(("OD : " & cboOrdenDistribucion.Codigo).PadRight(i))
            ' Uses the loaded header's date. Printing is only enabled for saved records, where
            ' inicio filled BE.
            objReader.WriteLine(("Fecha Emision : " & BE.Fecha_liquidacion).PadRight(i))
            objReader.WriteLine(("Vendedor : " & cboVendedor.Descripcion).PadRight(i))
            objReader.WriteLine(("Caja : " & cbCaja.Text).PadRight(i))
            objReader.WriteLine(Chr(8) & Chr(8))


            objReader.WriteLine(("Total Liquidacion : " & txtTotalLiquidacion.EditValue).PadRight(i))
            objReader.WriteLine(("Total Efectivo : " & txtTotalEfectivo.EditValue).PadRight(i))
            objReader.WriteLine(("Total Anticipo : " & txtAnticipos.EditValue).PadRight(i))
            objReader.WriteLine(("Total No Efectivo : " & txtTotalNoEfectivo.EditValue).PadRight(i))
            objReader.WriteLine(("Por rendir : " & txtPorRendir.EditValue).PadRight(i))

            Dim flagCab As Boolean = True
            For Each row As DataRow In TBCheques.Rows
                If flagCab = True Then
                    objReader.WriteLine(Chr(8) & Chr(8))
                    objReader.WriteLine("=======================================".PadRight(i))
                    objReader.WriteLine(Chr(8) & Chr(8))
                    objReader.WriteLine(Definiciones.Centrar_Impresion("CHEQUES", i))
                    objReader.WriteLine(Chr(8) & Chr(8))
                    objReader.WriteLine("=======================================".PadRight(i))

                    objReader.WriteLine(Chr(8) & Chr(8))
                    flagCab = False
                End If

                ' The client name for each cheque is looked up by the cheque's idpersona, one call
                ' per row.
                oVendedor = New Persona_BE
                oVendedor = Persona_BL.Obtener(row("idpersona"))
                objReader.WriteLine("Cliente : ".PadRight(i))
                objReader.WriteLine(oVendedor.Persona.PadRight(i))
                objReader.WriteLine(("Banco : " & row("banco")).PadRight(i))
                objReader.WriteLine(("Importe: " & row("importe")).PadRight(i))
                objReader.WriteLine(Chr(8) & Chr(8))
            Next

            objReader.WriteLine(Chr(8) & Chr(8))
            ' The cashier name comes from the "usuario" app setting, not from the form.
            objReader.WriteLine(("Cajero(a) : " & ConfigurationManager.AppSettings.Item("usuario")).PadRight(i))
            objReader.WriteLine(Now.ToString().PadRight(i))
            objReader.WriteLine(Chr(27) & "d" & Chr(8))
            objReader.WriteLine(Chr(27) & "i")
            ' Closes the writer before the print command reads the file; the Using block disposes
            ' it again.
            objReader.Close()
            End Using
            ' Shell returns without waiting for the print command to finish. The pause then blocks
            ' the form for 3 seconds. Any exception in this method is caught and shown
            ' to the user.
            Shell("print /d:\\localhost\bematech """ & archivo & """", AppWinStyle.Hide)
            Threading.Thread.Sleep(3000)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
