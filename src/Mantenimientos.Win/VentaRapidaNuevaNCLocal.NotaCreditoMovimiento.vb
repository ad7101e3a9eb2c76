' Handles credit-note work on this form in three parts. Picking the fourth return type sends the
' checked product rows to a child dialog and trims the form's product table to what comes back.
' NotaCredito_Actualizar reads a credit-note header and adds one payment row to Tabla_FPV.
' Grabar_Movimiento converts the Tabla_FPV rows into movement entities on BE. The methods share
' Tabla, Tabla_FPV, BE and Flag_Padre, so payment rows must already be in Tabla_FPV when
' Grabar_Movimiento runs or they are not saved.
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub rgTipoNotaCredito_EditValueChanged(sender As Object, e As EventArgs) Handles rgTipoNotaCredito.EditValueChanged

        ' Any other choice clears Flag_Padre, so the matching-parent mode only stays on while
        ' value 4 is selected.
        If rgTipoNotaCredito.EditValue = 4 Then 'IGUAL PADRE
            LimpiarTabla(True)
            Dim Fila_Temp() As DataRow
            ' Only rows whose Ok column is true are sent to the dialog; if there are none, the
            ' user gets an error and the selection is reset.
            Fila_Temp = Tabla.Select("Ok = 'true'")

            If Fila_Temp.Length <> 0 Then
                ' Clone copies only the schema, and ImportRow then brings in just the checked rows
                ' with their values.
                TBTemp2 = Tabla.Clone()
                For Each dr As DataRow In Fila_Temp
                    TBTemp2.ImportRow(dr)
                Next
                TBTemp2.AcceptChanges()
                Dim f As New VentaRapidaNuevaNCLocalIgualPadre
                ' The dialog gets a copy, so anything it does to its table before a cancel leaves
                ' TBTemp2 unchanged.
                f.TB = TBTemp2.Copy
                f.mdi = MdiParent
                f.padre = Me
                f.ShowDialog()
                ' The dialog sets Tag to "1" on acceptance; any other value leaves the product
                ' table as it was.
                If f.Tag = "1" Then 'si acepto
                    TBTemp = f.TB.Copy
                    ' Flag_Padre is set as soon as the dialog is accepted, even when the next
                    ' check finds no matching rows.
                    Flag_Padre = "S"
                    If TBTemp.Rows.Count = 0 Then
                        LimpiarTabla(False)
                        AlertControl1.Show(Me, "Igual Padre", "Producto(s) no tiene(n) mismo codigo padre", My.Resources.problema)
                        ' The setting string is implicitly converted to Boolean, and it decides
                        ' which option index the selector falls back to (2 or 0).
                        If ConfigurationManager.AppSettings("sucursal_concesionario") Then
                            rgTipoNotaCredito.SelectedIndex = 2
                        Else
                            rgTipoNotaCredito.SelectedIndex = 0
                        End If
                    Else
                        ' Each returned row marked "S" flags every row in Tabla with the same
                        ' product code and copies the replacement product, name and quantity onto
                        ' it.
                        For Each drTemp As DataRow In TBTemp.Rows
                            For Each dr2 As DataRow In Tabla.Rows
                                If drTemp("codigo_producto") = dr2("codigo_producto") And drTemp("cant_devolver").ToString = "S" Then
                                    dr2("cant_devolver") = "S"
                                    dr2("codigo_producto_new") = drTemp("codigo_producto_new")
                                    dr2("producto_new") = drTemp("producto_new")
                                    dr2("cantidad_new") = drTemp("cantidad_new")
                                End If
                            Next dr2
                        Next drTemp
                        Dim Fila_Temp2() As DataRow
                        ' Select returns a separate array, so rows can be removed from Tabla
                        ' inside this loop without breaking the enumeration.
                        Fila_Temp2 = Tabla.Select("cant_devolver <> 'S'")
                        For Each drP In Fila_Temp2
                            Tabla.Rows.Remove(drP)
                        Next
                        ' AcceptChanges commits the removals so they are not kept as deleted rows,
                        ' and the grid is then refreshed to show the reduced table.
                        Tabla.AcceptChanges()
                        GridView2.RefreshData()
                    End If
                End If
                ' Labels are refreshed after the dialog closes, whether it was accepted or not.
                Actualizar_Labels()
            Else
                AlertControl1.Show(Me, "Error", "Debe ingresar cantidad", "error", My.Resources.problema)
                If ConfigurationManager.AppSettings("sucursal_concesionario") Then
                    rgTipoNotaCredito.SelectedIndex = 2
                Else
                    rgTipoNotaCredito.SelectedIndex = 0
                End If
                LimpiarTabla(False)
            End If
        Else
            Flag_Padre = ""
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds BE.Movimientos from scratch with one entity per payment row in Tabla_FPV, skipping
    ''' rows whose importe_total is zero.
    ''' </summary>
    Sub Grabar_Movimiento()
        Dim Fila As TelviZo.BusinessEntities.DocumentoVenta_BE.MovimientoBE
        Dim FilaTemp As DataRow
        Dim Secuencia_Movimiento As Integer = 0

        Dim ListaFPV As New List(Of TelviZo.BusinessEntities.DocumentoVenta_BE.MovimientoBE)

        ' If the configured exchange rate is zero, a fallback of 3.2 is written into the in-memory
        ' settings, so the later divisions do not divide by zero.
        If CDbl(ConfigurationManager.AppSettings("tipo_cambio")) = 0 Then
            ConfigurationManager.AppSettings.Set("tipo_cambio", "3.2")
        End If

        For Each FilaTemp In Tabla_FPV.Rows
            If FilaTemp("importe_total") <> 0.0 Then
                Fila = New TelviZo.BusinessEntities.DocumentoVenta_BE.MovimientoBE
                ' The sequence only counts rows that are kept, so skipped zero rows leave no gaps
                ' (1, 2, 3...).
                Secuencia_Movimiento = Secuencia_Movimiento + 1

                Fila.Secuencia_Movimiento = Secuencia_Movimiento
                Fila.Fecha = BE.Fecha
                Fila.Tipo_Cambio = CDec(ConfigurationManager.AppSettings("tipo_cambio"))
                Fila.Codigo_Forma_PagoVenta = FilaTemp("codigo_forma_pagoventa")
                Fila.Codigo_Moneda = FilaTemp("codigo_moneda")

                ' Both amounts are derived from the single importe and the rate. For example, with
                ' a rate of 3.2, a currency "01" row of 32 gives importe_mn 32 and importe_me 10,
                ' and any other currency row of 10 gives importe_mn 32 and importe_me 10.
                If Fila.Codigo_Moneda = "01" Then
                    Fila.importe_mn = FilaTemp("importe")
                    Fila.importe_me = CDec(FilaTemp("importe") / ConfigurationManager.AppSettings("tipo_cambio"))
                Else
                    Fila.importe_mn = CDec(FilaTemp("importe") * ConfigurationManager.AppSettings("tipo_cambio"))
                    Fila.importe_me = FilaTemp("importe")
                End If

                ' The total follows the document's currency rather than the row's, so it takes
                ' whichever of the two derived amounts matches BE.
                If BE.Codigo_Moneda = "01" Then
                    Fila.Importe_Total = Fila.importe_mn
                Else
                    Fila.Importe_Total = Fila.importe_me
                End If

                Fila.NC_Documento = FilaTemp("nc_documento")
                Fila.Cuenta_banco = ConfigurationManager.AppSettings("cuenta_banco")
                Fila.Codigo_banco = ConfigurationManager.AppSettings("codigo_banco")

                ' Database nulls are turned into Nothing, because assigning DBNull directly to the
                ' date properties would fail.
                If FilaTemp("nc_fecha") Is DBNull.Value Then
                    Fila.NC_Fecha = Nothing
                Else
                    Fila.NC_Fecha = FilaTemp("nc_fecha")
                End If
                Fila.NC_Saldo = FilaTemp("nc_diferencia")
                Fila.NC_Origen = FilaTemp("nc_origen")
                Fila.Codigo_Movimiento_Caja_Ref = FilaTemp("codigo_movimiento_caja_ref")
                Fila.Flag_NC_Otro_Pos = FilaTemp("flag_nc_otro_pos")

                Fila.Gift_Card = FilaTemp("gift_card")
                Fila.Gift_Saldo = FilaTemp("gift_diferencia")

                If FilaTemp("gift_fecha") Is DBNull.Value Then
                    Fila.Gift_Fecha = Nothing
                Else
                    Fila.Gift_Fecha = FilaTemp("gift_fecha")
                End If
                Fila.Tarjeta_Cuotas = FilaTemp("tarjeta_cuotas")

                ' A null voucher id becomes 0.
                Fila.idvale = IIf(IsDBNull(FilaTemp("idvale")), 0, FilaTemp("idvale"))

                ListaFPV.Add(Fila)
            End If

        Next
        BE.Movimientos = ListaFPV
    End Sub
    ''' <summary>
    ''' Adds one payment row for a credit note to Tabla_FPV. Flag_Local chooses whether the header
    ''' is read into BE_Venta or BE_Central, and each branch has its own checks and duplicate test.
    ''' The method exits without adding a row when any check fails.
    ''' </summary>
    Sub NotaCredito_Actualizar(Flag_Local As Boolean)
        Tabla_FPV = DocumentoVenta_BL.Listar_Todos_Movimientos(0, Nothing, Nothing)
        Dim Total_Saldo_Consumir As Decimal
        If Flag_Local Then
            BE_Venta = DocumentoVenta_BL.ObtenerCabecera(Idtransaccion, "S")
            Documento_Ref = BE_Venta.Numero_Documento
            Total_Saldo_Consumir = BE_Venta.Importe_Total2
            Fecha_NC = BE_Venta.Fecha
            ' For document codes 003 and 069 the balance is first made positive; for other codes
            ' its sign is kept, so a non-positive balance is rejected below.
            If BE_Venta.Codigo_Documento = "003" Or BE_Venta.Codigo_Documento = "069" Then BE_Venta.Saldo = Math.Abs(BE_Venta.Saldo)
            Saldo_NC = BE_Venta.Saldo * (-1)
            Codigo_Movimiento_Caja_Ref = BE_Venta.Idtransaccion
            Codigo_Transaccion_Ref = 0
            If BE_Venta.Numero_Documento = 0 Then
                AlertControl1.Show(Me, "Error", "No existe el Nro. Nota de Credito", "error", My.Resources.problema)
                Exit Sub
            ElseIf BE_Venta.Saldo <= 0 Then
                AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                Exit Sub
            End If
            ' Rejects a note that already has a row with payment form "004" and the same document
            ' and cash-movement reference.
            For Each FilaTemp As DataRow In Tabla_FPV.Rows
                If FilaTemp("codigo_forma_pagoventa") = "004" Then
                    If FilaTemp("nc_documento") = BE_Venta.Documento And FilaTemp("codigo_movimiento_caja_ref") = BE_Venta.Codigo_Movimiento_Caja Then
                        AlertControl1.Show(Me, "Error", "No puede pagar con la misma Nota de Credito dos veces", "error", My.Resources.problema)
                        Exit Sub
                    End If
                End If
            Next

        Else
            BE_Central = DocumentoVenta_BL.ObtenerCabecera(Idtransaccion, "S")
            Total_Saldo_Consumir = BE_Central.Importe_Total2
            ' Builds the reference as a three-digit series, a dash and a seven-digit number; for
            ' example, series 5 and number 123 give "005-0000123".
            Documento_Ref = BE_Central.Numero_Serie.ToString("000") + "-" + BE_Central.Numero_Documento.ToString("0000000")
            Fecha_NC = BE_Central.Fecha
            Saldo_NC = BE_Central.Saldo
            Codigo_Movimiento_Caja_Ref = BE_Central.Idtransaccion
            Codigo_Transaccion_Ref = BE_Central.Codigo_Transaccion
            If BE_Central.Codigo_Estado = "05" Then
                AlertControl1.Show(Me, "Error", "No se puede usar una Nota de Credito anulada ", "error", My.Resources.problema)
                Exit Sub
            ElseIf BE_Central.Numero_Documento = 0 Then
                AlertControl1.Show(Me, "Error", "No existe el Nro. Nota de Credito", "error", My.Resources.problema)
                Exit Sub
            ElseIf BE_Central.Saldo <= 0 Then
                AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                Exit Sub
            End If
            For Each FilaTemp As DataRow In Tabla_FPV.Rows
                If FilaTemp("codigo_forma_pagoventa") = "004" Then
                    ' Here the duplicate test compares the formatted reference and the transaction
                    ' code rather than the cash-movement reference used in the local branch.
                    If FilaTemp("nc_documento") = Documento_Ref And FilaTemp("codigo_transaccion_ref") = BE_Central.Codigo_Transaccion Then
                        AlertControl1.Show(Me, "Error", "No puede pagar con la misma Nota de Credito dos veces", "error", My.Resources.problema)
                        Exit Sub
                    End If
                End If
            Next
        End If

        Dim Saldo As Decimal = 0
        Dim Fila_Temp As DataRow
        Fila_Temp = Tabla_FPV.NewRow
        Fila_Temp("gift_card") = ""
        Fila_Temp("gift_fecha") = DBNull.Value
        Fila_Temp("gift_importe_total") = 0.0
        Fila_Temp("gift_saldo") = 0.0
        Fila_Temp("gift_diferencia") = 0.0

        ' In the local branch Documento_Ref holds only the number, so it is formatted here the
        ' same way as the central reference.
        Fila_Temp("nc_documento") = If(Flag_Local, Format(BE_Venta.Numero_Serie, "000") + "-" + Format(Val(Documento_Ref), "0000000"), Documento_Ref)
        Fila_Temp("nc_fecha") = Fecha_NC.Date
        Fila_Temp("nc_importe_total") = IIf(Total_Saldo_Consumir < 0, Total_Saldo_Consumir * (-1), Total_Saldo_Consumir)
        Fila_Temp("nc_saldo") = Math.Abs(Saldo_NC)

        ' The amount used is the smaller of the note total and its balance, and nc_diferencia
        ' records any excess of balance over total. For example, total 100 with balance 60 uses 60
        ' with a difference of 0, while total 50 with balance 80 uses 50 with a difference of 30.
        If Fila_Temp("nc_importe_total") >= Fila_Temp("nc_saldo") Then
            Fila_Temp("nc_diferencia") = 0.0
            Saldo = Fila_Temp("nc_saldo")
        Else
            Fila_Temp("nc_diferencia") = Fila_Temp("nc_saldo") - Fila_Temp("nc_importe_total")
            Saldo = Fila_Temp("nc_importe_total")

        End If

        Fila_Temp("nc_origen") = Origen_NC
        Fila_Temp("codigo_movimiento_caja_ref") = Codigo_Movimiento_Caja_Ref
        Fila_Temp("codigo_transaccion_ref") = Codigo_Transaccion_Ref
        ' flag_nc_otro_pos is the opposite of Flag_Origen_NC: "N" when that flag is "S", otherwise
        ' "S".
        If Flag_Origen_NC = "S" Then
            Fila_Temp("flag_nc_otro_pos") = "N"
        Else
            Fila_Temp("flag_nc_otro_pos") = "S"
        End If

        ' The movement number follows the current row count, so a table with two rows gives the
        ' new row number 3.
        Fila_Temp("movimiento") = Tabla_FPV.Rows.Count + 1
        Fila_Temp("codigo_forma_pagoventa") = "004"
        Fila_Temp("codigo_moneda") = "01"
        Fila_Temp("forma_pagoventa") = "PAGO CON NC/" + Documento_Ref + " " + ConfigurationManager.AppSettings("moneda_mn")
        Fila_Temp("abreviado") = "PAGO CON NC/" + Documento_Ref + " " + ConfigurationManager.AppSettings("moneda_mn")
        Fila_Temp("importe_total") = Saldo
        Fila_Temp("importe") = Saldo
        Fila_Temp("tarjeta_cuotas") = 0
        Fila_Temp("flag_credito") = "N"
        Fila_Temp("flag_cheque") = "N"
        Fila_Temp("flag_venta_personal") = "N"
        Fila_Temp("flag_gift_card") = "N"
        Fila_Temp("flag_vale") = "N"
        ' This row takes its rate from the tipo_cambio_pos setting, not from the tipo_cambio
        ' setting that Grabar_Movimiento uses.
        Fila_Temp("tipo_cambio") = ConfigurationManager.AppSettings("tipo_cambio_pos")
        Tabla_FPV.Rows.Add(Fila_Temp)
    End Sub
End Class
