' Keeps a bill-of-exchange receivable form's report layout, voucher link and installment schedule
' in step with its data. fnEstructura builds an empty one-table DataSet for report data.
' Ver_Asiento opens or focuses the voucher window for the current record. Actualizar_Labels sums
' the lines in TB into Total, then grows or shrinks TB_Cuota to match spCuota and spreads Total
' across the installments. It uses the form fields TB, TB_Cuota, Total, _Id_Registro and
' IdVoucher, plus the emission date and frequency editors.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.Configuration

Partial Public Class Tran_Documento_Letra_X_Cobrar_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns a new, empty DataSet with one table for the caller to fill. Columns.Add with only a
    ''' name makes String columns, so header and detail values are all stored as text in the same
    ''' row.
    ''' </summary>
    Public Function fnEstructura() As DataSet
        Dim DS As New DataSet

        Dim dtCabecera As New DataTable
        dtCabecera.Columns.Add("documento")
        dtCabecera.Columns.Add("girador")
        dtCabecera.Columns.Add("empresa")
        dtCabecera.Columns.Add("ruc")
        dtCabecera.Columns.Add("fecha")
        dtCabecera.Columns.Add("fecha_vencimiento")
        dtCabecera.Columns.Add("moneda")
        dtCabecera.Columns.Add("glosa")
        dtCabecera.Columns.Add("tipo_cambio")
        dtCabecera.Columns.Add("total")
        dtCabecera.Columns.Add("cliente")
        dtCabecera.Columns.Add("cliente_direccion")
        dtCabecera.Columns.Add("cliente_ruc")
        dtCabecera.Columns.Add("cliente_telefono")
        dtCabecera.Columns.Add("proyecto")
        dtCabecera.Columns.Add("persona")
        dtCabecera.Columns.Add("persona_direccion")
        dtCabecera.Columns.Add("persona_ruc")
        dtCabecera.Columns.Add("persona_telefono")
        dtCabecera.Columns.Add("documento_letra")
        dtCabecera.Columns.Add("fecha_det")
        dtCabecera.Columns.Add("glosa_det")
        dtCabecera.Columns.Add("documento_det")
        dtCabecera.Columns.Add("importe")
        dtCabecera.Columns.Add("importe_letras")
        dtCabecera.Columns.Add("importe_soles")
        dtCabecera.Columns.Add("importe_dolares")

        DS.Tables.Add(dtCabecera)
        Return DS
    End Function

    Public Sub Ver_Asiento()
        ' Both ids must be positive, so a record that is unsaved or has no voucher opens nothing.
        If _Id_Registro > 0 And IdVoucher > 0 Then
            Dim Instancia_Activa = False
            For Each FormuLario As Form In Me.MdiParent.MdiChildren
                ' The tag "ASIENTO-" plus the voucher id marks an open voucher window. A match is
                ' focused so the same voucher is not opened twice.
                If FormuLario.Tag = "ASIENTO-" & IdVoucher Then
                    FormuLario.Focus()
                    Instancia_Activa = True
                    Exit For
                End If
            Next

            If Instancia_Activa = False Then
                Dim _Tran_Voucher As New Tran_Voucher_Edit
                _Tran_Voucher.Id_Registro = IdVoucher
                ' The accounting year and month come from the emission date, and the book code
                ' comes from the codigo_libro_letra_x_cobrar app setting.
                _Tran_Voucher.Anio_Contable = CDate(deFechaEmision.EditValue).Year
                _Tran_Voucher.Mes_Contable = CDate(deFechaEmision.EditValue).Month
                _Tran_Voucher.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_letra_x_cobrar")
                _Tran_Voucher.Tag = "ASIENTO-" & IdVoucher
                _Tran_Voucher.MdiParent = Me.MdiParent
                _Tran_Voucher.Show()
            End If
        End If
    End Sub

    Public Sub Actualizar_Labels()
        Try
            Total = 0
            For Each row As DataRow In TB.Rows
                ' Each line adds its importe plus its dtc to the total.
                Total = Total + (row!importe + row!dtc)
            Next

            ' validar
            If spCuota.EditValue > TB_Cuota.Rows.Count Then
                'Agregar filas a cuota
                Dim row As DataRow
                Dim iDocumento As Integer = 0

                If General.CredencialSistema = General.eCredencial.Ixvidor Then
                    ' For the Ixvidor credential, new installment document numbers continue from
                    ' this base. For example, a base of 500 gives installment 3 the number 503.
                    iDocumento = Credito_BL.Obtener_Numero_Documento(_Id_Registro)
                End If

                For i As Integer = 1 To spCuota.EditValue - TB_Cuota.Rows.Count
                    row = TB_Cuota.NewRow
                    row!cuota = TB_Cuota.Rows.Count + 1
                    ' This date is provisional; the loop at 107 recomputes every due date.
                    row!fecha_vence = deFechaEmision.DateTime.AddDays(Convert.ToDouble(spFrecuencia.Value))

                    If General.CredencialSistema = General.eCredencial.Ixvidor Then
                        row!documento = iDocumento + row!cuota
                    Else
                        row!documento = row!cuota
                    End If

                    row!importe = 0.0
                    row!dias = 0
                    row!dia_nombre = ""

                    TB_Cuota.Rows.Add(row)
                Next

                ' Due dates chain from the emission date. With a frequency of 30, the installments
                ' fall due at emission +30, +60 and +90 days.
                For i = 0 To TB_Cuota.Rows.Count - 1
                    If i = 0 Then
                        ' Obtener fecha de vencimiento
                        TB_Cuota.Rows(i)!fecha_vence = deFechaEmision.EditValue.AddDays(spFrecuencia.Value)
                    Else
                        TB_Cuota.Rows(i)!fecha_vence = Convert.ToDateTime(TB_Cuota.Rows(i - 1)!fecha_vence).AddDays(Convert.ToDouble(spFrecuencia.Value))
                    End If
                Next

            ElseIf spCuota.EditValue < TB_Cuota.Rows.Count Then
                ' Restar Filas a Cuota
                Dim rows() As DataRow
                For i As Integer = 1 To TB_Cuota.Rows.Count - spCuota.EditValue
                    ' Each pass selects the remaining rows by highest cuota and deletes only the
                    ' first one, so the last installments are dropped one at a time. Deleted rows
                    ' drop out of later Select calls.
                    rows = TB_Cuota.Select("cuota>0", "cuota DESC")
                    For Each row As DataRow In rows
                        row.Delete()
                        Exit For
                    Next
                Next
            End If
            ' Deleted rows are removed for good here, so later Rows.Count values reflect the new
            ' installment count.
            TB_Cuota.AcceptChanges()

            ''actuñualiar importes
            If spCuota.EditValue >= 1 Then
                Dim Acumulado As Decimal = 0
                Dim validador As Boolean = False
                For Each row As DataRow In TB_Cuota.Rows
                    Acumulado += row!importe
                    ' dias is the day count from the emission date to the due date, for example
                    ' 30, 60, 90.
                    row!dias = DateDiff(DateInterval.Day, CDate(deFechaEmision.EditValue), CDate(row!fecha_vence), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    row!dia_nombre = Format(row!fecha_vence, "dddd")
                    If row!importe = 0 Then
                        validador = True
                    End If
                Next
                ' Amounts are redistributed when the rounded sum differs from Total or any
                ' installment is zero.
                If CDec(Format(Total, "n")) <> CDec(Format(Acumulado, "n")) Or validador Then
                    Acumulado = 0.0
                    Dim cont As Integer = 0
                    For Each row As DataRow In TB_Cuota.Rows
                        cont = cont + 1
                        ' Every row except the last gets Total/cuotas, rounded by the culture's
                        ' "n" format. The last row takes the remainder. With Total 100 and 3
                        ' installments, the rows get 33.33, 33.33 and 33.34.
                        If cont = TB_Cuota.Rows.Count Then
                            row!importe = Total - Acumulado
                        Else
                            row!importe = CDec(Format(Total / spCuota.EditValue, "n"))
                        End If
                        Acumulado = Acumulado + CDec(Format(Total / spCuota.EditValue, "n"))
                    Next
                End If
            End If

            txtTotal.EditValue = Total

            TB_Cuota.AcceptChanges()


        Catch ex As Exception
            ' Any failure in the recalculation shows an alert with the exception message instead
            ' of propagating.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
