' Builds an automatic accounting voucher from the bank account movement held by the form.
' Grabar_Voucher copies header data from BE into BE_Vou, adds a bank-account line, then adds one
' line per row of the TB table, and may add an exchange-difference line. Each line is valued in
' both currencies using the movement's exchange rate. Running debit and credit totals in both
' currencies decide whether a balancing gain or loss line is needed. The finished list is assigned
' to BE_Vou.Detalles, and any exception is reported through AlertControl1 instead of propagating.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.Design

Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math
Imports System.Configuration
Partial Public Class Tran_Movimiento_Cuenta_Banco_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Depends on BE, TB and IdVoucher already being filled on the form, and overwrites the header
    ''' fields and the detail list of BE_Vou.
    ''' </summary>
    Public Sub Grabar_Voucher()

        Try

            'OBTENGO EL ID DE AUDITORIA DEL VOUCHER
            Dim Importe_Total As Decimal = 0
            ' Importe_Total and Importe_Soles accumulate the debit (D) side in soles and in
            ' dollars respectively, despite the name of the second. The _Inv pair below
            ' accumulates the credit (H) side in the same two currencies.
            Dim Importe_Soles As Decimal = 0

            Dim Importe_Total_Inv As Decimal = 0
            Dim Importe_Soles_Inv As Decimal = 0

            ' Looks up the audit id of the existing voucher IdVoucher before the header is
            ' refilled.
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(IdVoucher)
            BE_Vou.IdVoucher = IdVoucher

            BE_Vou.Anio = BE.Fecha.Year
            BE_Vou.Mes = BE.Fecha.Month

            ' IIf picks the app-settings key: an "E" movement reads codigo_libro_egreso and
            ' anything else reads codigo_libro_ingreso. A missing key yields Nothing.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings.Item(IIf(BE.Ingreso_Egreso = "E", "codigo_libro_egreso", "codigo_libro_ingreso"))

            BE_Vou.Fecha = BE.Fecha
            BE_Vou.Glosa = BE.Descripcion
            BE_Vou.Tipo_Cambio = BE.Tipo_Cambio
 
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = BE.Codigo_Moneda
            ' Currency code 01 is marked "S" and every other code is marked "$"; the bank line
            ' copies this pair from the header.
            If BE.Codigo_Moneda = "01" Then
                BE_Vou.Moneda = "S"
            Else
                BE_Vou.Moneda = "$"
            End If

            Dim Secuencia As Integer = 0

            Dim dr As DataRow
            Dim Det As Voucher_BE.DetalleBE

            Dim lst_det As List(Of Voucher_BE.DetalleBE) = New List(Of Voucher_BE.DetalleBE)

            ' The bank line always takes sequence 1, and TB rows follow as 2, 3 and so on.
            Secuencia = Secuencia + 1

            Det = New Voucher_BE.DetalleBE

            Det.Secuencia = Secuencia


            ' The bank line's account is resolved from the bank and bank account for the
            ' movement's year.
            Det.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE.Codigo_Banco, BE.Cuenta_Banco, BE.Fecha.Year)
            Det.Partida = ""
            Det.Codigo_Concepto = 0
            Det.Tipo_Persona = BE.Tipo_Persona
            Det.IdPersona = BE.IdPersona
            Det.Glosa = BE.Descripcion
            Det.Codigo_Documento = BE.Codigo_Documento
            Det.Documento = BE.Documento
            Det.Centro_Costo = ""

            ' An expense credits (H) the bank account and an income debits (D) it; the totals
            ' below are updated on the same side.
            If BE.Ingreso_Egreso = "E" Then
                Det.DH = "H"
            Else
                Det.DH = "D"
            End If

            ' The analytic code is the person's numero_identidad, with an empty string passed as
            ' the default.
            Det.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")


            Det.Fecha = BE.Fecha
            Det.Fecha_Vencimiento = Nothing

            Det.IdProyecto = BE.IdProyecto
            Det.Flag_Inafecto = "S"
            Det.Flag_Afecto = "N"

            Det.Tipo_Cambio = BE_Vou.Tipo_Cambio

            Det.Codigo_Moneda = BE_Vou.Codigo_Moneda
            Det.Moneda = BE_Vou.Moneda

            ' Each amount passes through Format(...,"n") and is converted back implicitly, so the
            ' second currency is rounded on every line. For example, importe 100 in currency 01 at
            ' rate 3.5 gives 100.00 soles and 28.57 dollars.
            If BE_Vou.Codigo_Moneda = "01" Then
                Det.Importe_Soles = Format(BE.Importe, "n")
                Det.Importe_Dolares = Format(Format(BE.Importe, "n") / BE_Vou.Tipo_Cambio, "n")

                If BE.Ingreso_Egreso = "E" Then
                    Importe_Total_Inv = Importe_Total_Inv + Format(BE.Importe, "n")
                    Importe_Soles_Inv = Importe_Soles_Inv + Format(Format(BE.Importe, "n") / BE_Vou.Tipo_Cambio, "n")
                Else
                    Importe_Total = Importe_Total + Format(BE.Importe, "n")
                    Importe_Soles = Importe_Soles + Format(Format(BE.Importe, "n") / BE_Vou.Tipo_Cambio, "n")
                End If

            Else
                ' In a foreign-currency movement the importe is already in dollars and soles equal
                ' dollars times the rate, so 100 at 3.5 gives 350.00 soles.
                Det.Importe_Soles = Format(Format(BE.Importe, "n") * BE_Vou.Tipo_Cambio, "n")
                Det.Importe_Dolares = Format(BE.Importe, "n")

                If BE.Ingreso_Egreso = "E" Then
                    Importe_Total_Inv = Importe_Total_Inv + Format(Format(BE.Importe, "n") * BE_Vou.Tipo_Cambio, "n")
                    Importe_Soles_Inv = Importe_Soles_Inv + Format(BE.Importe, "n")
                Else
                    Importe_Total = Importe_Total + Format(Format(BE.Importe, "n") * BE_Vou.Tipo_Cambio, "n")
                    Importe_Soles = Importe_Soles + Format(BE.Importe, "n")
                End If
            End If


            lst_det.Add(Det)


            ' Each TB row becomes one counterpart line with the next sequence number.
            For Each dr In TB.Rows

                Secuencia = Secuencia + 1

                Det = New Voucher_BE.DetalleBE

                Det.Secuencia = Secuencia


                ' The account is chosen in this order: the explicit cuenta, then the partida's
                ' account for the year, then the concept's account when codigo_concepto is
                ' nonzero. If none applies, Det.Cuenta keeps the value a new DetalleBE starts
                ' with.
                If Trim(dr.Item("cuenta")) <> "" Then
                    Det.Cuenta = Trim(dr.Item("cuenta"))
                Else

                    If Trim(dr.Item("partida")) <> "" Then
                        Det.Cuenta = Partida_BL.Obtener_Cuenta(Trim(dr.Item("partida")), BE.Fecha.Year)
                    Else
                        If dr.Item("codigo_concepto") <> 0 Then
                            Det.Cuenta = Concepto_Contable_BL.Obtener_Cuenta(dr.Item("codigo_concepto"), BE.Fecha.Year)
                        End If
                    End If

                End If

                Det.Partida = Trim(dr.Item("partida"))
                Det.Codigo_Concepto = dr.Item("codigo_concepto")
                Det.IdAnexo = dr.Item("idanexo")
                Det.Tipo_Persona = dr.Item("tipo_persona")
                Det.IdPersona = dr.Item("idpersona")
                Det.Glosa = dr.Item("glosa")
                Det.Codigo_Documento = Trim(dr.Item("codigo_documento"))
                Det.Documento = Trim(dr.Item("documento"))
                Det.Centro_Costo = Trim(dr.Item("centro_costo"))
                Det.DH = dr.Item("dh")
                Det.Analitico = dr.Item("analitico_contable")

                Det.Fecha = dr.Item("fecha_emision")

                ' A null expiry date in the row stays Nothing on the line.
                If IsDBNull(dr.Item("fecha_vence")) Then
                    Det.Fecha_Vencimiento = Nothing
                Else
                    Det.Fecha_Vencimiento = dr.Item("fecha_vence")
                End If

                Det.IdProyecto = BE.IdProyecto
                Det.Flag_Inafecto = "S"
                Det.Flag_Afecto = "N"


                ' Rate and currency come from the movement, not from the row, so every line shares
                ' one rate.
                Det.Tipo_Cambio = BE.Tipo_Cambio

                Det.Codigo_Moneda = BE.Codigo_Moneda
                If BE.Codigo_Moneda = "01" Then
                    Det.Moneda = "S"
                Else
                    Det.Moneda = "$"
                End If

                If BE.Codigo_Moneda = "01" Then

                    ' Math.Abs drops the row's sign, so the side comes only from the dh column. A
                    ' row with dh "H" adds to the credit totals, and any other value adds to the
                    ' debit totals.
                    Det.Importe_Soles = Format(Math.Abs(dr.Item("importe")), "n")
                    Det.Importe_Dolares = Format(Format(Math.Abs(dr.Item("importe")), "n") / BE_Vou.Tipo_Cambio, "n")

                    If dr.Item("dh") = "H" Then
                        Importe_Total_Inv = Importe_Total_Inv + Format(Math.Abs(dr.Item("importe")), "n")
                        Importe_Soles_Inv = Importe_Soles_Inv + Format(Format(Math.Abs(dr.Item("importe")), "n") / BE_Vou.Tipo_Cambio, "n")
                    Else
                        Importe_Total = Importe_Total + Format(Math.Abs(dr.Item("importe")), "n")
                        Importe_Soles = Importe_Soles + Format(Format(Math.Abs(dr.Item("importe")), "n") / BE_Vou.Tipo_Cambio, "n")
                    End If
                Else

                    Det.Importe_Soles = Format(Format(Math.Abs(dr.Item("importe")), "n") * BE_Vou.Tipo_Cambio, "n")
                    Det.Importe_Dolares = Format(Math.Abs(dr.Item("importe")), "n")

                    If dr.Item("dh") = "H" Then
                        Importe_Total_Inv = Importe_Total_Inv + Format(Format(Math.Abs(dr.Item("importe")), "n") * BE_Vou.Tipo_Cambio, "n")
                        Importe_Soles_Inv = Importe_Soles_Inv + Format(Math.Abs(dr.Item("importe")), "n")
                    Else
                        Importe_Total = Importe_Total + Format(Format(Math.Abs(dr.Item("importe")), "n") * BE_Vou.Tipo_Cambio, "n")
                        Importe_Soles = Importe_Soles + Format(Math.Abs(dr.Item("importe")), "n")
                    End If

                End If

                lst_det.Add(Det)


            Next


            ' Rounding per line can leave one currency unbalanced while the other matches. For
            ' example, a bank credit of 100 soles (28.57 dollars) against two 50-sol debits of
            ' 14.29 dollars each balances in soles, but the dollars give 28.58 against 28.57, so a
            ' 0.01-dollar line is added here.
            If Importe_Total = Importe_Total_Inv And Importe_Soles <> Importe_Soles_Inv Then

                'AGREGO DIFERENCIA DE CAMBIO
                Secuencia = Secuencia + 1

                Det = New Voucher_BE.DetalleBE

                Det.Secuencia = Secuencia

                Det.Partida = ""
                Det.Codigo_Concepto = 0
                Det.Tipo_Persona = BE.Tipo_Persona
                Det.IdPersona = BE.IdPersona
                Det.Glosa = BE.Descripcion
                Det.Codigo_Documento = BE.Codigo_Documento
                Det.Documento = BE.Documento
                Det.Centro_Costo = ""
                Det.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")

                Det.Fecha = BE.Fecha
                Det.Fecha_Vencimiento = Nothing

                Det.IdProyecto = BE.IdProyecto
                Det.Flag_Inafecto = "S"
                Det.Flag_Afecto = "N"

                Det.Tipo_Cambio = BE_Vou.Tipo_Cambio
                Det.Codigo_Moneda = BE_Vou.Codigo_Moneda
                Det.Moneda = BE_Vou.Moneda

                ' A larger debit dollar total is offset by a credit to the gain account, otherwise
                ' by a debit to the loss account. Only the dollar amount is filled, and soles stay
                ' 0.
                If Importe_Soles > Importe_Soles_Inv Then
                    Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    Det.DH = "H"
                    Det.Importe_Soles = 0
                    Det.Importe_Dolares = Format(Importe_Soles - Importe_Soles_Inv, "n")
                Else
                    Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    Det.DH = "D"
                    Det.Importe_Soles = 0
                    Det.Importe_Dolares = Format(Importe_Soles_Inv - Importe_Soles, "n")
                End If

                lst_det.Add(Det)

            Else

                ' In the mirror case the dollars balance but the soles differ, so the difference
                ' line carries only soles. When both currencies differ or both match, no line is
                ' added.
                If Importe_Soles = Importe_Soles_Inv And Importe_Total <> Importe_Total_Inv Then

                    'AGREGO DIFERENCIA DE CAMBIO
                    Secuencia = Secuencia + 1

                    Det = New Voucher_BE.DetalleBE

                    Det.Secuencia = Secuencia

                    Det.Partida = ""
                    Det.Codigo_Concepto = 0
                    Det.Tipo_Persona = BE.Tipo_Persona
                    Det.IdPersona = BE.IdPersona
                    Det.Glosa = BE.Descripcion
                    Det.Codigo_Documento = BE.Codigo_Documento
                    Det.Documento = BE.Documento
                    Det.Centro_Costo = ""
                    Det.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")

                    Det.Fecha = BE.Fecha
                    Det.Fecha_Vencimiento = Nothing

                    Det.IdProyecto = BE.IdProyecto
                    Det.Flag_Inafecto = "S"
                    Det.Flag_Afecto = "N"

                    Det.Tipo_Cambio = BE_Vou.Tipo_Cambio
                    Det.Codigo_Moneda = BE_Vou.Codigo_Moneda
                    Det.Moneda = BE_Vou.Moneda

                    ' A larger debit soles total produces a credit to the gain account, and a
                    ' smaller one produces a debit to the loss account for the gap.
                    If Importe_Total > Importe_Total_Inv Then
                        Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                        Det.DH = "H"
                        Det.Importe_Soles = Format(Importe_Total - Importe_Total_Inv, "n")
                        Det.Importe_Dolares = 0
                    Else
                        Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                        Det.DH = "D"
                        Det.Importe_Soles = Format(Importe_Total_Inv - Importe_Total, "n")
                        Det.Importe_Dolares = 0
                    End If

                    lst_det.Add(Det)

                End If
            End If

            ' The method only fills BE_Vou; nothing here writes it to storage.
            BE_Vou.Detalles = lst_det


        Catch ex As Exception
            ' Any failure, including a lookup or conversion error on a row, is shown to the user
            ' and swallowed. The caller gets no signal, and BE_Vou.Detalles may keep its previous
            ' value.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
