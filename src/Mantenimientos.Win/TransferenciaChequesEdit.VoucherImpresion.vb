' Turns a cheque transfer into an automatic accounting voucher, prints the transfer with its
' voucher summary, opens the voucher's entry window, and keeps the transferred amount in step with
' the cheques ticked in the grid. Grabar_Voucher reads the transfer held in BE and fills BE_Vou
' with a header and its detail lines, so BE and IdVoucher must already hold the transfer before it
' runs. Imprimir instead reads the form's controls and the bank-account table TB_Banco_Cuenta.
' Ver_Asiento and Imprimir only act once _Id_Registro and IdVoucher are positive. Every public
' method catches its own errors and shows them in AlertControl1 instead of rethrowing.
Imports System.Configuration

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraReports.UI

Imports Reportes.Win

Partial Public Class TransferenciaChequesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the voucher as a debit to the destination bank account for Importe_Destino and a
    ''' credit to the origin account for Importe. Each line carries the amount in both currencies:
    ''' its own currency is the amount rounded through Format "n", and the other is derived with the
    ''' voucher's Tipo_Cambio. A third line is added when that rounding leaves the two sides unequal
    ''' in one currency.
    ''' </summary>
    Public Sub Grabar_Voucher()

        ' Cab totals collect the origin (credit) line and Det totals the destination (debit) line.
        ' The block that adds the third line compares them pairwise to find a rounding gap.
        Dim Importe_Soles_Cab_Acumulador As Decimal
        Dim Importe_Dolares_Cab_Acumulador As Decimal
        Dim Importe_Soles_Det_Acumulador As Decimal
        Dim Importe_Dolares_Det_Acumulador As Decimal

        Dim Secuencia As Integer
        Dim BE_DET As Voucher_BE.DetalleBE
        Dim LISTA_DET As List(Of Voucher_BE.DetalleBE)

        Try

            Importe_Soles_Det_Acumulador = 0
            Importe_Dolares_Det_Acumulador = 0
            Importe_Soles_Cab_Acumulador = 0
            Importe_Dolares_Cab_Acumulador = 0

            ' The audit id is taken from the voucher already linked to this transfer, so the
            ' rebuilt voucher keeps that voucher's id and audit record.
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(IdVoucher)
            BE_Vou.IdVoucher = IdVoucher

            '-----------------------------------------
            BE_Vou.Anio = BE.Fecha.Year
            BE_Vou.Mes = BE.Fecha.Month

            ' Ver_Asiento reads the same setting, so the entry window opens in the book this
            ' voucher is written to.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_transferencia")
            BE_Vou.Fecha = BE.Fecha

            BE_Vou.Glosa = BE.Glosa

            BE_Vou.Tipo_Cambio = BE.Tipo_Cambio

            BE_Vou.Flag_Automatico = "S"

            BE_Vou.Codigo_Moneda = BE.Codigo_Moneda

            ' Only code "01" maps to "S"; any other currency code, including an empty one, is
            ' stored as "$".
            If BE.Codigo_Moneda = "01" Then
                BE_Vou.Moneda = "S"
            Else
                BE_Vou.Moneda = "$"
            End If

            Secuencia = 0
            LISTA_DET = New List(Of Voucher_BE.DetalleBE)

            '=========================================
            Secuencia = Secuencia + 1

            BE_DET = New Voucher_BE.DetalleBE

            BE_DET.Secuencia = Secuencia

            ' The ledger account is looked up from the destination bank and account for the
            ' transfer's year, so each fiscal year can map to a different account.
            BE_DET.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE.Codigo_Banco_Destino, BE.Cuenta_Banco_Destino, BE.Fecha.Year)
            BE_DET.Partida = ""

            BE_DET.Codigo_Concepto = 0
            BE_DET.Tipo_Persona = 0
            BE_DET.IdPersona = 0

            BE_DET.Glosa = BE.Glosa
            BE_DET.Codigo_Documento = BE.Codigo_Documento
            BE_DET.Documento = BE.Documento

            BE_DET.Centro_Costo = ""

            BE_DET.DH = "D"
            BE_DET.Analitico = ""

            BE_DET.Fecha = BE.Fecha

            BE_DET.Fecha_Vencimiento = Nothing

            BE_DET.IdProyecto = 0

            BE_DET.Flag_Inafecto = "S"
            BE_DET.Flag_Afecto = "N"

            BE_DET.Tipo_Cambio = BE_Vou.Tipo_Cambio


            BE_DET.Codigo_Moneda = BE.Codigo_Moneda_Destino

            If BE.Codigo_Moneda_Destino = "01" Then
                BE_DET.Moneda = "S"
            Else
                BE_DET.Moneda = "$"
            End If

            ' The destination currency decides which column holds the typed amount and which is
            ' converted. Soles are divided by the rate and dollars are multiplied by it.
            If BE.Codigo_Moneda_Destino = "01" Then
                BE_DET.Importe_Soles = Format(BE.Importe_Destino, "n")

                ' Example: 350.00 soles at rate 3.50 gives 100.00 dollars. The amount is formatted
                ' and parsed back with CDec first, so the division uses the value as displayed.
                BE_DET.Importe_Dolares =
                    Format(CDec(Format(BE.Importe_Destino, "n")) / BE_Vou.Tipo_Cambio, "n")

                Importe_Soles_Det_Acumulador = Importe_Soles_Det_Acumulador + Format(BE.Importe_Destino, "n")
                Importe_Dolares_Det_Acumulador = Importe_Dolares_Det_Acumulador +
                    Format(CDec(Format(BE.Importe_Destino, "n")) / BE_Vou.Tipo_Cambio, "n")
            Else
                BE_DET.Importe_Soles =
                    Format(CDec(Format(BE.Importe_Destino, "n")) * BE_Vou.Tipo_Cambio, "n")

                BE_DET.Importe_Dolares = Format(BE.Importe_Destino, "n")

                Importe_Soles_Det_Acumulador = Importe_Soles_Det_Acumulador +
                            Format(CDec(Format(BE.Importe_Destino, "n")) * BE_Vou.Tipo_Cambio, "n")
                Importe_Dolares_Det_Acumulador = Importe_Dolares_Det_Acumulador + Format(BE.Importe_Destino, "n")
            End If

            LISTA_DET.Add(BE_DET)

            '=========================================
            Secuencia = Secuencia + 1

            BE_DET = New Voucher_BE.DetalleBE

            BE_DET.Secuencia = Secuencia

            ' The origin account is resolved the same way as the destination one, from the origin
            ' bank and account for the same year.
            BE_DET.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE.Codigo_Banco_Origen, BE.Cuenta_Banco_Origen, BE.Fecha.Year)
            BE_DET.Partida = ""

            BE_DET.Codigo_Concepto = 0
            BE_DET.Tipo_Persona = 0
            BE_DET.IdPersona = 0

            BE_DET.Glosa = BE.Glosa
            BE_DET.Codigo_Documento = BE.Codigo_Documento
            BE_DET.Documento = BE.Documento

            BE_DET.Centro_Costo = ""

            ' The origin side is the credit ("H"), balancing the debit on the destination line.
            BE_DET.DH = "H"
            BE_DET.Analitico = ""

            BE_DET.Fecha = BE.Fecha

            BE_DET.Fecha_Vencimiento = Nothing

            BE_DET.IdProyecto = 0

            BE_DET.Flag_Inafecto = "S"
            BE_DET.Flag_Afecto = "N"

            BE_DET.Tipo_Cambio = BE_Vou.Tipo_Cambio


            BE_DET.Codigo_Moneda = BE.Codigo_Moneda

            If BE.Codigo_Moneda = "01" Then
                BE_DET.Moneda = "S"
            Else
                BE_DET.Moneda = "$"
            End If

            ' Example: origin 1,000.00 soles at 3.50 gives 285.71 dollars. If the destination is
            ' those 285.71 dollars, its soles are 999.985, shown as 999.99. The dollars then
            ' match, but the soles differ by 0.01.
            If BE.Codigo_Moneda = "01" Then
                BE_DET.Importe_Soles = Format(BE.Importe, "n")

                BE_DET.Importe_Dolares =
                    Format(CDec(Format(BE.Importe, "n")) / BE_Vou.Tipo_Cambio, "n")

                Importe_Soles_Cab_Acumulador = Importe_Soles_Cab_Acumulador + Format(BE.Importe, "n")
                Importe_Dolares_Cab_Acumulador = Importe_Dolares_Cab_Acumulador +
                    Format(CDec(Format(BE.Importe, "n")) / BE_Vou.Tipo_Cambio, "n")
            Else
                BE_DET.Importe_Soles =
                    Format(CDec(Format(BE.Importe, "n")) * BE_Vou.Tipo_Cambio, "n")

                BE_DET.Importe_Dolares = Format(BE.Importe, "n")

                Importe_Soles_Cab_Acumulador = Importe_Soles_Cab_Acumulador +
                            Format(CDec(Format(BE.Importe, "n")) * BE_Vou.Tipo_Cambio, "n")
                Importe_Dolares_Cab_Acumulador = Importe_Dolares_Cab_Acumulador + Format(BE.Importe, "n")
            End If

            LISTA_DET.Add(BE_DET)
            '=========================================
            '=========================================
            If Importe_Soles_Det_Acumulador = Importe_Soles_Cab_Acumulador And Importe_Dolares_Det_Acumulador <> Importe_Dolares_Cab_Acumulador Then

                Secuencia = Secuencia + 1

                BE_DET = New Voucher_BE.DetalleBE

                BE_DET.Secuencia = Secuencia

                BE_DET.Partida = ""

                BE_DET.Codigo_Concepto = 0
                BE_DET.Tipo_Persona = 0
                BE_DET.IdPersona = 0

                BE_DET.Glosa = BE.Glosa
                BE_DET.Codigo_Documento = BE.Codigo_Documento
                BE_DET.Documento = BE.Documento

                BE_DET.Centro_Costo = ""

                BE_DET.Analitico = 0

                BE_DET.Fecha = BE.Fecha

                BE_DET.Fecha_Vencimiento = Nothing

                BE_DET.IdProyecto = 0

                BE_DET.Flag_Inafecto = "S"
                BE_DET.Flag_Afecto = "N"

                BE_DET.Tipo_Cambio = BE_Vou.Tipo_Cambio

                BE_DET.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_DET.Moneda = BE_Vou.Moneda

                ' A larger debit total in dollars is credited to the exchange-gain account;
                ' otherwise the shortfall is debited to the exchange-loss account. The soles
                ' column stays 0 because that currency already balances.
                If Importe_Dolares_Det_Acumulador > Importe_Dolares_Cab_Acumulador Then
                    BE_DET.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_DET.DH = "H"
                    BE_DET.Importe_Soles = 0
                    BE_DET.Importe_Dolares = Format(Importe_Dolares_Det_Acumulador - Importe_Dolares_Cab_Acumulador, "n")
                Else
                    BE_DET.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_DET.DH = "D"
                    BE_DET.Importe_Soles = 0
                    BE_DET.Importe_Dolares = Format(Importe_Dolares_Cab_Acumulador - Importe_Dolares_Det_Acumulador, "n")
                End If

                LISTA_DET.Add(BE_DET)

            ElseIf Importe_Dolares_Cab_Acumulador = Importe_Dolares_Det_Acumulador And
                    Importe_Soles_Det_Acumulador <> Importe_Soles_Cab_Acumulador Then

                Secuencia = Secuencia + 1

                BE_DET = New Voucher_BE.DetalleBE

                BE_DET.Secuencia = Secuencia

                BE_DET.Partida = ""

                BE_DET.Codigo_Concepto = 0
                BE_DET.Tipo_Persona = 0
                BE_DET.IdPersona = 0

                BE_DET.Glosa = BE.Glosa
                BE_DET.Codigo_Documento = BE.Codigo_Documento
                BE_DET.Documento = BE.Documento

                BE_DET.Centro_Costo = ""

                BE_DET.Analitico = 0

                BE_DET.Fecha = BE.Fecha

                BE_DET.Fecha_Vencimiento = Nothing

                BE_DET.IdProyecto = 0

                BE_DET.Flag_Inafecto = "S"
                BE_DET.Flag_Afecto = "N"

                BE_DET.Tipo_Cambio = BE_Vou.Tipo_Cambio

                BE_DET.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_DET.Moneda = BE_Vou.Moneda

                ' With the 1,000.00 / 999.99 example, Det is the smaller total, so 0.01 soles are
                ' debited to the loss account and the dollar column is 0.
                If Importe_Soles_Det_Acumulador > Importe_Soles_Cab_Acumulador Then
                    BE_DET.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_DET.DH = "H"
                    BE_DET.Importe_Soles = Format(Importe_Soles_Det_Acumulador - Importe_Soles_Cab_Acumulador, "n")
                    BE_DET.Importe_Dolares = 0
                Else
                    BE_DET.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_DET.DH = "D"
                    BE_DET.Importe_Soles = Format(Importe_Soles_Cab_Acumulador - Importe_Soles_Det_Acumulador, "n")
                    BE_DET.Importe_Dolares = 0
                End If

                LISTA_DET.Add(BE_DET)
            End If

            ' The list is only assigned at the end, so if any step above throws, Detalles keeps
            ' whatever it held before. The header fields may still have been partly overwritten.
            BE_Vou.Detalles = LISTA_DET

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Prints the transfer as two report rows, origin "O" then destination "D", built from the
    ''' current control values rather than from BE. A voucher summary subreport is added when a
    ''' voucher exists.
    ''' </summary>
    Public Sub Imprimir()

        Dim MonedaOrigen As String
        Dim MonedaDestino As String


        Dim DtDet As DataRow

        Dim REP As Rpt_Transferencia

        Dim vAuxiliar As String
        Dim vAuxiliares() As DataRow
        Try

            If _Id_Registro > 0 Then
                MonedaOrigen = ""
                MonedaDestino = ""

                Dim DT_Det As New DataSet
                ' The business call returns the report's DataSet; only its first table is filled
                ' here, and one new row is added for each side.
                DT_Det = Rpt_Caja_Banco_BL.Listar_Transferencia()

                DtDet = DT_Det.Tables(0).NewRow

                DtDet.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                DtDet.Item("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                DtDet.Item("fecha") = deFecha.EditValue
                ' The document label is filled only when a document code is selected. It uses the
                ' abbreviation in the first row of busDocumento.Tabla.
                If busDocumento.Codigo <> Nothing And busDocumento.Codigo <> "" Then
                    DtDet.Item("documento") = busDocumento.Tabla.Rows(0).Item("abreviado") & " " & txtDocumento.EditValue
                End If

                DtDet.Item("concepto") = txtGlosa.EditValue
                DtDet.Item("tipo_cambio") = txtTipoCambio.EditValue

                DtDet.Item("origen_destino") = "O"

                DtDet.Item("origen_destino_desc") = "DETALLE DEL ORIGEN DE LA TRANSFERENCIA"

                ' The row is found by matching "indice" to the combo's value. If several rows
                ' match, the last one wins; if none match, bank, account and currency stay blank
                ' and MonedaOrigen stays "".
                vAuxiliar = "indice='" & cbBancoCuenta_Origen.EditValue & "'"

                vAuxiliares = TB_Banco_Cuenta.Select(vAuxiliar)

                For Each DtAux As DataRow In vAuxiliares

                    DtDet.Item("banco") = DtAux.Item("caja_banco")
                    DtDet.Item("cuenta") = DtAux.Item("cuenta_banco_desc")
                    DtDet.Item("moneda") = DtAux.Item("moneda")

                    MonedaOrigen = DtAux.Item("codigo_moneda")

                Next

                ' The origin row shows the typed amount as is; only the destination amount below
                ' is converted and formatted.
                DtDet.Item("importe") = txtImporte.EditValue

                DT_Det.Tables(0).Rows.Add(DtDet)

                DtDet = DT_Det.Tables(0).NewRow

                DtDet.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                DtDet.Item("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                DtDet.Item("fecha") = deFecha.EditValue
                If busDocumento.Codigo <> Nothing And busDocumento.Codigo <> "" Then
                    DtDet.Item("documento") = busDocumento.Tabla.Rows(0).Item("abreviado") & " " & txtDocumento.EditValue
                End If

                DtDet.Item("concepto") = txtGlosa.EditValue
                DtDet.Item("tipo_cambio") = txtTipoCambio.EditValue

                DtDet.Item("origen_destino") = "D"

                DtDet.Item("origen_destino_desc") = "DETALLE DEL DESTINO DE LA TRANSFERENCIA"

                vAuxiliar = "indice='" & cbBancoCuenta_Destino.EditValue & "'"

                vAuxiliares = TB_Banco_Cuenta.Select(vAuxiliar)

                For Each DtAux As DataRow In vAuxiliares

                    DtDet.Item("banco") = DtAux.Item("caja_banco")
                    DtDet.Item("cuenta") = DtAux.Item("cuenta_banco_desc")
                    DtDet.Item("moneda") = DtAux.Item("moneda")

                    MonedaDestino = DtAux.Item("codigo_moneda")

                Next
                ' Converts the typed origin amount into the destination currency. Example: 100
                ' dollars at 3.50 into a soles account gives 350.00. If MonedaOrigen is neither
                ' "02" nor "01", for example "" after a failed lookup, the destination importe
                ' stays empty.
                If MonedaOrigen = "02" Then
                    If MonedaDestino = "02" Then
                        DtDet.Item("importe") = Format(txtImporte.EditValue, "n")
                    Else
                        DtDet.Item("importe") = Format(txtImporte.EditValue * txtTipoCambio.EditValue, "n")
                    End If
                ElseIf MonedaOrigen = "01" Then
                    If MonedaDestino = "01" Then
                        DtDet.Item("importe") = Format(txtImporte.EditValue, "n")
                    Else
                        DtDet.Item("importe") = Format(txtImporte.EditValue / txtTipoCambio.EditValue, "n")
                    End If
                End If

                DT_Det.Tables(0).Rows.Add(DtDet)
                ' Both rows are marked unchanged before the DataSet is bound as the report's
                ' source.
                DT_Det.Tables(0).AcceptChanges()

                REP = New Rpt_Transferencia
                REP.SqlConnection1.ConnectionString = General.Conexion
                REP.DataSource = DT_Det

                ' The voucher summary subreport and the footer holding it are shown only when a
                ' voucher is linked; otherwise the footer is hidden so the report has no empty
                ' section.
                If IdVoucher > 0 Then
                    Dim DT_CV As New DataSet
                    DT_CV = Rpt_Contabilidad_BL.Listar_Voucher_Resumen(IdVoucher)
                    Dim rpVoucher As New Rpt_Voucher_Resumen()
                    rpVoucher.SqlConnection1.ConnectionString = General.Conexion
                    rpVoucher.DataSource = DT_CV
                    REP.XrSubreport1.ReportSource = rpVoucher
                    REP.ReportFooter.Visible = True
                Else
                    REP.ReportFooter.Visible = False
                End If
                REP.ShowPreview()

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the voucher's entry window, or brings an open one forward. Windows are matched by the
    ''' Tag "ASIENTO-" &amp; IdVoucher among the children of _Padre's MDI parent.
    ''' </summary>
    Public Sub Ver_Asiento()
        Dim Frm_Ant As Tran_Voucher_Edit

        If _Id_Registro > 0 And IdVoucher > 0 Then
            For Each FrmX As Form In _Padre.MdiParent.MdiChildren
                If FrmX.Tag = "ASIENTO-" & IdVoucher Then
                    FrmX.Focus()
                    Exit Sub
                End If
            Next

            Frm_Ant = New Tran_Voucher_Edit

            Frm_Ant.Id_Registro = IdVoucher
            ' The accounting year and month come from the form's date, which Grabar_Voucher also
            ' uses for Anio and Mes.
            Frm_Ant.Anio_Contable = CDate(deFecha.EditValue).Year
            Frm_Ant.Mes_Contable = CDate(deFecha.EditValue).Month

            Frm_Ant.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_transferencia")

            ' The same Tag is set on the new window so that a later call finds and focuses it
            ' instead of opening a second copy.
            Frm_Ant.Tag = "ASIENTO-" & IdVoucher
            Frm_Ant.MdiParent = MdiParent
            Frm_Ant.Show()
        End If

    End Sub

    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' When the "ok" column changes, the transfer amount is recomputed as the sum of "importe" over
    ''' the cheques marked 'S'.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        If e.Column.FieldName = "ok" Then
            ' The new value is not yet in TBCheques during CellValueChanging, so it is written to
            ' the focused row and committed before TBCheques is filtered.
            GridView1.SetFocusedValue(e.Value)
            GridView1.RefreshData()

            TBCheques.AcceptChanges()

            ' The total restarts at 0, so unticked cheques drop out. Example: two ticked cheques
            ' of 150 and 250 give 400.
            txtImporte.EditValue = 0

            Dim DtDet As DataRow
            Dim vAuxiliares() As DataRow = TBCheques.Select("ok='S'")

            For Each DtDet In vAuxiliares
                txtImporte.EditValue = txtImporte.EditValue + DtDet.Item("importe")
            Next
        End If
    End Sub

End Class
