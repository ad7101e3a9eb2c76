' Builds the accounting voucher for a compensation, prints it, and opens it in the voucher editor.
' Grabar_Voucher copies header data from the form's BE entity into the shared BE_Vou, then turns
' each row of TB into a detail line, choosing its account by whether the row points to a
' provision, a sales transaction, or a manually entered account. It then adds one
' exchange-difference line when one currency balances and the other does not. Imprimir and
' Ver_Asiento act only once both _Id_Registro and IdVoucher are positive, so they depend on a
' voucher id already existing.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Image
Imports System.Convert
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports System.Configuration
Imports System.Math
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Partial Public Class Tran_Compensacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills BE_Vou in place and does not persist it. If an exception occurs, the message goes to
    ''' AlertControl1 and is swallowed, so the caller gets no failure signal. In that case BE_Vou
    ''' may hold partly updated header fields while Detalles keeps its previous list.
    ''' </summary>
    Public Sub Grabar_Voucher()
        Try
            ' DS and DD total the debit side in soles and dollars. HS and HD total the credit
            ' side. These totals drive the balancing line added after the loop.
            Dim DS, DD, HS, HD As Decimal
            Dim BE_Det As Voucher_BE.DetalleBE
            Dim cont As Integer
            HS = 0
            HD = 0
            DS = 0
            DD = 0

            ' Audit id is looked up for the current IdVoucher, so an existing voucher keeps its
            ' audit record.
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(IdVoucher)
            BE_Vou.IdVoucher = IdVoucher
            BE_Vou.Anio = BE.Fecha.Year
            BE_Vou.Mes = BE.Fecha.Month
            ' The same app setting key is used by Ver_Asiento, so both point at the same book.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compensacion")
            BE_Vou.Fecha = BE.Fecha
            BE_Vou.Glosa = BE.Glosa
            BE_Vou.Tipo_Cambio = BE.Tipo_Cambio
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = BE.Codigo_Moneda
            ' Currency code "01" maps to the "S" symbol. Every other code maps to "$".
            If BE.Codigo_Moneda = "01" Then
                BE_Vou.Moneda = "S"
            Else
                BE_Vou.Moneda = "$"
            End If

            cont = 0
            Dim BEDetalles As New List(Of Voucher_BE.DetalleBE)
            ' cont numbers the detail lines from 1, in the order the rows appear in TB.
            For Each Fila As DataRow In TB.Rows
                cont = cont + 1
                BE_Det = New Voucher_BE.DetalleBE
                BE_Det.Secuencia = cont

                ' Rows flagged "N" are linked to a registered document. Their account is looked up
                ' by a fixed description for the voucher's year, not taken from the row.
                If Fila("no_registrado") = "N" Then
                    ' A provision id takes precedence over a transaction id. A row with neither
                    ' keeps Cuenta unset.
                    If Fila("idprovision") > 0 Then
                        If Fila("codigo_moneda") = "01" Then
                            ' Document flags are tested in the order compra, rph, retencion,
                            ' letra, and the first "S" wins. If none matches, Cuenta is left
                            ' unset. Purchase documents of a foreign person always use the
                            ' exterior account.
                            If Documento_BL.Obtener_Flag(Fila("codigo_documento"), "flag_compra") = "S" Then
                                If Persona_BL.Obtener_Variable(Fila("idpersona"), "flag_extranjero", "") = "S" Then
                                    BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR AL EXTERIOR", BE.Fecha.Year)
                                Else
                                    BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR MN", BE.Fecha.Year)
                                End If
                            ElseIf Documento_BL.Obtener_Flag(Fila("codigo_documento"), "flag_rph") = "S" Then
                                BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("HONORARIOS POR PAGAR MN", BE.Fecha.Year)
                            ElseIf Documento_BL.Obtener_Flag(Fila("codigo_documento"), "flag_retencion") = "S" Then
                                BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("RETENCION IGV MN", BE.Fecha.Year)
                            ElseIf Documento_BL.Obtener_Flag(Fila("codigo_documento"), "flag_letra") = "S" Then
                                BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("LETRAS POR PAGAR MN", BE.Fecha.Year)
                            End If
                        Else
                            If Documento_BL.Obtener_Flag(Fila("codigo_documento"), "flag_compra") = "S" Then
                                If Persona_BL.Obtener_Variable(Fila("idpersona"), "flag_extranjero", "") = "S" Then
                                    BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR AL EXTERIOR", BE.Fecha.Year)
                                Else
                                    BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR ME", BE.Fecha.Year)
                                End If
                            ElseIf Documento_BL.Obtener_Flag(Fila("codigo_documento"), "flag_rph") = "S" Then
                                BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("HONORARIOS POR PAGAR ME", BE.Fecha.Year)
                            ElseIf Documento_BL.Obtener_Flag(Fila("codigo_documento"), "flag_retencion") = "S" Then
                                BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("RETENCION IGV ME", BE.Fecha.Year)
                            ElseIf Documento_BL.Obtener_Flag(Fila("codigo_documento"), "flag_letra") = "S" Then
                                BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("LETRAS POR PAGAR ME", BE.Fecha.Year)
                            End If
                        End If
                    ElseIf Fila("idtransaccion") > 0 Then
                        If Fila("codigo_moneda") = "01" Then
                            BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR MN", BE.Fecha.Year)
                        Else
                            BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR ME", BE.Fecha.Year)
                        End If
                    End If
                Else
                    ' Manual rows fall back from explicit account, to partida, to concept code. If
                    ' all three are empty or zero, Cuenta stays unset.
                    If Trim(Fila("cuenta")) <> "" Then
                        BE_Det.Cuenta = Trim(Fila("cuenta"))
                    ElseIf Trim(Fila("partida")) <> "" Then
                        BE_Det.Cuenta = Partida_BL.Obtener_Cuenta(Trim(Fila("partida")), BE.Fecha.Year)
                    ElseIf Fila("codigo_concepto") <> 0 Then
                        BE_Det.Cuenta = Concepto_Contable_BL.Obtener_Cuenta(Fila("codigo_concepto"), BE.Fecha.Year)
                    End If
                End If

                BE_Det.Partida = Trim(Fila("partida"))
                BE_Det.Codigo_Concepto = Fila("codigo_concepto")
                BE_Det.IdAnexo = Fila("idanexo")
                BE_Det.Tipo_Persona = Fila("tipo_persona")
                BE_Det.IdPersona = Fila("idpersona")
                BE_Det.Glosa = Fila("glosa")
                BE_Det.Codigo_Documento = Trim(Fila("codigo_documento"))
                BE_Det.Documento = Trim(Fila("documento"))
                BE_Det.Centro_Costo = Trim(Fila("centro_costo"))
                BE_Det.DH = Fila("dh")
                BE_Det.Analitico = Fila("analitico_contable")
                BE_Det.Fecha = BE.Fecha
                BE_Det.Fecha_Vencimiento = Nothing
                BE_Det.IdProyecto = BE.IdProyecto
                ' Every generated line is marked as not subject to tax.
                BE_Det.Flag_Inafecto = "S"
                BE_Det.Flag_Afecto = "N"
                BE_Det.Tipo_Cambio = Fila("tipo_cambio")
                BE_Det.Codigo_Moneda = Fila("codigo_moneda")
                If Fila("codigo_moneda") = "01" Then
                    BE_Det.Moneda = "S"
                Else
                    BE_Det.Moneda = "$"
                End If
                ' Format with "n" rounds to two decimals and produces a culture-formatted string.
                ' That string is then converted back when assigned, so stored amounts carry two
                ' decimals.
                BE_Det.Importe_Soles = Format(Fila("importe_soles"), "n")
                BE_Det.Importe_Dolares = Format(Fila("importe_dolares"), "n")

                ' Totals use absolute values, so the side comes only from dh. Any dh other than
                ' "D" counts as credit.
                If Fila("dh") = "D" Then
                    DS = DS + Format(Abs(Fila("importe_soles")), "n")
                    DD = DD + Format(Abs(Fila("importe_dolares")), "n")
                Else
                    HS = HS + Format(Abs(Fila("importe_soles")), "n")
                    HD = HD + Format(Abs(Fila("importe_dolares")), "n")
                End If
                BEDetalles.Add(BE_Det)
            Next

            ' This case handles soles that balance while dollars do not. One line is added for the
            ' dollar gap with zero soles. Example: DS = HS = 1000, DD = 300, HD = 295. Then DD >
            ' HD, so a credit gain line of 5.00 dollars is added. If both currencies balance, or
            ' both differ, no line is added.
            If DS = HS And DD <> HD Then
                cont = cont + 1
                BE_Det = New Voucher_BE.DetalleBE
                BE_Det.Secuencia = cont

                BE_Det.Partida = ""
                BE_Det.Codigo_Concepto = 0
                BE_Det.Tipo_Persona = BE.Tipo_Persona
                BE_Det.IdPersona = BE.IdPersona
                BE_Det.Glosa = BE.Glosa
                BE_Det.Codigo_Documento = ""
                BE_Det.Documento = ""
                BE_Det.Centro_Costo = ""
                ' The analytic code of the balancing line is the identity number of the
                ' compensation's person.
                BE_Det.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                BE_Det.Fecha = BE.Fecha
                BE_Det.Fecha_Vencimiento = Nothing
                BE_Det.IdProyecto = BE.IdProyecto
                BE_Det.Flag_Inafecto = "S"
                BE_Det.Flag_Afecto = "N"
                ' The balancing line uses the header's exchange rate and currency, not those of
                ' any row.
                BE_Det.Tipo_Cambio = BE_Vou.Tipo_Cambio
                BE_Det.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_Det.Moneda = BE_Vou.Moneda
                If DD > HD Then
                    BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_Det.DH = "H"
                    BE_Det.Importe_Soles = 0
                    BE_Det.Importe_Dolares = Format(DD - HD, "n")
                Else
                    BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_Det.DH = "D"
                    BE_Det.Importe_Soles = 0
                    BE_Det.Importe_Dolares = Format(HD - DD, "n")
                End If
                BEDetalles.Add(BE_Det)
            ElseIf DD = HD And DS <> HS Then
                cont = cont + 1
                BE_Det = New Voucher_BE.DetalleBE
                BE_Det.Secuencia = cont

                BE_Det.Partida = ""
                BE_Det.Codigo_Concepto = 0
                BE_Det.Tipo_Persona = BE.Tipo_Persona
                BE_Det.IdPersona = BE.IdPersona
                BE_Det.Glosa = BE.Glosa
                BE_Det.Codigo_Documento = ""
                BE_Det.Documento = ""
                BE_Det.Centro_Costo = ""
                BE_Det.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                BE_Det.Fecha = BE.Fecha
                BE_Det.Fecha_Vencimiento = Nothing
                BE_Det.IdProyecto = BE.IdProyecto
                BE_Det.Flag_Inafecto = "S"
                BE_Det.Flag_Afecto = "N"
                BE_Det.Tipo_Cambio = BE_Vou.Tipo_Cambio
                BE_Det.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_Det.Moneda = BE_Vou.Moneda
                If DS > HS Then
                    BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_Det.DH = "H"
                    BE_Det.Importe_Soles = Format(DS - HS, "n")
                    BE_Det.Importe_Dolares = 0
                Else
                    BE_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_Det.DH = "D"
                    BE_Det.Importe_Soles = Format(HS - DS, "n")
                    BE_Det.Importe_Dolares = 0
                End If
                BEDetalles.Add(BE_Det)
            End If
            ' The detail list is swapped in only after all lines are built.
            BE_Vou.Detalles = BEDetalles
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Imprimir()
        Try
            ' Does nothing until the compensation has been saved and has a voucher.
            If _Id_Registro > 0 And IdVoucher > 0 Then
                Dim _DataSet As New DataSet
                ' The report gets both a dataset from the business layer and its own connection
                ' string from General.Conexion.
                _DataSet = Rpt_Contabilidad_BL.Listar_Voucher(IdVoucher)
                Dim Reporte As New Reportes.Win.Rpt_Voucher
                Reporte.SqlConnection1.ConnectionString = General.Conexion()
                Reporte.DataSource = _DataSet
                ' Opens the report preview rather than sending it straight to a printer.
                Reporte.ShowPreview()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the generated voucher in its editor as a sibling MDI child. Unlike the other methods,
    ''' it has no Try block, so exceptions propagate to the caller.
    ''' </summary>
    Public Sub Ver_Asiento()
        If _Id_Registro > 0 And IdVoucher > 0 Then
            Dim frm As Form
            ' The tag "ASIENTO-" plus the voucher id marks an already open editor for this
            ' voucher. That window is focused instead of opening a second copy.
            For Each frm In Me.MdiParent.MdiChildren
                If frm.Tag = "ASIENTO-" & IdVoucher Then
                    frm.Focus()
                    Exit Sub
                End If
            Next
            Dim _Tran_Voucher_Edit As New Tran_Voucher_Edit
            _Tran_Voucher_Edit.Id_Registro = IdVoucher
            ' The accounting year and month come from the emission date editor, not from BE.Fecha.
            _Tran_Voucher_Edit.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            _Tran_Voucher_Edit.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            _Tran_Voucher_Edit.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compensacion")
            ' Setting the tag is what lets the loop above find this window on later calls.
            _Tran_Voucher_Edit.Tag = "ASIENTO-" & IdVoucher
            _Tran_Voucher_Edit.MdiParent = Me.MdiParent
            _Tran_Voucher_Edit.Show()
        End If
    End Sub
End Class
