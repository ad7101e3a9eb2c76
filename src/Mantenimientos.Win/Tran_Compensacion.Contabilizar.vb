' Posts compensation records from this form to accounting vouchers. Contabilizar asks whether to
' post every loaded row or only the focused one, stores the chosen rows in Filas, locks the
' toolbar and starts BackgroundWorker2. Contabilizar_Inicio walks Filas and skips rows whose
' period is closed for the compensation book. For each other row it calls Grabar_Voucher to fill
' the shared BE_Vou, then passes BE_Vou to Compensacion_BL.Contabiliza. Msje_Error carries
' failures across these steps, and Contabilizar_Fin unlocks the toolbar and either reports the
' error or refreshes the grid.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

Partial Public Class Tran_Compensacion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds BE_Vou for one compensation from its stored header and detail rows, with the date
    ''' and gloss replaced by the given values. Each detail row becomes one voucher line. One
    ''' exchange-difference line is appended when one currency balances and the other does not.
    ''' BE_Vou is reused, not recreated, so any field not assigned here keeps its value from the
    ''' previous call. Errors are not rethrown: they are left in Msje_Error, which the caller must
    ''' check.
    ''' </summary>
    Public Sub Grabar_Voucher(ByVal IdCompensacion As Integer, ByVal Fecha As Date, ByVal Glosa As String)
        Try

            Dim Be_Cab As New Compensacion_BE
            Dim Dt_Det As New DataTable
            Be_Cab = Compensacion_BL.Obtener_Cabecera(IdCompensacion)
            Dt_Det = Compensacion_BL.Listar_Todos_Detalles(IdCompensacion)
            'Se Cargan con los datos Modificados
            Be_Cab.Fecha = Fecha
            Be_Cab.Glosa = Glosa
            ' Lines marked "D" add their absolute amounts to the first pair of totals. Every other
            ' DH value adds to the _Anticipo pair.
            Dim Importe_Soles As Decimal = 0
            Dim Importe_Dolares As Decimal = 0
            Dim Importe_Soles_Anticipo As Decimal = 0
            Dim Importe_Dolares_Anticipo As Decimal = 0

            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(Be_Cab.IdVoucher)
            BE_Vou.IdVoucher = Be_Cab.IdVoucher
            ' Year and month come from the edited date, so changing the date can move the voucher
            ' to another period.
            BE_Vou.Anio = Be_Cab.Fecha.Year
            BE_Vou.Mes = Be_Cab.Fecha.Month
            ' This is the same app setting key that Contabilizar_Inicio uses for the closed-period
            ' check.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compensacion")
            BE_Vou.Fecha = Be_Cab.Fecha
            BE_Vou.Glosa = Be_Cab.Glosa
            BE_Vou.Tipo_Cambio = Be_Cab.Tipo_Cambio
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = Be_Cab.Codigo_Moneda
            ' Code "01" maps to the symbol "S" and any other code maps to "$". The detail lines
            ' below use the same rule.
            If Be_Cab.Codigo_Moneda = "01" Then
                BE_Vou.Moneda = "S"
            Else
                BE_Vou.Moneda = "$"
            End If
            'Detalle Facturas
            Dim secuencia As Integer = 0
            Dim list_Detalles As New List(Of Voucher_BE.DetalleBE)
            Dim Dt_Det_Fac As Voucher_BE.DetalleBE
            For Each dr As DataRow In Dt_Det.Rows
                secuencia += 1
                Dt_Det_Fac = New Voucher_BE.DetalleBE
                Dt_Det_Fac.Secuencia = secuencia
                ' For registered rows, a row with idprovision > 0 gets a payable account from the
                ' first document flag that matches, checked in the order compra, rph, retencion,
                ' letra. Purchases from a person flagged as foreign use the exterior account in
                ' either currency. A row with only idtransaccion > 0 gets a receivable account. If
                ' no flag matches, or both ids are 0, Cuenta is left unassigned.
                If dr.Item("no_registrado") = "N" Then

                    If dr.Item("idprovision") > 0 Then
                        If dr.Item("codigo_moneda") = "01" Then
                            If Documento_BL.Obtener_Flag(dr.Item("codigo_documento"), "flag_compra") = "S" Then
                                If Persona_BL.Obtener_Variable(dr.Item("idpersona"), "flag_extranjero", "") = "S" Then
                                    Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR AL EXTERIOR", Be_Cab.Fecha.Year)
                                Else
                                    Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR MN", Be_Cab.Fecha.Year)
                                End If
                            ElseIf Documento_BL.Obtener_Flag(dr.Item("codigo_documento"), "flag_rph") = "S" Then
                                Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("HONORARIOS POR PAGAR MN", Be_Cab.Fecha.Year)

                            ElseIf Documento_BL.Obtener_Flag(dr.Item("codigo_documento"), "flag_retencion") = "S" Then
                                Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("RETENCION IGV MN", Be_Cab.Fecha.Year)

                            ElseIf Documento_BL.Obtener_Flag(dr.Item("codigo_documento"), "flag_letra") = "S" Then
                                Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("LETRAS POR PAGAR MN", Be_Cab.Fecha.Year)

                            End If
                        Else
                            If Documento_BL.Obtener_Flag(dr.Item("codigo_documento"), "flag_compra") = "S" Then
                                If Persona_BL.Obtener_Variable(dr.Item("idpersona"), "flag_extranjero", "") = "S" Then
                                    Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR AL EXTERIOR", Be_Cab.Fecha.Year)
                                Else
                                    Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR ME", Be_Cab.Fecha.Year)
                                End If
                            ElseIf Documento_BL.Obtener_Flag(dr.Item("codigo_documento"), "flag_rph") = "S" Then
                                Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("HONORARIOS POR PAGAR ME", Be_Cab.Fecha.Year)

                            ElseIf Documento_BL.Obtener_Flag(dr.Item("codigo_documento"), "flag_retencion") = "S" Then
                                Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("RETENCION IGV ME", Be_Cab.Fecha.Year)

                            ElseIf Documento_BL.Obtener_Flag(dr.Item("codigo_documento"), "flag_letra") = "S" Then
                                Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("LETRAS POR PAGAR ME", Be_Cab.Fecha.Year)

                            End If
                        End If
                    ElseIf dr.Item("idtransaccion") > 0 Then
                        If dr.Item("codigo_moneda") = "01" Then
                            Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR MN", Be_Cab.Fecha.Year)
                        Else
                            Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR ME", Be_Cab.Fecha.Year)
                        End If
                    End If
                Else
                    ' For unregistered rows, the first non-empty source wins: the row's own
                    ' cuenta, then the account of its partida, then the account of its concept.
                    If Trim(dr.Item("cuenta")) <> "" Then
                        Dt_Det_Fac.Cuenta = Trim(dr.Item("cuenta"))
                    ElseIf Trim(dr.Item("partida")) <> "" Then
                        Dt_Det_Fac.Cuenta = Partida_BL.Obtener_Cuenta(Trim(dr.Item("partida")), Be_Cab.Fecha.Year)
                    ElseIf dr.Item("codigo_concepto") <> 0 Then
                        Dt_Det_Fac.Cuenta = Concepto_Contable_BL.Obtener_Cuenta(dr.Item("codigo_concepto"), Be_Cab.Fecha.Year)
                    End If
                End If
                Dt_Det_Fac.Partida = Trim(dr.Item("partida"))
                Dt_Det_Fac.Codigo_Concepto = dr.Item("codigo_concepto")
                Dt_Det_Fac.IdAnexo = dr.Item("idanexo")
                Dt_Det_Fac.Tipo_Persona = dr.Item("tipo_persona")
                Dt_Det_Fac.IdPersona = dr.Item("idpersona")
                Dt_Det_Fac.Glosa = dr.Item("glosa")
                Dt_Det_Fac.Codigo_Documento = Trim(dr.Item("codigo_documento"))
                Dt_Det_Fac.Documento = Trim(dr.Item("documento"))
                Dt_Det_Fac.Centro_Costo = Trim(dr.Item("centro_costo"))
                Dt_Det_Fac.DH = dr.Item("dh")
                Dt_Det_Fac.Analitico = dr.Item("analitico_contable")
                Dt_Det_Fac.Fecha = Be_Cab.Fecha
                Dt_Det_Fac.Fecha_Vencimiento = Nothing
                Dt_Det_Fac.IdProyecto = Be_Cab.IdProyecto
                ' Every line, including the difference line, is marked Flag_Inafecto "S" and
                ' Flag_Afecto "N".
                Dt_Det_Fac.Flag_Inafecto = "S"
                Dt_Det_Fac.Flag_Afecto = "N"
                Dt_Det_Fac.Tipo_Cambio = dr.Item("tipo_cambio")
                Dt_Det_Fac.Codigo_Moneda = dr.Item("codigo_moneda")
                If dr.Item("codigo_moneda") = "01" Then
                    Dt_Det_Fac.Moneda = "S"
                Else
                    Dt_Det_Fac.Moneda = "$"
                End If
                ' Format with "n" produces a two-decimal string, which is converted implicitly
                ' back to Decimal, so amounts are rounded here. For example, 1234.567 becomes
                ' "1,234.57" and then 1234.57.
                Dt_Det_Fac.Importe_Soles = Format(dr.Item("importe_soles"), "n")
                Dt_Det_Fac.Importe_Dolares = Format(dr.Item("importe_dolares"), "n")
                ' Example: D rows of 100.00 and 50.00 and an H row of 150.00 give Importe_Soles
                ' 150 and Importe_Soles_Anticipo 150, so the soles side balances.
                If dr.Item("dh") = "D" Then
                    Importe_Soles += Format(Math.Abs(dr.Item("importe_soles")), "n")
                    Importe_Dolares += Format(Math.Abs(dr.Item("importe_dolares")), "n")
                Else
                    Importe_Soles_Anticipo += Format(Math.Abs(dr.Item("importe_soles")), "n")
                    Importe_Dolares_Anticipo += Format(Math.Abs(dr.Item("importe_dolares")), "n")
                End If
                list_Detalles.Add(Dt_Det_Fac)
            Next
            ' Only one side may be unbalanced. If both currencies differ, or both balance, no
            ' difference line is added. Example: soles 150 vs 150, dollars 45.10 debit vs 45.00
            ' other gives a credit ("H") line on the gain account with Importe_Dolares 0.10 and
            ' Importe_Soles 0.
            If Importe_Soles = Importe_Soles_Anticipo And Importe_Dolares <> Importe_Dolares_Anticipo Then
                secuencia += 1
                Dt_Det_Fac = New Voucher_BE.DetalleBE
                Dt_Det_Fac.Secuencia = secuencia
                Dt_Det_Fac.Partida = ""
                Dt_Det_Fac.Codigo_Concepto = 0
                Dt_Det_Fac.Tipo_Persona = Be_Cab.Tipo_Persona
                Dt_Det_Fac.IdPersona = Be_Cab.IdPersona
                Dt_Det_Fac.Glosa = Be_Cab.Glosa
                Dt_Det_Fac.Codigo_Documento = ""
                Dt_Det_Fac.Documento = ""
                Dt_Det_Fac.Centro_Costo = ""
                ' Analitico on this line is the header person's numero_identidad, not a value from
                ' any detail row.
                Dt_Det_Fac.Analitico = Persona_BL.Obtener_Variable(Be_Cab.IdPersona, "numero_identidad", "")
                Dt_Det_Fac.Fecha = Be_Cab.Fecha
                Dt_Det_Fac.Fecha_Vencimiento = Nothing
                Dt_Det_Fac.IdProyecto = Be_Cab.IdProyecto
                Dt_Det_Fac.Flag_Inafecto = "S"
                Dt_Det_Fac.Flag_Afecto = "N"
                ' Rate and currency come from the voucher header, because this line belongs to no
                ' single detail row.
                Dt_Det_Fac.Tipo_Cambio = BE_Vou.Tipo_Cambio
                Dt_Det_Fac.Codigo_Moneda = BE_Vou.Codigo_Moneda
                Dt_Det_Fac.Moneda = BE_Vou.Moneda
                If Importe_Dolares > Importe_Dolares_Anticipo Then
                    Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", Be_Cab.Fecha.Year)
                    Dt_Det_Fac.DH = "H"
                    Dt_Det_Fac.Importe_Soles = 0
                    Dt_Det_Fac.Importe_Dolares = Format(Importe_Dolares - Importe_Dolares_Anticipo, "n")
                Else
                    Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", Be_Cab.Fecha.Year)
                    Dt_Det_Fac.DH = "D"
                    Dt_Det_Fac.Importe_Soles = 0
                    Dt_Det_Fac.Importe_Dolares = Format(Importe_Dolares_Anticipo - Importe_Dolares, "n")
                End If
                list_Detalles.Add(Dt_Det_Fac)
            ElseIf Importe_Dolares = Importe_Dolares_Anticipo And Importe_Soles <> Importe_Soles_Anticipo Then
                secuencia += 1
                Dt_Det_Fac = New Voucher_BE.DetalleBE
                Dt_Det_Fac.Secuencia = secuencia
                Dt_Det_Fac.Partida = ""
                Dt_Det_Fac.Codigo_Concepto = 0
                Dt_Det_Fac.Tipo_Persona = Be_Cab.Tipo_Persona
                Dt_Det_Fac.IdPersona = Be_Cab.IdPersona
                Dt_Det_Fac.Glosa = Be_Cab.Glosa
                Dt_Det_Fac.Codigo_Documento = ""
                Dt_Det_Fac.Documento = ""
                Dt_Det_Fac.Centro_Costo = ""
                Dt_Det_Fac.Analitico = Persona_BL.Obtener_Variable(Be_Cab.IdPersona, "numero_identidad", "")
                Dt_Det_Fac.Fecha = Be_Cab.Fecha
                Dt_Det_Fac.Fecha_Vencimiento = Nothing
                Dt_Det_Fac.IdProyecto = Be_Cab.IdProyecto
                Dt_Det_Fac.Flag_Inafecto = "S"
                Dt_Det_Fac.Flag_Afecto = "N"
                Dt_Det_Fac.Tipo_Cambio = BE_Vou.Tipo_Cambio
                Dt_Det_Fac.Codigo_Moneda = BE_Vou.Codigo_Moneda
                Dt_Det_Fac.Moneda = BE_Vou.Moneda
                If Importe_Soles > Importe_Soles_Anticipo Then
                    Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", Be_Cab.Fecha.Year)
                    Dt_Det_Fac.DH = "H"
                    Dt_Det_Fac.Importe_Soles = Format(Importe_Soles - Importe_Soles_Anticipo, "n")
                    Dt_Det_Fac.Importe_Dolares = 0
                Else
                    Dt_Det_Fac.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", Be_Cab.Fecha.Year)
                    Dt_Det_Fac.DH = "D"
                    Dt_Det_Fac.Importe_Soles = Format(Importe_Soles_Anticipo - Importe_Soles, "n")
                    Dt_Det_Fac.Importe_Dolares = 0
                End If
                list_Detalles.Add(Dt_Det_Fac)
            End If

            ' Detalles is replaced as a whole, so lines from an earlier call never carry over.
            BE_Vou.Detalles = list_Detalles
        Catch ex As Exception
            ' The message goes into Msje_Error so that Contabilizar_Inicio stops before posting an
            ' incomplete BE_Vou.
            Msje_Error = ex.Message
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Msje_Error is cleared first because both this loop and Contabilizar_Fin treat any non-empty
    ''' value as a failure.
    ''' </summary>
    Public Sub Contabilizar_Inicio()
        Msje_Error = ""
        Dim r As DataRow
        Try
            For Each r In Filas
                Dim Ejercicio As Integer = r("fecha").Year
                Dim aa As Date = r("fecha")
                ' A row whose year and month are closed ("S") for the compensation book is skipped
                ' silently. It does not set Msje_Error, so the final message still reports
                ' success.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(Ejercicio, aa.Month, ConfigurationManager.AppSettings("codigo_libro_compensacion")) <> "S" Then
                    'Proceso de Contabilizar

                    'Graba Ajuste
                    Grabar_Voucher(r("idcompensacion"), r("fecha"), r("glosa"))
                    ' Stops at the first failed voucher build. Rows posted earlier in the loop
                    ' stay posted.
                    If Msje_Error <> "" Then Exit For
                    ' BE_Vou here holds the voucher just built for this row by Grabar_Voucher.
                    Compensacion_BL.Contabiliza(r("idcompensacion"), r("idauditoria"), BE_Vou, r("codigo_estado"))
                End If
            Next
        Catch ex As Exception
            ' An exception from the period check or from Contabiliza also ends the loop, and its
            ' message is kept for Contabilizar_Fin.
            Msje_Error = ex.Message
        End Try


    End Sub
    ''' <summary>
    ''' Undoes the locking done by Contabilizar, re-enabling the same eight buttons and hiding
    ''' BarEditItem1. Both lists must be kept in step when a button is added. The grid is reloaded
    ''' through Actualizar only when Msje_Error is empty.
    ''' </summary>
    Public Sub Contabilizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnCambiarPeriodo.Enabled = True
        btnContabilizar.Enabled = True


        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            AlertControl1.Show(Me, "Contabilizado", "Se contabilzo las Compensaciones", "ok", My.Resources.ok)
            Actualizar()
        End If
    End Sub


    ''' <summary>
    ''' Needs a focused row with idcompensacion &gt; 0. The dialog's Tag "1" means the user answered
    ''' instead of closing it. Respuesta True selects every row of TB with idcompensacion &gt; 0.
    ''' False selects only the focused row. Any other Tag does nothing.
    ''' </summary>
    Public Sub Contabilizar()
        If BandedGridView2.GetFocusedRowCellValue("idcompensacion") > 0 Then
            Dim ms As New Mensaje_Confirmacion
            ms.Titulo = "Contabilizar"
            ms.Mensaje = "¿Desea contabilizar todos los registros? De ser NO, solo se contabilizara el registro seleccionado"
            ms.ShowDialog()
            If ms.Tag = "1" Then
                If ms.Respuesta = True Then
                    Filas = TB.Select("idcompensacion>0")
                Else
                    ' The filter quotes the focused id, so it matches only rows whose
                    ' idcompensacion equals that value.
                    Filas = TB.Select("idcompensacion='" & BandedGridView2.GetFocusedRowCellValue("idcompensacion") & "'")
                End If
                ' The toolbar is locked before the worker starts so that no other action, or a
                ' second posting run, begins while Filas is being processed. Contabilizar_Fin
                ' reverses this.
                BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnNuevo.Enabled = False
                btnEditar.Enabled = False
                btnAnular.Enabled = False
                btnActualizar.Enabled = False
                btnBuscar.Enabled = False
                btnAuditoria.Enabled = False
                btnCambiarPeriodo.Enabled = False
                btnContabilizar.Enabled = False
                BackgroundWorker2.RunWorkerAsync()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
