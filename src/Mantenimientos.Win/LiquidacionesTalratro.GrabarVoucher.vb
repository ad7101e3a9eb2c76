' Fills the form's shared voucher object BEVou with a header and balanced detail lines for a
' distribution-order sales settlement, and wires grid and toolbar events that open related screens
' or refresh the collections list. Grabar_Voucher reads the voucher id and the seller from row 0
' of the order and seller combo tables. It groups the rows of TB by fecha_documento, and for each
' date adds a debit for the total paid and two credits for tax and net sales. It builds BEVou in
' memory only, and reports through its Boolean result and on-screen alerts. The event handlers
' hand off to editar and actualizaCobranza.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class LiquidacionesTalratro
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Returns True only when no exception occurs and the seller row has a non-null idpersona. On
    ''' an exception, BEVou may already hold this call's header values while Detalles keeps its
    ''' earlier value, because Detalles is assigned only after the loop completes.
    ''' </summary>
    Public Function Grabar_Voucher() As Boolean

        Dim Res As Boolean = True

        ' fecha holds the date of the last group built. It starts at Date's default value, so the
        ' first row starts a group unless its date equals that default.
        Dim fecha As Date
        Dim importe_pagado As Decimal
        Dim importe_igv As Decimal

        Try

            Dim TotalSoles As Decimal = 0
            Dim TotalDolares As Decimal = 0
            Dim VTotalSoles As Decimal = 0
            Dim VTotalDolares As Decimal = 0


            ' The audit id and the voucher id both come from row 0 of the order combo table, so
            ' that table needs at least one row; an empty table throws and lands in the Catch.
            BEVou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(cboOrdenDistribucion.Tabla.Rows(0)("idvoucher"))

            BEVou.IdVoucher = cboOrdenDistribucion.Tabla.Rows(0)("idvoucher")
            BEVou.Anio = Now.Year
            BEVou.Mes = Now.Month
            BEVou.Codigo_Libro = "004"
            BEVou.Fecha = Now
            BEVou.Glosa = ""
            ' The exchange rate is fetched once for Now and copied into every detail line.
            BEVou.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
            BEVou.Flag_Automatico = "S"

            ' All lines are booked in soles; each line sets Importe_Dolares to zero.
            BEVou.Codigo_Moneda = "01"
            BEVou.Moneda = "S"


            Dim detallesVoucher As List(Of Voucher_BE.DetalleBE)
            Dim detalleVoucher As Voucher_BE.DetalleBE
            ' nSecuencia numbers lines across all date groups, three per date, so the second
            ' date's lines are 4, 5 and 6.
            Dim nSecuencia As Integer = 0


            detallesVoucher = New List(Of Voucher_BE.DetalleBE)


            'PARTE A

            For Each row As DataRow In TB.Rows
                ' Only the previous group's date is compared. For one group per date, TB rows with
                ' equal dates must be adjacent, as they are when sorted by fecha_documento.
                If fecha = row("fecha_documento") Then
                    Continue For
                Else
                    importe_pagado = 0
                    importe_igv = 0
                    ' Sums over every TB row with this date, not just the current one. The date is
                    ' written month/day/year because DataTable.Select expressions read date
                    ' literals in invariant culture. Example: rows paying 70.80 and 47.20, with
                    ' tax of 10.80 and 7.20, give 118.00 and 18.00.
                    For Each rowImporte As DataRow In TB.Select("fecha_documento='" & Format(row("fecha_documento"), "MM/dd/yyyy") & "'")
                        importe_pagado += rowImporte("importe_total_soles")                  'importe cancelado
                        importe_igv += rowImporte("importe_igv_soles")

                    Next

                    fecha = row("fecha_documento")

                    VTotalSoles = importe_pagado  'TOTAL DEL IMPORTE

                    nSecuencia = nSecuencia + 1
                    detalleVoucher = New Voucher_BE.DetalleBE

                    detalleVoucher.Secuencia = nSecuencia

                    ' Debit line on the receivables account, looked up by name for the current
                    ' year; its amount is the day's total paid.
                    detalleVoucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR MN", Now.Year)
                    detalleVoucher.Partida = ""
                    detalleVoucher.Codigo_Concepto = 0
                    detalleVoucher.Tipo_Persona = 1

                    ' A null idpersona shows the alert and clears Res but does not stop the loop.
                    ' The line is still added without IdPersona or Analitico, and each of the six
                    ' checks per date repeats the alert.
                    If IsDBNull(cboVendedores.Tabla.Rows(0)("idpersona")) Then
                        AlertControl1.Show(Me, "Denegado", "El Vendedor no esta asociado a una Cliente.", "", CType(My.Resources.problema, Image))
                        Res = False
                    Else
                        detalleVoucher.IdPersona = cboVendedores.Tabla.Rows(0)("idpersona")
                    End If

                    detalleVoucher.Glosa = "LIQUIDACION DE VENTA | OD " & cboOrdenDistribucion.Codigo & " | " & cboVendedores.Descripcion
                    detalleVoucher.Codigo_Documento = ""
                    detalleVoucher.Documento = "OD " & cboOrdenDistribucion.Codigo
                    detalleVoucher.Centro_Costo = ""
                    detalleVoucher.DH = "D"

                    If IsDBNull(cboVendedores.Tabla.Rows(0)("idpersona")) Then
                        AlertControl1.Show(Me, "Denegado", "El Vendedor no esta asociado a una Cliente.", "", CType(My.Resources.problema, Image))
                        Res = False
                    Else
                        ' Analitico takes the seller's numero_identidad through Persona_BL.
                        detalleVoucher.Analitico = Persona_BL.Obtener_Variable(cboVendedores.Tabla.Rows(0)("idPersona"), "numero_identidad", "")
                    End If

                    ' Detail lines carry the group's document date, while the header carries Now.
                    detalleVoucher.Fecha = row("fecha_documento")
                    detalleVoucher.Fecha_Vencimiento = Nothing
                    detalleVoucher.Flag_Inafecto = "S"
                    detalleVoucher.Flag_Afecto = "N"
                    detalleVoucher.Tipo_Cambio = BEVou.Tipo_Cambio
                    detalleVoucher.Codigo_Moneda = BEVou.Codigo_Moneda
                    detalleVoucher.Moneda = BEVou.Moneda
                    detalleVoucher.Importe_Soles = importe_pagado
                    detalleVoucher.Importe_Dolares = 0
                    detallesVoucher.Add(detalleVoucher)

                    nSecuencia = nSecuencia + 1
                    detalleVoucher = New Voucher_BE.DetalleBE

                    detalleVoucher.Secuencia = nSecuencia

                    ' First credit line, holding the day's summed tax.
                    detalleVoucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IMPUESTO A LAS VENTAS", Now.Year)
                    detalleVoucher.Partida = ""
                    detalleVoucher.Codigo_Concepto = 0
                    detalleVoucher.Tipo_Persona = 1

                    If IsDBNull(cboVendedores.Tabla.Rows(0)("idpersona")) Then
                        AlertControl1.Show(Me, "Denegado", "El Vendedor no esta asociado a una Cliente.", "", CType(My.Resources.problema, Image))
                        Res = False
                    Else
                        detalleVoucher.IdPersona = cboVendedores.Tabla.Rows(0)("idpersona")
                    End If

                    detalleVoucher.Glosa = ""
                    detalleVoucher.Codigo_Documento = ""
                    detalleVoucher.Documento = "OD " & cboOrdenDistribucion.Codigo
                    detalleVoucher.Centro_Costo = ""
                    detalleVoucher.DH = "H"

                    If IsDBNull(cboVendedores.Tabla.Rows(0)("idpersona")) Then
                        AlertControl1.Show(Me, "Denegado", "El Vendedor no esta asociado a una Cliente.", "", CType(My.Resources.problema, Image))
                        Res = False
                    Else
                        detalleVoucher.Analitico = Persona_BL.Obtener_Variable(cboVendedores.Tabla.Rows(0)("idPersona"), "numero_identidad", "")
                    End If

                    detalleVoucher.Fecha = row("fecha_documento")
                    detalleVoucher.Fecha_Vencimiento = Nothing
                    detalleVoucher.Flag_Inafecto = "S"
                    detalleVoucher.Flag_Afecto = "N"

                    detalleVoucher.Tipo_Cambio = BEVou.Tipo_Cambio
                    detalleVoucher.Codigo_Moneda = BEVou.Codigo_Moneda
                    detalleVoucher.Moneda = BEVou.Moneda
                    detalleVoucher.Importe_Soles = importe_igv
                    detalleVoucher.Importe_Dolares = 0
                    detallesVoucher.Add(detalleVoucher)


                    nSecuencia = nSecuencia + 1
                    detalleVoucher = New Voucher_BE.DetalleBE

                    detalleVoucher.Secuencia = nSecuencia

                    ' Second credit line, for net sales. Together with the tax credit it equals
                    ' the debit, so each date's three lines balance.
                    detalleVoucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("VENTA DE MERCADERIA", Now.Year)
                    detalleVoucher.Partida = ""
                    detalleVoucher.Codigo_Concepto = 0
                    detalleVoucher.Tipo_Persona = 1

                    If IsDBNull(cboVendedores.Tabla.Rows(0)("idpersona")) Then
                        AlertControl1.Show(Me, "Denegado", "El Vendedor no esta asociado a una Cliente.", "", CType(My.Resources.problema, Image))
                        Res = False
                    Else
                        detalleVoucher.IdPersona = cboVendedores.Tabla.Rows(0)("idpersona")
                    End If

                    detalleVoucher.Glosa = ""
                    detalleVoucher.Codigo_Documento = ""
                    detalleVoucher.Documento = "OD " & cboOrdenDistribucion.Codigo
                    detalleVoucher.Centro_Costo = ""
                    detalleVoucher.DH = "H"

                    If IsDBNull(cboVendedores.Tabla.Rows(0)("idpersona")) Then
                        AlertControl1.Show(Me, "Denegado", "El Vendedor no esta asociado a una Cliente.", "", CType(My.Resources.problema, Image))
                        Res = False
                    Else
                        detalleVoucher.Analitico = Persona_BL.Obtener_Variable(cboVendedores.Tabla.Rows(0)("idPersona"), "numero_identidad", "")
                    End If

                    detalleVoucher.Fecha = row("fecha_documento")
                    detalleVoucher.Fecha_Vencimiento = Nothing
                    detalleVoucher.Flag_Inafecto = "S"
                    detalleVoucher.Flag_Afecto = "N"
                    detalleVoucher.Tipo_Cambio = BEVou.Tipo_Cambio
                    detalleVoucher.Codigo_Moneda = BEVou.Codigo_Moneda
                    detalleVoucher.Moneda = BEVou.Moneda
                    ' VTotalSoles equals importe_pagado here. With 118.00 paid and 18.00 tax, the
                    ' debit is 118.00 and the credits are 18.00 and 100.00.
                    detalleVoucher.Importe_Soles = VTotalSoles - importe_igv
                    detalleVoucher.Importe_Dolares = 0
                    detallesVoucher.Add(detalleVoucher)

                End If
            Next


            ' Detalles is replaced with the list built here; if TB has no rows, the list is empty.
            BEVou.Detalles = detallesVoucher

        Catch ex As Exception
            ' An exception shows this alert and sets Res to False.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, CType(My.Resources.problema, Image))
            Res = False

        End Try

        Return Res


    End Function


#Region "GRID LIQUIDACIONES PENDIENTES"

    ''' <summary>
    ''' Double-clicking the grid opens the selected item through editar.
    ''' </summary>
    Private Sub GridControl1_DoubleClick1(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        editar()
    End Sub
    ''' <summary>
    ''' Passes idtransaccion, documento and persona from the focused gvCobranza row to the movements
    ''' dialog. ShowDialog blocks, so the list refreshes only after the dialog closes.
    ''' </summary>
    Private Sub btnMovimientos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimientos.ItemClick
        Dim f As New MovimientosPorDocumento
        f.Idtransaccion = gvCobranza.GetFocusedRowCellValue("idtransaccion")
        f.Documento = gvCobranza.GetFocusedRowCellValue("documento")
        f.Cliente = gvCobranza.GetFocusedRowCellValue("persona")
        f.ShowDialog()

        actualizaCobranza()
    End Sub

    ''' <summary>
    ''' Toggling the cancelled filter reloads the collections list.
    ''' </summary>
    Private Sub chkCancelados_CheckedChanged(sender As Object, e As EventArgs) Handles chkCancelados.CheckedChanged
        actualizaCobranza()
    End Sub

#End Region

End Class
