' Builds an accounting voucher in BE_Vou from a stored bank-account movement: a header taken from
' the movement, one line for the bank account, one line per stored detail row, and, when needed,
' one balancing exchange-difference line. Grabar_Voucher reads the movement header and its detail
' rows through the business-logic classes and replaces their date and description with its
' arguments. As it builds each line, it adds that line's amount to a credit total ("Cabecera") or
' a debit total ("Detalle") in both soles and dollars. Each amount is rounded to two decimals
' through the "n" format before it is added. The method writes nothing to storage itself; its
' result is the header fields and Detalles list it leaves on BE_Vou.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports Reportes.Win
Imports DevExpress.Data.Filtering
Imports System.Configuration

Partial Public Class Tran_Movimiento_Cuenta_Banco_Egreso
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fecha and Glosa replace the stored movement's date and description, so they also decide the
    ''' voucher's year, month and the bank-account lookup year. BE_Vou is not declared in this
    ''' method, so what is built here stays on that object after the call returns.
    ''' </summary>
    Public Sub Grabar_Voucher(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Movimiento As Integer, ByVal Fecha As Date, ByVal Glosa As String)
        Try
            Dim BE_Mov_Ban As New Movimiento_Cuenta_Banco_BE
            Dim dt_Mov_Ban As New DataTable
            ' The header and the detail rows are read with the same three keys. The detail table
            ' must expose the columns read in the loop below (cuenta, partida, codigo_concepto,
            ' importe, dh and the rest).
            BE_Mov_Ban = Movimiento_Cuenta_Banco_BL.Obtener_Cabecera(Codigo_Banco, Cuenta_Banco, Movimiento)
            dt_Mov_Ban = Movimiento_Cuenta_Banco_BL.Listar_Todos_Detalles(Codigo_Banco, Cuenta_Banco, Movimiento)

            ' These overrides must come before the voucher is filled, because every later field
            ' copies its date and glosa from BE_Mov_Ban.
            BE_Mov_Ban.Fecha = Fecha
            BE_Mov_Ban.Descripcion = Glosa

            Dim Suma_Importe_Detalle_Soles As Decimal = 0
            Dim Suma_Importe_Detalle_Dolares As Decimal = 0
            Dim Suma_Importe_Cabecera_Soles As Decimal = 0
            Dim Suma_Importe_Cabecera_Dolares As Decimal = 0

            ' The voucher keeps the IdVoucher already linked to the movement and that voucher's
            ' audit id, so the result stands for that existing voucher rather than a new one.
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(BE_Mov_Ban.IdVoucher)
            BE_Vou.IdVoucher = BE_Mov_Ban.IdVoucher
            BE_Vou.Anio = BE_Mov_Ban.Fecha.Year
            BE_Vou.Mes = BE_Mov_Ban.Fecha.Month
            ' The book code comes from the application's config file, and the flag "S" marks the
            ' voucher as automatic.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_egreso")
            BE_Vou.Fecha = BE_Mov_Ban.Fecha
            BE_Vou.Glosa = BE_Mov_Ban.Descripcion
            BE_Vou.Tipo_Cambio = BE_Mov_Ban.Tipo_Cambio
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = BE_Mov_Ban.Codigo_Moneda
            ' Currency code "01" is treated as soles ("S"); any other code is treated as dollars
            ' ("$").
            If BE_Mov_Ban.Codigo_Moneda = "01" Then BE_Vou.Moneda = "S" Else BE_Vou.Moneda = "$"

            Dim Secuencia_Voucher As Integer = 0
            Dim BE_Vou_Det As New List(Of Voucher_BE.DetalleBE)
            
            ' Sequence numbers run 1 for the bank line, 2 to n+1 for the n detail rows, and n+2
            ' for an exchange-difference line if one is added.
            Secuencia_Voucher = Secuencia_Voucher + 1
            Dim BE_Vou_Det_Banco As New Voucher_BE.DetalleBE
            BE_Vou_Det_Banco.Secuencia = Secuencia_Voucher
            'OBTENEMOS LA CUENTA DEL BANCO
            BE_Vou_Det_Banco.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE_Mov_Ban.Codigo_Banco, BE_Mov_Ban.Cuenta_Banco, BE_Mov_Ban.Fecha.Year)

            BE_Vou_Det_Banco.Partida = ""
            BE_Vou_Det_Banco.Codigo_Concepto = 0
            BE_Vou_Det_Banco.Tipo_Persona = BE_Mov_Ban.Tipo_Persona
            BE_Vou_Det_Banco.IdPersona = BE_Mov_Ban.IdPersona
            BE_Vou_Det_Banco.Glosa = BE_Mov_Ban.Descripcion
            BE_Vou_Det_Banco.Codigo_Documento = BE_Mov_Ban.Codigo_Documento
            BE_Vou_Det_Banco.Documento = BE_Mov_Ban.Documento

            BE_Vou_Det_Banco.Centro_Costo = ""


            ' The bank line goes on the credit side ("H") for an "E" movement. Any other value
            ' puts it on the debit side ("D"), and the line's amount is added to the matching
            ' total below.
            If BE_Mov_Ban.Ingreso_Egreso = "E" Then
                BE_Vou_Det_Banco.DH = "H"
            Else
                BE_Vou_Det_Banco.DH = "D"
            End If
            ' The analytic field on the bank line is the person's "numero_identidad" variable; the
            ' exchange-difference line uses the same value.
            BE_Vou_Det_Banco.Analitico = Persona_BL.Obtener_Variable(BE_Mov_Ban.IdPersona, "numero_identidad", "")
            BE_Vou_Det_Banco.Fecha = BE_Mov_Ban.Fecha
            BE_Vou_Det_Banco.Fecha_Vencimiento = Nothing
            BE_Vou_Det_Banco.IdProyecto = BE_Mov_Ban.IdProyecto
            BE_Vou_Det_Banco.Flag_Inafecto = "S"
            BE_Vou_Det_Banco.Flag_Afecto = "N"

            BE_Vou_Det_Banco.Tipo_Cambio = BE_Vou.Tipo_Cambio
            BE_Vou_Det_Banco.Codigo_Moneda = BE_Vou.Codigo_Moneda
            BE_Vou_Det_Banco.Moneda = BE_Vou.Moneda


            ' For soles, the movement amount is the soles value and dollars are derived from it;
            ' otherwise the amount is in dollars and soles are derived. The result of Format is a
            ' string that is turned back into Decimal by implicit conversion.
            If BE_Vou.Codigo_Moneda = "01" Then
                BE_Vou_Det_Banco.Importe_Soles = Format(CDec(BE_Mov_Ban.Importe), "n")
                ' The amount is rounded before it is divided by the exchange rate, and the
                ' quotient is rounded again. For example, 100 soles at 3.35 gives 29.8507, which
                ' is stored as 29.85.
                BE_Vou_Det_Banco.Importe_Dolares = Format(CDec(Format(CDec(BE_Mov_Ban.Importe), "n")) / BE_Vou.Tipo_Cambio, "n")

                If BE_Mov_Ban.Ingreso_Egreso = "E" Then
                    ' The totals add the same rounded values that go on the line, so any imbalance
                    ' they show comes only from per-line rounding of the converted currency.
                    Suma_Importe_Cabecera_Soles = Suma_Importe_Cabecera_Soles + Format(CDec(BE_Mov_Ban.Importe), "n")
                    Suma_Importe_Cabecera_Dolares = Suma_Importe_Cabecera_Dolares + Format(CDec(Format(CDec(BE_Mov_Ban.Importe), "n")) / BE_Vou.Tipo_Cambio, "n")
                Else
                    Suma_Importe_Detalle_Soles = Suma_Importe_Detalle_Soles + Format(CDec(BE_Mov_Ban.Importe), "n")
                    Suma_Importe_Detalle_Dolares = Suma_Importe_Detalle_Dolares + Format(CDec(Format(CDec(BE_Mov_Ban.Importe), "n")) / BE_Vou.Tipo_Cambio, "n")
                End If
            Else
                ' In the dollar branch the soles value is the rounded dollar amount times the
                ' exchange rate, rounded again to two decimals.
                BE_Vou_Det_Banco.Importe_Soles = Format(CDec(Format(CDec(BE_Mov_Ban.Importe), "n")) * BE_Vou.Tipo_Cambio, "n")
                BE_Vou_Det_Banco.Importe_Dolares = Format(CDec(BE_Mov_Ban.Importe), "n")

                If BE_Mov_Ban.Ingreso_Egreso = "E" Then
                    Suma_Importe_Cabecera_Soles = Suma_Importe_Cabecera_Soles + Format(CDec(Format(CDec(BE_Mov_Ban.Importe), "n")) * BE_Vou.Tipo_Cambio, "n")
                    Suma_Importe_Cabecera_Dolares = Suma_Importe_Cabecera_Dolares + Format(CDec(BE_Mov_Ban.Importe), "n")
                Else
                    Suma_Importe_Detalle_Soles = Suma_Importe_Detalle_Soles + Format(CDec(Format(CDec(BE_Mov_Ban.Importe), "n")) * BE_Vou.Tipo_Cambio, "n")
                    Suma_Importe_Detalle_Dolares = Suma_Importe_Detalle_Dolares + Format(CDec(BE_Mov_Ban.Importe), "n")
                End If

            End If

            BE_Vou_Det.Add(BE_Vou_Det_Banco)

            ' Each stored detail row becomes one voucher line, and its debit or credit side comes
            ' from the row's own dh column.
            For Each Fila As DataRow In dt_Mov_Ban.Rows

                'Insertamos los datos
                Secuencia_Voucher = Secuencia_Voucher + 1
                Dim BE_Vou_Det_Egre As New Voucher_BE.DetalleBE
                BE_Vou_Det_Egre.Secuencia = Secuencia_Voucher
                'CARGAMOS LA CUENTA

                If Trim(Fila("cuenta")) <> "" Then
                    BE_Vou_Det_Egre.Cuenta = Trim(Fila("cuenta"))
                ElseIf Trim(Fila("partida")) <> "" Then
                    BE_Vou_Det_Egre.Cuenta = Partida_BL.Obtener_Cuenta(Trim(Fila("partida")), BE_Mov_Ban.Fecha.Year)
                ElseIf Fila("codigo_concepto") <> 0 Then
                    BE_Vou_Det_Egre.Cuenta = Concepto_Contable_BL.Obtener_Cuenta(Fila("codigo_concepto"), BE_Mov_Ban.Fecha.Year)
                End If

                BE_Vou_Det_Egre.Partida = Trim(Fila("partida"))
                BE_Vou_Det_Egre.Codigo_Concepto = Fila("codigo_concepto")
                BE_Vou_Det_Egre.IdAnexo = Fila("idanexo")
                BE_Vou_Det_Egre.Tipo_Persona = Fila("tipo_persona")
                BE_Vou_Det_Egre.IdPersona = Fila("idpersona")
                BE_Vou_Det_Egre.Glosa = Fila("glosa")
                BE_Vou_Det_Egre.Codigo_Documento = Trim(Fila("codigo_documento"))
                BE_Vou_Det_Egre.Documento = Trim(Fila("documento"))

                BE_Vou_Det_Egre.Centro_Costo = Trim(Fila("centro_costo"))
                BE_Vou_Det_Egre.DH = Fila("dh")
                BE_Vou_Det_Egre.Analitico = Fila("analitico_contable")
                BE_Vou_Det_Egre.Fecha = BE_Mov_Ban.Fecha
                BE_Vou_Det_Egre.Fecha_Vencimiento = Nothing
                BE_Vou_Det_Egre.IdProyecto = BE_Mov_Ban.IdProyecto
                BE_Vou_Det_Egre.Flag_Inafecto = "S"
                BE_Vou_Det_Egre.Flag_Afecto = "N"

                ' Detail lines take their exchange rate and currency from the movement header,
                ' which holds the same values that were copied into BE_Vou.
                BE_Vou_Det_Egre.Tipo_Cambio = BE_Mov_Ban.Tipo_Cambio
                BE_Vou_Det_Egre.Codigo_Moneda = BE_Mov_Ban.Codigo_Moneda
                If BE_Mov_Ban.Codigo_Moneda = "01" Then
                    BE_Vou_Det_Egre.Moneda = "S"
                Else
                    BE_Vou_Det_Egre.Moneda = "$"
                End If

                ' Math.Abs drops the sign of the stored importe, so the direction of each line
                ' comes only from dh.
                If BE_Mov_Ban.Codigo_Moneda = "01" Then
                    BE_Vou_Det_Egre.Importe_Soles = Format(Math.Abs(Fila("importe")), "n")
                    BE_Vou_Det_Egre.Importe_Dolares = Format(CDec(Format(Math.Abs(Fila("importe")), "n")) / BE_Vou.Tipo_Cambio, "n")

                    ' Only "H" counts as credit; any other dh value is added to the debit totals.
                    If Fila("dh") = "H" Then
                        Suma_Importe_Cabecera_Soles = Suma_Importe_Cabecera_Soles + Format(Math.Abs(Fila("importe")), "n")
                        Suma_Importe_Cabecera_Dolares = Suma_Importe_Cabecera_Dolares + Format(CDec(Format(Math.Abs(Fila("importe")), "n")) / BE_Vou.Tipo_Cambio, "n")
                    Else
                        Suma_Importe_Detalle_Soles = Suma_Importe_Detalle_Soles + Format(Math.Abs(Fila("importe")), "n")
                        Suma_Importe_Detalle_Dolares = Suma_Importe_Detalle_Dolares + Format(CDec(Format(Math.Abs(Fila("importe")), "n")) / BE_Vou.Tipo_Cambio, "n")
                    End If
                Else
                    BE_Vou_Det_Egre.Importe_Soles = Format(CDec(Format(Math.Abs(Fila("importe")), "n")) * BE_Vou.Tipo_Cambio, "n")
                    BE_Vou_Det_Egre.Importe_Dolares = Format(Math.Abs(Fila("importe")), "n")

                    If Fila("dh") = "H" Then
                        Suma_Importe_Cabecera_Soles = Suma_Importe_Cabecera_Soles + Format(CDec(Format(Math.Abs(Fila("importe")), "n")) * BE_Vou.Tipo_Cambio, "n")
                        Suma_Importe_Cabecera_Dolares = Suma_Importe_Cabecera_Dolares + Format(Math.Abs(Fila("importe")), "n")
                    Else
                        Suma_Importe_Detalle_Soles = Suma_Importe_Detalle_Soles + Format(CDec(Format(Math.Abs(Fila("importe")), "n")) * BE_Vou.Tipo_Cambio, "n")
                        Suma_Importe_Detalle_Dolares = Suma_Importe_Detalle_Dolares + Format(Math.Abs(Fila("importe")), "n")
                    End If
                End If

                BE_Vou_Det.Add(BE_Vou_Det_Egre)

            Next

            ' A difference line is added only when one currency balances and the other does not.
            ' If both balance, or both differ, no line is added. Example: a 100.00 soles credit
            ' and two 50.00 soles debits at 3.35 balance in soles, but give 29.85 credit against
            ' 14.93 + 14.93 = 29.86 debit in dollars.
            If Suma_Importe_Detalle_Soles = Suma_Importe_Cabecera_Soles And Suma_Importe_Detalle_Dolares <> Suma_Importe_Cabecera_Dolares Then
                Secuencia_Voucher = Secuencia_Voucher + 1
                Dim BE_Vou_Det_Diferencia_Cambio As New Voucher_BE.DetalleBE

                BE_Vou_Det_Diferencia_Cambio.Secuencia = Secuencia_Voucher
                BE_Vou_Det_Diferencia_Cambio.Partida = ""
                BE_Vou_Det_Diferencia_Cambio.Codigo_Concepto = 0
                BE_Vou_Det_Diferencia_Cambio.Tipo_Persona = BE_Mov_Ban.Tipo_Persona
                BE_Vou_Det_Diferencia_Cambio.IdPersona = BE_Mov_Ban.IdPersona
                BE_Vou_Det_Diferencia_Cambio.Glosa = BE_Mov_Ban.Descripcion
                BE_Vou_Det_Diferencia_Cambio.Codigo_Documento = BE_Mov_Ban.Codigo_Documento
                BE_Vou_Det_Diferencia_Cambio.Documento = BE_Mov_Ban.Documento
                BE_Vou_Det_Diferencia_Cambio.Centro_Costo = ""
                BE_Vou_Det_Diferencia_Cambio.Analitico = Persona_BL.Obtener_Variable(BE_Mov_Ban.IdPersona, "numero_identidad", "")
                BE_Vou_Det_Diferencia_Cambio.Fecha = BE_Mov_Ban.Fecha
                BE_Vou_Det_Diferencia_Cambio.Fecha_Vencimiento = Nothing
                BE_Vou_Det_Diferencia_Cambio.IdProyecto = BE_Mov_Ban.IdProyecto
                BE_Vou_Det_Diferencia_Cambio.Flag_Inafecto = "S"
                BE_Vou_Det_Diferencia_Cambio.Flag_Afecto = "N"

                BE_Vou_Det_Diferencia_Cambio.Tipo_Cambio = BE_Vou.Tipo_Cambio
                BE_Vou_Det_Diferencia_Cambio.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_Vou_Det_Diferencia_Cambio.Moneda = BE_Vou.Moneda


                ' The difference goes on the smaller side. In the example above, debit dollars
                ' exceed credit by 0.01, so a 0.01 dollar credit line is booked to the "GANANCIA"
                ' automatic account with zero soles. The line is not added back into the totals.
                If Suma_Importe_Detalle_Dolares > Suma_Importe_Cabecera_Dolares Then
                    BE_Vou_Det_Diferencia_Cambio.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE_Mov_Ban.Fecha.Year)
                    BE_Vou_Det_Diferencia_Cambio.DH = "H"
                    BE_Vou_Det_Diferencia_Cambio.Importe_Soles = 0
                    BE_Vou_Det_Diferencia_Cambio.Importe_Dolares = Format(Suma_Importe_Detalle_Dolares - Suma_Importe_Cabecera_Dolares, "n")
                Else
                    BE_Vou_Det_Diferencia_Cambio.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE_Mov_Ban.Fecha.Year)
                    BE_Vou_Det_Diferencia_Cambio.DH = "D"
                    BE_Vou_Det_Diferencia_Cambio.Importe_Soles = 0
                    BE_Vou_Det_Diferencia_Cambio.Importe_Dolares = Format(Suma_Importe_Cabecera_Dolares - Suma_Importe_Detalle_Dolares, "n")
                End If
                BE_Vou_Det.Add(BE_Vou_Det_Diferencia_Cambio)
            ElseIf Suma_Importe_Detalle_Dolares = Suma_Importe_Cabecera_Dolares And Suma_Importe_Detalle_Soles <> Suma_Importe_Cabecera_Soles Then
                Secuencia_Voucher = Secuencia_Voucher + 1
                Dim BE_Vou_Det_Diferencia_Cambio As New Voucher_BE.DetalleBE

                BE_Vou_Det_Diferencia_Cambio.Secuencia = Secuencia_Voucher
                BE_Vou_Det_Diferencia_Cambio.Partida = ""
                BE_Vou_Det_Diferencia_Cambio.Codigo_Concepto = 0
                BE_Vou_Det_Diferencia_Cambio.Tipo_Persona = BE_Mov_Ban.Tipo_Persona
                BE_Vou_Det_Diferencia_Cambio.IdPersona = BE_Mov_Ban.IdPersona
                BE_Vou_Det_Diferencia_Cambio.Glosa = BE_Mov_Ban.Descripcion
                BE_Vou_Det_Diferencia_Cambio.Codigo_Documento = BE_Mov_Ban.Codigo_Documento
                BE_Vou_Det_Diferencia_Cambio.Documento = BE_Mov_Ban.Documento
                BE_Vou_Det_Diferencia_Cambio.Centro_Costo = ""
                BE_Vou_Det_Diferencia_Cambio.Analitico = Persona_BL.Obtener_Variable(BE_Mov_Ban.IdPersona, "numero_identidad", "")
                BE_Vou_Det_Diferencia_Cambio.Fecha = BE_Mov_Ban.Fecha
                BE_Vou_Det_Diferencia_Cambio.Fecha_Vencimiento = Nothing
                BE_Vou_Det_Diferencia_Cambio.IdProyecto = BE_Mov_Ban.IdProyecto
                BE_Vou_Det_Diferencia_Cambio.Flag_Inafecto = "S"
                BE_Vou_Det_Diferencia_Cambio.Flag_Afecto = "N"

                BE_Vou_Det_Diferencia_Cambio.Tipo_Cambio = BE_Vou.Tipo_Cambio
                BE_Vou_Det_Diferencia_Cambio.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_Vou_Det_Diferencia_Cambio.Moneda = BE_Vou.Moneda

                ' Surplus debit soles produce a credit line on the "GANANCIA" account; surplus
                ' credit soles produce a debit line on the "PERDIDA" account. Each is looked up
                ' for the movement's year.
                If Suma_Importe_Detalle_Soles > Suma_Importe_Cabecera_Soles Then
                    BE_Vou_Det_Diferencia_Cambio.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE_Mov_Ban.Fecha.Year)
                    BE_Vou_Det_Diferencia_Cambio.DH = "H"
                    BE_Vou_Det_Diferencia_Cambio.Importe_Soles = Format(Suma_Importe_Detalle_Soles - Suma_Importe_Cabecera_Soles, "n")
                    BE_Vou_Det_Diferencia_Cambio.Importe_Dolares = 0
                Else
                    BE_Vou_Det_Diferencia_Cambio.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE_Mov_Ban.Fecha.Year)
                    BE_Vou_Det_Diferencia_Cambio.DH = "D"
                    BE_Vou_Det_Diferencia_Cambio.Importe_Soles = Format(Suma_Importe_Cabecera_Soles - Suma_Importe_Detalle_Soles, "n")
                    BE_Vou_Det_Diferencia_Cambio.Importe_Dolares = 0
                End If
                BE_Vou_Det.Add(BE_Vou_Det_Diferencia_Cambio)
            End If

            ' Detalles is assigned only after every line is built. If an exception occurs earlier,
            ' the header fields above may already be changed while Detalles keeps its previous
            ' value.
            BE_Vou.Detalles = BE_Vou_Det

        Catch ex As Exception
            ' Every exception, whether from the lookups, the column reads or the conversions, ends
            ' here. The user sees an alert with the exception message, and nothing is rethrown to
            ' the caller.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
