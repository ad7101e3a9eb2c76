' Builds in memory the accounting voucher for a fee receipt and attaches it to BE_Vou. Header
' fields come from BE_Prov, the receipt being edited. The detail lines are, in order: a credit for
' the amount payable, a credit for the fourth-category tax, and one line per row of TB_Det. Every
' line carries both a soles and a dollar amount. The method keeps running soles and dollar totals
' for each side. If exactly one currency fails to balance, it appends a gain or loss line for the
' rounding difference. Nothing is saved here; the finished detail list is only assigned to
' BE_Vou.Detalles.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Runtime.InteropServices
Imports DevExpress.XtraBars.Alerter
Imports System.Speech.Synthesis
Imports Reportes.Win
Imports Utilitarios.ModMensaje
Imports Utilitarios.ModGeneral
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Configuration
Imports Google.Apis.Drive.v3.Data
Imports SPM.Datos

Partial Public Class Tran_Documento_Recepcion_Honorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads BE_Prov, TB_Det and IdVoucher, so these must be filled before the call. It writes its
    ''' result into BE_Vou and does not return a value.
    ''' </summary>
    Public Sub Grabar_Voucher()
        Try
            ' Grabar Voucher
            Dim SumaD As Decimal = 0
            ' SumaD and SumaH hold the debit and credit totals in soles; Imp_DolaresD and
            ' Imp_DolaresH hold the same totals in dollars. Each line adds exactly the rounded
            ' amounts it was given, so the balance check at the end compares what was actually
            ' posted.
            Dim SumaH As Decimal = 0
            Dim Imp_DolaresD As Decimal = 0
            Dim Imp_DolaresH As Decimal = 0
            ' The audit id is looked up for the current IdVoucher and stored on the header.
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(IdVoucher)
            BE_Vou.IdVoucher = IdVoucher
            BE_Vou.Anio = BE_Prov.Anio_Contable
            BE_Vou.Mes = BE_Prov.Mes_Contable
            ' The book code comes from the application settings key codigo_libro_honorario; a
            ' missing key yields Nothing.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_honorario")
            BE_Vou.Fecha = BE_Prov.Fecha
            BE_Vou.Glosa = BE_Prov.Glosa
            BE_Vou.Tipo_Cambio = BE_Prov.Tipo_Cambio
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = BE_Prov.Codigo_Moneda
            BE_Vou.Moneda = BE_Prov.Moneda


            ' s numbers the detail lines: 1 is the payable line, 2 is the tax line, TB_Det rows
            ' follow from 3, and any rounding line takes the next number.
            Dim s As Integer = 0
            Dim ls_Detalles_Vou As New List(Of Voucher_BE.DetalleBE)

            s += 1
            Dim oBE_Detalle_Vou As New Voucher_BE.DetalleBE

            oBE_Detalle_Vou.Secuencia = s
            ' Currency code "01" selects the local-currency payable account; any other code
            ' selects the foreign-currency one.
            If BE_Prov.Codigo_Moneda = "01" Then
                oBE_Detalle_Vou.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("HONORARIOS POR PAGAR MN", BE_Prov.Anio_Contable)
            Else
                oBE_Detalle_Vou.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("HONORARIOS POR PAGAR ME", BE_Prov.Anio_Contable)
            End If
            oBE_Detalle_Vou.Partida = ""
            oBE_Detalle_Vou.Codigo_Concepto = 0
            oBE_Detalle_Vou.Tipo_Persona = BE_Prov.Tipo_Persona
            oBE_Detalle_Vou.IdPersona = BE_Prov.IdPersona
            oBE_Detalle_Vou.Glosa = BE_Prov.Glosa
            oBE_Detalle_Vou.Codigo_Documento = BE_Prov.Codigo_Documento
            oBE_Detalle_Vou.Documento = BE_Prov.Documento
            oBE_Detalle_Vou.Centro_Costo = ""
            ' The payable line always goes on the credit side, whatever the currency.
            oBE_Detalle_Vou.DH = "H"
            oBE_Detalle_Vou.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
            oBE_Detalle_Vou.Fecha = BE_Prov.Fecha
            oBE_Detalle_Vou.Fecha_Vencimiento = BE_Prov.Vencimiento
            oBE_Detalle_Vou.IdProyecto = BE_Prov.IdProyecto
            oBE_Detalle_Vou.Flag_Inafecto = "S"
            oBE_Detalle_Vou.Flag_Afecto = "N"
            oBE_Detalle_Vou.Tipo_Cambio = BE_Vou.Tipo_Cambio
            oBE_Detalle_Vou.Codigo_Moneda = BE_Vou.Codigo_Moneda
            oBE_Detalle_Vou.Moneda = BE_Vou.Moneda

            ' The receipt's own currency is the base amount and the other currency is derived from
            ' it. For "01", soles is the total and dollars is rounded soles divided by
            ' Tipo_Cambio. Otherwise, dollars is the total and soles is rounded dollars multiplied
            ' by Tipo_Cambio. A Tipo_Cambio of zero throws on the division and lands in the Catch.
            If BE_Prov.Codigo_Moneda = "01" Then
                oBE_Detalle_Vou.Importe_Soles = CDec(Format(BE_Prov.Total_Soles, "n"))
                ' Format with "n" followed by CDec rounds to two decimals, and it does this both
                ' before and after the conversion. For example, 1000 soles at 3.75 gives 266.666…,
                ' which is stored as 266.67.
                oBE_Detalle_Vou.Importe_Dolares = CDec(Format(CDec(Format(BE_Prov.Total_Soles, "n")) / BE_Prov.Tipo_Cambio, "n"))
                SumaH += CDbl(Format(BE_Prov.Total_Soles, "n"))
                Imp_DolaresH += CDbl(Format(CDec(Format(BE_Prov.Total_Soles, "n")) / BE_Prov.Tipo_Cambio, "n"))
            Else
                oBE_Detalle_Vou.Importe_Soles = CDec(Format(CDec(Format(BE_Prov.Total_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n"))
                oBE_Detalle_Vou.Importe_Dolares = CDec(Format(BE_Prov.Total_Dolares, "n"))
                SumaH += CDbl(Format(CDec(Format(BE_Prov.Total_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n"))
                Imp_DolaresH += CDbl(Format(BE_Prov.Total_Dolares, "n"))
            End If
            ls_Detalles_Vou.Add(oBE_Detalle_Vou)

            s += 1
            oBE_Detalle_Vou = New Voucher_BE.DetalleBE

            oBE_Detalle_Vou.Secuencia = s
            ' The tax line is posted as a credit like the payable line, but it is flagged as
            ' affected rather than unaffected.
            oBE_Detalle_Vou.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IMPUESTO CUARTA CATEGORIA", BE_Prov.Anio_Contable)
            oBE_Detalle_Vou.Partida = ""
            oBE_Detalle_Vou.Codigo_Concepto = 0
            oBE_Detalle_Vou.Tipo_Persona = BE_Prov.Tipo_Persona
            oBE_Detalle_Vou.IdPersona = BE_Prov.IdPersona
            oBE_Detalle_Vou.Glosa = BE_Prov.Glosa
            oBE_Detalle_Vou.Codigo_Documento = BE_Prov.Codigo_Documento
            oBE_Detalle_Vou.Documento = BE_Prov.Documento
            oBE_Detalle_Vou.Centro_Costo = ""
            oBE_Detalle_Vou.DH = "H"
            oBE_Detalle_Vou.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
            oBE_Detalle_Vou.Fecha = BE_Prov.Fecha
            oBE_Detalle_Vou.Fecha_Vencimiento = BE_Prov.Vencimiento
            oBE_Detalle_Vou.IdProyecto = BE_Prov.IdProyecto
            oBE_Detalle_Vou.Flag_Inafecto = "N"
            oBE_Detalle_Vou.Flag_Afecto = "S"
            oBE_Detalle_Vou.Tipo_Cambio = BE_Vou.Tipo_Cambio
            oBE_Detalle_Vou.Codigo_Moneda = BE_Vou.Codigo_Moneda
            oBE_Detalle_Vou.Moneda = BE_Vou.Moneda

            ' Same conversion as the payable line, using the tax amount instead of the total.
            If BE_Prov.Codigo_Moneda = "01" Then
                oBE_Detalle_Vou.Importe_Soles = CDec(Format(BE_Prov.Imp_Renta_Soles, "n"))
                oBE_Detalle_Vou.Importe_Dolares = CDec(Format(CDec(Format(BE_Prov.Imp_Renta_Soles, "n")) / BE_Prov.Tipo_Cambio, "n"))
                SumaH += CDbl(Format(BE_Prov.Imp_Renta_Soles, "n"))
                Imp_DolaresH += CDbl(Format(CDec(Format(BE_Prov.Imp_Renta_Soles, "n")) / BE_Prov.Tipo_Cambio, "n"))
            Else
                oBE_Detalle_Vou.Importe_Soles = CDec(Format(CDec(Format(BE_Prov.Imp_Renta_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n"))
                oBE_Detalle_Vou.Importe_Dolares = CDec(Format(BE_Prov.Imp_Renta_Dolares, "n"))
                SumaH += CDbl(Format(CDec(Format(BE_Prov.Imp_Renta_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n"))
                Imp_DolaresH += CDbl(Format(BE_Prov.Imp_Renta_Dolares, "n"))
            End If
            ls_Detalles_Vou.Add(oBE_Detalle_Vou)
            ' Each TB_Det row becomes one line. It takes its partida, glosa, cost centre, side and
            ' amount from the row, and takes the person, document and dates from BE_Prov.
            For Each f As DataRow In TB_Det.Rows
                s += 1
                oBE_Detalle_Vou = New Voucher_BE.DetalleBE
                oBE_Detalle_Vou.Secuencia = s
                ' The account is resolved from the partida only when the partida is non-blank;
                ' otherwise Cuenta is left at its default value.
                If Trim(f.Item("partida")) <> "" Then
                    oBE_Detalle_Vou.Cuenta = Partida_BL.Obtener_Cuenta(Trim(f.Item("partida")), BE_Prov.Anio_Contable)
                End If
                oBE_Detalle_Vou.Partida = Trim(f.Item("partida"))
                oBE_Detalle_Vou.Codigo_Concepto = 0
                oBE_Detalle_Vou.Tipo_Persona = BE_Prov.Tipo_Persona
                oBE_Detalle_Vou.IdPersona = BE_Prov.IdPersona
                oBE_Detalle_Vou.Glosa = f.Item("glosa")
                oBE_Detalle_Vou.Codigo_Documento = BE_Prov.Codigo_Documento
                oBE_Detalle_Vou.Documento = BE_Prov.Documento
                oBE_Detalle_Vou.Centro_Costo = Trim(f.Item("centro_costo"))
                ' The side comes from the row's dh column as it stands.
                oBE_Detalle_Vou.DH = f.Item("dh")
                oBE_Detalle_Vou.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                oBE_Detalle_Vou.Fecha = BE_Prov.Fecha
                oBE_Detalle_Vou.Fecha_Vencimiento = BE_Prov.Vencimiento
                oBE_Detalle_Vou.IdProyecto = BE_Prov.IdProyecto
                oBE_Detalle_Vou.Flag_Inafecto = "N"
                oBE_Detalle_Vou.Flag_Afecto = "S"
                oBE_Detalle_Vou.Tipo_Cambio = BE_Vou.Tipo_Cambio
                oBE_Detalle_Vou.Codigo_Moneda = BE_Vou.Codigo_Moneda
                oBE_Detalle_Vou.Moneda = BE_Vou.Moneda
                oBE_Detalle_Vou.Importe_Soles = CDec(Format(f.Item("importe"), "n"))

                ' Math.Abs drops the sign of importe, so the side depends only on dh. In the
                ' totals below, any dh other than "H" is added to the debit sums.
                If BE_Prov.Codigo_Moneda = "01" Then
                    oBE_Detalle_Vou.Importe_Soles = CDec(Format(Math.Abs(f.Item("importe")), "n"))
                    oBE_Detalle_Vou.Importe_Dolares = CDec(Format(CDec(Format(Math.Abs(f.Item("importe")), "n")) / BE_Prov.Tipo_Cambio, "n"))
                    ' Credit rows add to SumaH and Imp_DolaresH with the same rounded values just
                    ' stored on the line.
                    If f.Item("dh") = "H" Then
                        SumaH += CDbl(Format(Math.Abs(f.Item("importe")), "n"))
                        Imp_DolaresH += CDbl(Format(CDec(Format(Math.Abs(f.Item("importe")), "n")) / BE_Prov.Tipo_Cambio, "n"))


                    Else
                        SumaD += CDbl(Format(Math.Abs(f.Item("importe")), "n"))
                        Imp_DolaresD += CDbl(Format(CDec(Format(Math.Abs(f.Item("importe")), "n")) / BE_Prov.Tipo_Cambio, "n"))

                    End If

                Else
                    ' Foreign-currency rows treat importe as dollars and derive soles by
                    ' multiplying by the rate, then rounding.
                    oBE_Detalle_Vou.Importe_Soles = CDec(Format(CDec(Format(Math.Abs(f.Item("importe")), "n")) * BE_Prov.Tipo_Cambio, "n"))
                    oBE_Detalle_Vou.Importe_Dolares = CDec(Format(Math.Abs(f.Item("importe")), "n"))
                    If f.Item("dh") = "H" Then
                        SumaH += CDbl(Format(CDec(Format(Math.Abs(f.Item("importe")), "n")) * BE_Prov.Tipo_Cambio, "n"))
                        Imp_DolaresH += CDbl(Format(Math.Abs(f.Item("importe")), "n"))


                    Else
                        SumaD += CDbl(Format(CDec(Format(Math.Abs(f.Item("importe")), "n")) * BE_Prov.Tipo_Cambio, "n"))
                        Imp_DolaresD += CDbl(Format(Math.Abs(f.Item("importe")), "n"))

                    End If

                End If

                ls_Detalles_Vou.Add(oBE_Detalle_Vou)
            Next

            ' Rounding each line separately can leave one currency unbalanced. Example: rate 3.0,
            ' total 100 and tax 10 give credits of 33.33 + 3.33 = 36.66 dollars, while a 110-soles
            ' debit row gives 36.67. Soles balance at 110, so this branch adds a 0.01-dollar line.
            ' No line is added when both currencies balance or when both differ.
            If SumaD = SumaH And Imp_DolaresD <> Imp_DolaresH Then
                s += 1
                oBE_Detalle_Vou = New Voucher_BE.DetalleBE
                oBE_Detalle_Vou.Secuencia = s
                oBE_Detalle_Vou.Partida = ""
                oBE_Detalle_Vou.Codigo_Concepto = 0
                oBE_Detalle_Vou.Tipo_Persona = BE_Prov.Tipo_Persona
                oBE_Detalle_Vou.IdPersona = BE_Prov.IdPersona
                oBE_Detalle_Vou.Glosa = BE_Prov.Glosa
                oBE_Detalle_Vou.Codigo_Documento = BE_Prov.Codigo_Documento
                oBE_Detalle_Vou.Documento = BE_Prov.Documento
                oBE_Detalle_Vou.Centro_Costo = ""
                oBE_Detalle_Vou.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                oBE_Detalle_Vou.Fecha = BE_Prov.Fecha
                oBE_Detalle_Vou.Fecha_Vencimiento = BE_Prov.Vencimiento
                oBE_Detalle_Vou.IdProyecto = BE_Prov.IdProyecto
                oBE_Detalle_Vou.Flag_Inafecto = "N"
                oBE_Detalle_Vou.Flag_Afecto = "S"
                oBE_Detalle_Vou.Tipo_Cambio = BE_Vou.Tipo_Cambio
                oBE_Detalle_Vou.Codigo_Moneda = BE_Vou.Codigo_Moneda
                oBE_Detalle_Vou.Moneda = BE_Vou.Moneda
                ' A debit surplus is offset by a credit to the gain account, and a credit surplus
                ' by a debit to the loss account. Either way, the difference lands on the short
                ' side.
                If Imp_DolaresD > Imp_DolaresH Then
                    oBE_Detalle_Vou.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR REDONDEO MONETARIO", BE_Prov.Anio_Contable)
                    oBE_Detalle_Vou.DH = "H"

                    ' Soles already balance, so this line carries only the dollar difference.
                    oBE_Detalle_Vou.Importe_Soles = 0
                    oBE_Detalle_Vou.Importe_Dolares = CDec(Format((Imp_DolaresD - Imp_DolaresH), "n"))
                Else
                    oBE_Detalle_Vou.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR REDONDEO MONETARIO", BE_Prov.Anio_Contable)
                    oBE_Detalle_Vou.DH = "D"

                    oBE_Detalle_Vou.Importe_Soles = 0
                    oBE_Detalle_Vou.Importe_Dolares = CDec(Format((Imp_DolaresH - Imp_DolaresD), "n"))

                End If
                ls_Detalles_Vou.Add(oBE_Detalle_Vou)
            ElseIf Imp_DolaresD = Imp_DolaresH And SumaD <> SumaH Then


                ' This is the mirror case: dollars balance but soles differ, so the line carries
                ' only the soles difference.
                s += 1
                oBE_Detalle_Vou = New Voucher_BE.DetalleBE
                oBE_Detalle_Vou.Secuencia = s
                oBE_Detalle_Vou.Partida = ""
                oBE_Detalle_Vou.Codigo_Concepto = 0
                oBE_Detalle_Vou.Tipo_Persona = BE_Prov.Tipo_Persona
                oBE_Detalle_Vou.IdPersona = BE_Prov.IdPersona
                oBE_Detalle_Vou.Glosa = BE_Prov.Glosa
                oBE_Detalle_Vou.Codigo_Documento = BE_Prov.Codigo_Documento
                oBE_Detalle_Vou.Documento = BE_Prov.Documento
                oBE_Detalle_Vou.Centro_Costo = ""
                oBE_Detalle_Vou.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                oBE_Detalle_Vou.Fecha = BE_Prov.Fecha
                oBE_Detalle_Vou.Fecha_Vencimiento = BE_Prov.Vencimiento
                oBE_Detalle_Vou.IdProyecto = BE_Prov.IdProyecto
                oBE_Detalle_Vou.Flag_Inafecto = "N"
                oBE_Detalle_Vou.Flag_Afecto = "S"
                oBE_Detalle_Vou.Tipo_Cambio = BE_Vou.Tipo_Cambio
                oBE_Detalle_Vou.Codigo_Moneda = BE_Vou.Codigo_Moneda
                oBE_Detalle_Vou.Moneda = BE_Vou.Moneda
                ' Same rule as the dollar case: a larger debit total is offset by a credit to the
                ' gain account, and otherwise by a debit to the loss account.
                If SumaD > SumaH Then
                    oBE_Detalle_Vou.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR REDONDEO MONETARIO", BE_Prov.Anio_Contable)
                    oBE_Detalle_Vou.DH = "H"
                    oBE_Detalle_Vou.Importe_Soles = CDec(Format((SumaD - SumaH), "n"))
                    oBE_Detalle_Vou.Importe_Dolares = 0
                Else
                    oBE_Detalle_Vou.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR REDONDEO MONETARIO", BE_Prov.Anio_Contable)
                    oBE_Detalle_Vou.DH = "D"
                    oBE_Detalle_Vou.Importe_Soles = CDec(Format((SumaH - SumaD), "n"))
                    oBE_Detalle_Vou.Importe_Dolares = 0
                End If
                ls_Detalles_Vou.Add(oBE_Detalle_Vou)
            End If
            ' The list is attached only after every line succeeds, so an exception leaves
            ' BE_Vou.Detalles as it was. Header fields set before the failure do stay changed.
            BE_Vou.Detalles = ls_Detalles_Vou

        Catch ex As Exception
            ' Errors are shown in the alert control and not rethrown, so the caller gets no signal
            ' that the voucher was left incomplete.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
End Class
