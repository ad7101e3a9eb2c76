' Turns the purchase document held in BE_Prov, plus the rows of TB_Det, into an automatic
' accounting voucher in BE_Vou. Grabar_Voucher first copies the header data. It then appends
' detail lines in a fixed order: detracción, guarantee fund, the payable line, IGV, ISC, one line
' per TB_Det row, and finally a rounding line when only one currency fails to balance. Each line's
' account comes from General_BL or Partida_BL lookups for BE_Prov.Anio_Contable, and its debit or
' credit side flips when Documento_BL flags the document type as a credit note. Running debit and
' credit totals in both currencies drive the closing rounding step, so BE_Prov, TB_Det and
' IdVoucher must be filled before the call.
Imports Utilitarios
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports Reportes.Win

Partial Public Class Tran_Documento_Recepcion_Compra_Edit : Inherits DevExpress.XtraEditors.XtraForm

    '//////////////////////////////////////////////////////////////////'
    '<---------------------SECCION DE GRABAR COMPROBANTE--------------->'
    '//////////////////////////////////////////////////////////////////'
    Sub Grabar_Voucher()
        ' Any exception from the lookups, conversions or divisions ends in the Catch below.
        ' BE_Vou.Detalles is only assigned as the very last step, so a failure leaves the header
        ' fields already overwritten while the previous detail list stays in place.
        Try
            Dim Secuencia As Integer
            ' Running totals in both currencies. The *_DH pair sums every line posted on the debit
            ' side (D) and the *_HD pair every line posted on the credit side (H). Each amount is
            ' added already rounded, exactly as stored on its line, so the totals compare the
            ' voucher as it was built.
            Dim Imp_Sol_DH, Imp_Dol_DH, Imp_Sol_HD, Imp_Dol_HD As Decimal
            Dim DetalleBE As Voucher_BE.DetalleBE
            Dim DetallesBE As List(Of Voucher_BE.DetalleBE)
            Imp_Sol_HD = 0
            Imp_Dol_HD = 0
            Imp_Sol_DH = 0
            Imp_Dol_DH = 0
            ' IdAuditoria is fetched through Voucher_BL for the voucher identified by the form's
            ' IdVoucher field.
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(IdVoucher)
            BE_Vou.IdVoucher = IdVoucher
            ' Year and month come from BE_Prov's accounting period, not from its document date,
            ' which is copied separately below. The same Anio_Contable is passed to every account
            ' lookup in this method.
            BE_Vou.Anio = BE_Prov.Anio_Contable
            BE_Vou.Mes = BE_Prov.Mes_Contable
            ' The journal code is read from the application configuration key codigo_libro_compra.
            ' If that key is absent, AppSettings yields Nothing and the voucher gets no book code.
            BE_Vou.Codigo_Libro = System.Configuration.ConfigurationManager.AppSettings.Item("codigo_libro_compra")
            BE_Vou.Fecha = BE_Prov.Fecha
            BE_Vou.Glosa = BE_Prov.Glosa
            BE_Vou.Tipo_Cambio = BE_Prov.Tipo_Cambio
            ' Flag_Automatico is fixed to S for every voucher built by this method.
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = BE_Prov.Codigo_Moneda
            BE_Vou.Moneda = BE_Prov.Moneda
            Secuencia = 0
            DetallesBE = New List(Of Voucher_BE.DetalleBE)

            'Detracciones
            If (BE_Prov.Codigo_Moneda = "01" And BE_Prov.Detraccion_Soles > 0) Or (BE_Prov.Codigo_Moneda = "02" And BE_Prov.Detraccion_Dolares > 0) Then
                ' The detracción line is added only when the amount in the document's own currency
                ' is positive: code 01 checks Detraccion_Soles and 02 checks Detraccion_Dolares.
                ' Any other currency code skips the line entirely.
                Secuencia += 1
                DetalleBE = New Voucher_BE.DetalleBE
                DetalleBE.Secuencia = Secuencia
                ' The account is the automatic account registered as DETRACCIONES POR PAGAR for
                ' the accounting year.
                DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("DETRACCIONES POR PAGAR", BE_Prov.Anio_Contable)
                ' Partida, concept and cost centre are blank or zero on generated lines; only the
                ' TB_Det rows below carry their own partida and centro_costo.
                DetalleBE.Partida = ""
                DetalleBE.Codigo_Concepto = 0
                DetalleBE.Tipo_Persona = BE_Prov.Tipo_Persona
                DetalleBE.IdPersona = BE_Prov.IdPersona
                DetalleBE.Glosa = BE_Prov.Glosa
                DetalleBE.Codigo_Documento = BE_Prov.Codigo_Documento
                DetalleBE.Documento = BE_Prov.Documento
                DetalleBE.Centro_Costo = ""
                ' A payable-type line goes on the credit side (H) for a normal purchase and on the
                ' debit side (D) when the document type has flag_notacredito = S. The flag is
                ' queried again for each line and each accumulation, so all of them see the same
                ' answer only if the document type does not change meanwhile.
                If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                    DetalleBE.DH = "D"
                Else
                    DetalleBE.DH = "H"
                End If
                ' Analitico holds the supplier's numero_identidad as returned by Persona_BL. The
                ' same lookup is repeated for every line of the voucher.
                DetalleBE.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                DetalleBE.Fecha = BE_Prov.Fecha
                DetalleBE.Fecha_Vencimiento = BE_Prov.Vencimiento
                DetalleBE.IdProyecto = BE_Prov.IdProyecto
                ' Every line built here is marked afecto S and inafecto N, including the TB_Det
                ' rows whose no_afecto amount is folded into their total.
                DetalleBE.Flag_Inafecto = "N"
                DetalleBE.Flag_Afecto = "S"
                ' Rate and currency are taken from BE_Vou, which was just copied from BE_Prov, so
                ' every line carries the header's rate.
                DetalleBE.Tipo_Cambio = BE_Vou.Tipo_Cambio
                DetalleBE.Codigo_Moneda = BE_Vou.Codigo_Moneda
                DetalleBE.Moneda = BE_Vou.Moneda
                ' Each currency branch stores the line's two amounts and then adds those same
                ' rounded amounts to the DH totals for a credit note or to the HD totals
                ' otherwise, matching the side chosen above. The Else branch handles every code
                ' other than 01.
                If BE_Prov.Codigo_Moneda = "01" Then
                    ' In soles the stored amount is the document value and the dollar amount is
                    ' derived from it. Format with n rounds to two decimals as text in the current
                    ' culture, and that text is converted back to a number. For example, 1234.567
                    ' becomes 1234.57, and at Tipo_Cambio 3.5 the dollar side is 1234.57 / 3.5 =
                    ' 352.734..., stored as 352.73. A zero Tipo_Cambio throws and ends in the
                    ' Catch.
                    DetalleBE.Importe_Soles = Format(BE_Prov.Detraccion_Soles, "n")
                    DetalleBE.Importe_Dolares = Format(CDec(Format(BE_Prov.Detraccion_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    'Creando Acumulado
                    If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                        'Acumulado Nota Credito
                        Imp_Sol_DH = Imp_Sol_DH + Format(BE_Prov.Detraccion_Soles, "n")
                        Imp_Dol_DH = Imp_Dol_DH + Format(CDec(Format(BE_Prov.Detraccion_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    Else
                        'Acumulado Documento Normal
                        Imp_Sol_HD = Imp_Sol_HD + Format(BE_Prov.Detraccion_Soles, "n")
                        Imp_Dol_HD = Imp_Dol_HD + Format(CDec(Format(BE_Prov.Detraccion_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    End If
                Else
                    ' For dollar documents the roles swap. The dollar amount is the rounded
                    ' document value, and soles are that rounded value times the rate. For
                    ' example, 250.456 becomes 250.46, and 250.46 × 3.7 = 926.702 is stored as
                    ' 926.70.
                    DetalleBE.Importe_Soles = Format(CDec(Format(BE_Prov.Detraccion_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                    DetalleBE.Importe_Dolares = Format(BE_Prov.Detraccion_Dolares, "n")
                    'Creando Acumulado
                    If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                        'Acumulado Nota Credito
                        Imp_Sol_DH = Imp_Sol_DH + Format(CDec(Format(BE_Prov.Detraccion_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                        Imp_Dol_DH = Imp_Dol_DH + Format(BE_Prov.Detraccion_Dolares, "n")
                    Else
                        'Acumulado Documento Normal
                        Imp_Sol_HD = Imp_Sol_HD + Format(CDec(Format(BE_Prov.Detraccion_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                        Imp_Dol_HD = Imp_Dol_HD + Format(BE_Prov.Detraccion_Dolares, "n")
                    End If
                End If
                DetallesBE.Add(DetalleBE)
            End If

            'Fondo de garantia
            If (BE_Prov.Codigo_Moneda = "01" And BE_Prov.Fondo_Garantia_Soles > 0) Or (BE_Prov.Codigo_Moneda = "02" And BE_Prov.Fondo_Garantia_Dolares > 0) Then
                ' The guarantee fund line follows the same rules as the detracción line, except
                ' that its account depends on the currency: it is looked up as FONDO DE GARANTIA
                ' MN or ME inside the amount branch.
                Secuencia += 1
                DetalleBE = New Voucher_BE.DetalleBE
                DetalleBE.Secuencia = Secuencia
                DetalleBE.Partida = ""
                DetalleBE.Codigo_Concepto = 0
                DetalleBE.Tipo_Persona = BE_Prov.Tipo_Persona
                DetalleBE.IdPersona = BE_Prov.IdPersona
                DetalleBE.Glosa = BE_Prov.Glosa
                DetalleBE.Codigo_Documento = BE_Prov.Codigo_Documento
                DetalleBE.Documento = BE_Prov.Documento
                DetalleBE.Centro_Costo = ""
                If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                    DetalleBE.DH = "D"
                Else
                    DetalleBE.DH = "H"
                End If
                DetalleBE.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                DetalleBE.Fecha = BE_Prov.Fecha
                DetalleBE.Fecha_Vencimiento = BE_Prov.Vencimiento
                DetalleBE.IdProyecto = BE_Prov.IdProyecto
                DetalleBE.Flag_Inafecto = "N"
                DetalleBE.Flag_Afecto = "S"
                DetalleBE.Tipo_Cambio = BE_Vou.Tipo_Cambio
                DetalleBE.Codigo_Moneda = BE_Vou.Codigo_Moneda
                DetalleBE.Moneda = BE_Vou.Moneda
                If BE_Prov.Codigo_Moneda = "01" Then
                    DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FONDO DE GARANTIA MN", BE_Prov.Anio_Contable)
                    DetalleBE.Importe_Soles = Format(BE_Prov.Fondo_Garantia_Soles, "n")
                    DetalleBE.Importe_Dolares = Format(CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    'Creando Acumulado
                    If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                        'Acumulado Nota Credito
                        Imp_Sol_DH = Imp_Sol_DH + Format(BE_Prov.Fondo_Garantia_Soles, "n")
                        Imp_Dol_DH = Imp_Dol_DH + Format(CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    Else
                        'Acumulado Documento Normal
                        Imp_Sol_HD = Imp_Sol_HD + Format(BE_Prov.Fondo_Garantia_Soles, "n")
                        Imp_Dol_HD = Imp_Dol_HD + Format(CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    End If
                Else
                    DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FONDO DE GARANTIA ME", BE_Prov.Anio_Contable)
                    DetalleBE.Importe_Soles = Format(CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                    DetalleBE.Importe_Dolares = Format(BE_Prov.Fondo_Garantia_Dolares, "n")
                    'Creando Acumulado
                    If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                        'Acumulado Nota Credito
                        Imp_Sol_DH = Imp_Sol_DH + Format(CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                        Imp_Dol_DH = Imp_Dol_DH + Format(BE_Prov.Fondo_Garantia_Dolares, "n")
                    Else
                        'Acumulado Documento Normal
                        Imp_Sol_HD = Imp_Sol_HD + Format(CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                        Imp_Dol_HD = Imp_Dol_HD + Format(BE_Prov.Fondo_Garantia_Dolares, "n")
                    End If
                End If
                DetallesBE.Add(DetalleBE)
            End If

            'Cuenta 42
            Secuencia += 1
            ' The payable line is always added, even when its amount is zero. A supplier whose
            ' flag_extranjero is S uses the foreign-invoices account whatever the currency;
            ' otherwise the MN or ME payable account follows Codigo_Moneda.
            DetalleBE = New Voucher_BE.DetalleBE
            DetalleBE.Secuencia = Secuencia
            If Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "flag_extranjero", "") = "S" Then 'Extranjero
                DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR AL EXTERIOR", BE_Prov.Anio_Contable)
            Else
                If BE_Prov.Codigo_Moneda = "01" Then
                    DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR MN", BE_Prov.Anio_Contable)
                Else
                    DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR ME", BE_Prov.Anio_Contable)
                End If
            End If
            DetalleBE.Partida = ""
            DetalleBE.Codigo_Concepto = 0
            DetalleBE.Tipo_Persona = BE_Prov.Tipo_Persona
            DetalleBE.IdPersona = BE_Prov.IdPersona
            DetalleBE.Glosa = BE_Prov.Glosa
            DetalleBE.Codigo_Documento = BE_Prov.Codigo_Documento
            DetalleBE.Documento = BE_Prov.Documento
            DetalleBE.Centro_Costo = ""
            If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                DetalleBE.DH = "D"
            Else
                DetalleBE.DH = "H"
            End If
            DetalleBE.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
            DetalleBE.Fecha = BE_Prov.Fecha
            DetalleBE.Fecha_Vencimiento = BE_Prov.Vencimiento
            DetalleBE.IdProyecto = BE_Prov.IdProyecto
            DetalleBE.Flag_Inafecto = "N"
            DetalleBE.Flag_Afecto = "S"
            DetalleBE.Tipo_Cambio = BE_Vou.Tipo_Cambio
            DetalleBE.Codigo_Moneda = BE_Vou.Codigo_Moneda
            DetalleBE.Moneda = BE_Vou.Moneda
            If BE_Prov.Codigo_Moneda = "01" Then
                ' The payable amount is the net owed to the supplier: the total minus the
                ' detracción and the guarantee fund, each rounded to two decimals before
                ' subtracting. For example, 1180.00 - 118.00 - 0.00 = 1062.00. Both deductions are
                ' subtracted whether or not their own lines were added above.
                DetalleBE.Importe_Soles = Format(CDec(Format(BE_Prov.Total_Soles, "n")) - CDec(Format(BE_Prov.Detraccion_Soles, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n")), "n")
                ' The dollar side divides the rounded net by the rate and rounds once. It can
                ' therefore differ by a cent from the separately rounded dollar amounts of the
                ' other lines, and such gaps are what the rounding line at the end absorbs.
                DetalleBE.Importe_Dolares = Format((CDec(Format(BE_Prov.Total_Soles, "n")) - CDec(Format(BE_Prov.Detraccion_Soles, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n"))) / BE_Prov.Tipo_Cambio, "n")
                'Creando Acumulado
                If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                    'Acumulado Nota Credito
                    Imp_Sol_DH = Imp_Sol_DH + Format(CDec(Format(BE_Prov.Total_Soles, "n")) - CDec(Format(BE_Prov.Detraccion_Soles, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n")), "n")
                    Imp_Dol_DH = Imp_Dol_DH + Format((CDec(Format(BE_Prov.Total_Soles, "n")) - CDec(Format(BE_Prov.Detraccion_Soles, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n"))) / BE_Prov.Tipo_Cambio, "n")
                Else
                    'Acumulado Documento Normal
                    Imp_Sol_HD = Imp_Sol_HD + Format(CDec(Format(BE_Prov.Total_Soles, "n")) - CDec(Format(BE_Prov.Detraccion_Soles, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n")), "n")
                    Imp_Dol_HD = Imp_Dol_HD + Format((CDec(Format(BE_Prov.Total_Soles, "n")) - CDec(Format(BE_Prov.Detraccion_Soles, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Soles, "n"))) / BE_Prov.Tipo_Cambio, "n")
                End If
            Else
                ' In dollars the net is computed on the rounded dollar values first and only then
                ' multiplied by the rate. For example, (500.00 - 50.00 - 0.00) × 3.7 = 1665.00.
                DetalleBE.Importe_Soles = Format((CDec(Format(BE_Prov.Total_Dolares, "n")) - CDec(Format(BE_Prov.Detraccion_Dolares, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n"))) * BE_Prov.Tipo_Cambio, "n")
                DetalleBE.Importe_Dolares = Format(CDec(Format(BE_Prov.Total_Dolares, "n")) - CDec(Format(BE_Prov.Detraccion_Dolares, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n")), "n")
                'Creando Acumulado
                If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                    'Acumulado Nota Credito
                    Imp_Sol_DH = Imp_Sol_DH + Format((CDec(Format(BE_Prov.Total_Dolares, "n")) - CDec(Format(BE_Prov.Detraccion_Dolares, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n"))) * BE_Prov.Tipo_Cambio, "n")
                    Imp_Dol_DH = Imp_Dol_DH + Format(CDec(Format(BE_Prov.Total_Dolares, "n")) - CDec(Format(BE_Prov.Detraccion_Dolares, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n")), "n")
                Else
                    'Acumulado Documento Normal
                    Imp_Sol_HD = Imp_Sol_HD + Format((CDec(Format(BE_Prov.Total_Dolares, "n")) - CDec(Format(BE_Prov.Detraccion_Dolares, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n"))) * BE_Prov.Tipo_Cambio, "n")
                    Imp_Dol_HD = Imp_Dol_HD + Format(CDec(Format(BE_Prov.Total_Dolares, "n")) - CDec(Format(BE_Prov.Detraccion_Dolares, "n")) - CDec(Format(BE_Prov.Fondo_Garantia_Dolares, "n")), "n")
                End If
            End If
            DetallesBE.Add(DetalleBE)

            'IGV
            Secuencia += 1
            DetalleBE = New Voucher_BE.DetalleBE
            DetalleBE.Secuencia = Secuencia
            ' The IGV line sits on the side opposite the payable: debit for a normal purchase,
            ' credit for a credit note. It is always added, even when IGV is zero.
            DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("CREDITO FISCAL", BE_Prov.Anio_Contable)
            DetalleBE.Partida = ""
            DetalleBE.Codigo_Concepto = 0
            DetalleBE.Tipo_Persona = BE_Prov.Tipo_Persona
            DetalleBE.IdPersona = BE_Prov.IdPersona
            DetalleBE.Glosa = BE_Prov.Glosa
            DetalleBE.Codigo_Documento = BE_Prov.Codigo_Documento
            DetalleBE.Documento = BE_Prov.Documento
            DetalleBE.Centro_Costo = ""
            If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                DetalleBE.DH = "H"
            Else
                DetalleBE.DH = "D"
            End If
            DetalleBE.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
            DetalleBE.Fecha = BE_Prov.Fecha
            DetalleBE.Fecha_Vencimiento = BE_Prov.Vencimiento
            DetalleBE.IdProyecto = BE_Prov.IdProyecto
            DetalleBE.Flag_Inafecto = "N"
            DetalleBE.Flag_Afecto = "S"
            DetalleBE.Tipo_Cambio = BE_Vou.Tipo_Cambio
            DetalleBE.Codigo_Moneda = BE_Vou.Codigo_Moneda
            DetalleBE.Moneda = BE_Vou.Moneda
            ' The totals follow the reversed side of this line: a credit note adds to HD and a
            ' normal document adds to DH.
            If BE_Prov.Codigo_Moneda = "01" Then
                DetalleBE.Importe_Soles = Format(BE_Prov.IGV_Soles, "n")
                DetalleBE.Importe_Dolares = Format(CDec(Format(BE_Prov.IGV_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                'Creando Acumulado
                If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                    'Acumulado Nota Credito
                    Imp_Sol_HD = Imp_Sol_HD + Format(BE_Prov.IGV_Soles, "n")
                    Imp_Dol_HD = Imp_Dol_HD + Format(CDec(Format(BE_Prov.IGV_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                Else
                    'Acumulado Documento Normal
                    Imp_Sol_DH = Imp_Sol_DH + Format(BE_Prov.IGV_Soles, "n")
                    Imp_Dol_DH = Imp_Dol_DH + Format(CDec(Format(BE_Prov.IGV_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                End If
            Else
                DetalleBE.Importe_Soles = Format(CDec(Format(BE_Prov.IGV_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                DetalleBE.Importe_Dolares = Format(BE_Prov.IGV_Dolares, "n")
                'Creando Acumulado
                If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                    'Acumulado Nota Credito
                    Imp_Sol_HD = Imp_Sol_HD + Format(CDec(Format(BE_Prov.IGV_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                    Imp_Dol_HD = Imp_Dol_HD + Format(BE_Prov.IGV_Dolares, "n")
                Else
                    'Acumulado Documento Normal
                    Imp_Sol_DH = Imp_Sol_DH + Format(CDec(Format(BE_Prov.IGV_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                    Imp_Dol_DH = Imp_Dol_DH + Format(BE_Prov.IGV_Dolares, "n")
                End If
            End If
            DetallesBE.Add(DetalleBE)

            'ISC
            If (BE_Prov.Codigo_Moneda = "01" And BE_Prov.ISC_Soles > 0) Or (BE_Prov.Codigo_Moneda = "02" And BE_Prov.ISC_Dolares > 0) Then
                Secuencia += 1
                DetalleBE = New Voucher_BE.DetalleBE
                DetalleBE.Secuencia = Secuencia
                ' ISC is optional like the detracción but is posted on the same side as IGV, so it
                ' accumulates into DH for a normal document and into HD for a credit note.
                DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IMPUESTO SELECTIVO AL CONSUMO - ISC", BE_Prov.Anio_Contable)
                DetalleBE.Partida = ""
                DetalleBE.Codigo_Concepto = 0
                DetalleBE.Tipo_Persona = BE_Prov.Tipo_Persona
                DetalleBE.IdPersona = BE_Prov.IdPersona
                DetalleBE.Glosa = BE_Prov.Glosa
                DetalleBE.Codigo_Documento = BE_Prov.Codigo_Documento
                DetalleBE.Documento = BE_Prov.Documento
                DetalleBE.Centro_Costo = ""
                If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                    DetalleBE.DH = "H"
                Else
                    DetalleBE.DH = "D"
                End If
                DetalleBE.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                DetalleBE.Fecha = BE_Prov.Fecha
                DetalleBE.Fecha_Vencimiento = BE_Prov.Vencimiento
                DetalleBE.IdProyecto = BE_Prov.IdProyecto
                DetalleBE.Flag_Inafecto = "N"
                DetalleBE.Flag_Afecto = "S"
                DetalleBE.Tipo_Cambio = BE_Vou.Tipo_Cambio
                DetalleBE.Codigo_Moneda = BE_Vou.Codigo_Moneda
                DetalleBE.Moneda = BE_Vou.Moneda
                If BE_Prov.Codigo_Moneda = "01" Then
                    DetalleBE.Importe_Soles = Format(BE_Prov.ISC_Soles, "n")
                    DetalleBE.Importe_Dolares = Format(CDec(Format(BE_Prov.ISC_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    'Creando Acumulado
                    If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                        'Acumulado Nota Credito
                        Imp_Sol_HD = Imp_Sol_HD + Format(BE_Prov.ISC_Soles, "n")
                        Imp_Dol_HD = Imp_Dol_HD + Format(CDec(Format(BE_Prov.ISC_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    Else
                        'Acumulado Documento Normal
                        Imp_Sol_DH = Imp_Sol_DH + Format(BE_Prov.ISC_Soles, "n")
                        Imp_Dol_DH = Imp_Dol_DH + Format(CDec(Format(BE_Prov.ISC_Soles, "n")) / BE_Prov.Tipo_Cambio, "n")
                    End If
                Else
                    DetalleBE.Importe_Soles = Format(CDec(Format(BE_Prov.ISC_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                    DetalleBE.Importe_Dolares = Format(BE_Prov.ISC_Dolares, "n")
                    'Creando Acumulado
                    If Documento_BL.Obtener_Flag(BE_Prov.Codigo_Documento, "flag_notacredito") = "S" Then
                        'Acumulado Nota Credito
                        Imp_Sol_HD = Imp_Sol_HD + Format(CDec(Format(BE_Prov.ISC_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                        Imp_Dol_HD = Imp_Dol_HD + Format(BE_Prov.ISC_Dolares, "n")
                    Else
                        'Acumulado Documento Normal
                        Imp_Sol_DH = Imp_Sol_DH + Format(CDec(Format(BE_Prov.ISC_Dolares, "n")) * BE_Prov.Tipo_Cambio, "n")
                        Imp_Dol_DH = Imp_Dol_DH + Format(BE_Prov.ISC_Dolares, "n")
                    End If
                End If
                DetallesBE.Add(DetalleBE)
            End If

            'Detalle del detalle Completo
            For Each DR As DataRow In TB_Det.Rows
                ' Each row of TB_Det becomes one line that takes its own side from the dh column,
                ' plus its own glosa, partida and centro_costo. All other fields come from the
                ' document header.
                Secuencia += 1
                DetalleBE = New Voucher_BE.DetalleBE
                DetalleBE.Secuencia = Secuencia
                ' When partida is blank, Cuenta keeps the value a new DetalleBE starts with.
                ' Otherwise Partida_BL maps the trimmed partida to an account for the accounting
                ' year.
                If Trim(DR("partida")) <> "" Then
                    DetalleBE.Cuenta = Partida_BL.Obtener_Cuenta(Trim(DR("partida")), BE_Prov.Anio_Contable)
                End If
                DetalleBE.Partida = Trim(DR("partida"))
                DetalleBE.Codigo_Concepto = 0
                DetalleBE.Tipo_Persona = BE_Prov.Tipo_Persona
                DetalleBE.IdPersona = BE_Prov.IdPersona
                DetalleBE.Glosa = DR("glosa")
                DetalleBE.Codigo_Documento = BE_Prov.Codigo_Documento
                DetalleBE.Documento = BE_Prov.Documento
                DetalleBE.Centro_Costo = Trim(DR("centro_costo"))
                ' Only a dh of exactly H counts toward the credit totals below. Any other value,
                ' including D, is accumulated on the debit side.
                DetalleBE.DH = DR("dh")
                DetalleBE.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                DetalleBE.Fecha = BE_Prov.Fecha
                DetalleBE.Fecha_Vencimiento = BE_Prov.Vencimiento
                DetalleBE.IdProyecto = BE_Prov.IdProyecto
                DetalleBE.Flag_Inafecto = "N"
                DetalleBE.Flag_Afecto = "S"
                DetalleBE.Tipo_Cambio = BE_Vou.Tipo_Cambio
                DetalleBE.Codigo_Moneda = BE_Vou.Codigo_Moneda
                DetalleBE.Moneda = BE_Vou.Moneda
                If BE_Prov.Codigo_Moneda = "01" Then
                    ' The amount is the absolute value of importe plus no_afecto, each rounded
                    ' first, so a negative row still posts a positive amount on the side given by
                    ' dh. For example, importe -100.00 with no_afecto 0.00 posts 100.00.
                    DetalleBE.Importe_Soles = Format(Math.Abs(CDec(Format(DR("importe"), "n")) + CDec(Format(DR("no_afecto"), "n"))), "n")
                    ' The dollar side divides importe and no_afecto by the rate separately, adds
                    ' them and rounds once. For example, 1000.00 and 180.00 at 3.5 give 285.714...
                    ' + 51.428... = 337.142..., stored as 337.14.
                    DetalleBE.Importe_Dolares = Format(Math.Abs(CDec(Format(DR("importe"), "n")) / BE_Prov.Tipo_Cambio + CDec(Format(DR("no_afecto"), "n")) / BE_Prov.Tipo_Cambio), "n")
                    'Creando Acumulado
                    If DR("dh") = "H" Then
                        'Acumulado Haber
                        Imp_Sol_HD = Imp_Sol_HD + Format(Math.Abs(CDec(Format(DR("importe"), "n")) + CDec(Format(DR("no_afecto"), "n"))), "n")
                        Imp_Dol_HD = Imp_Dol_HD + Format(Math.Abs(CDec(Format(DR("importe"), "n")) / BE_Prov.Tipo_Cambio + CDec(Format(DR("no_afecto"), "n")) / BE_Prov.Tipo_Cambio), "n")
                    Else
                        'Acumulado Debe
                        Imp_Sol_DH = Imp_Sol_DH + Format(Math.Abs(CDec(Format(DR("importe"), "n")) + CDec(Format(DR("no_afecto"), "n"))), "n")
                        Imp_Dol_DH = Imp_Dol_DH + Format(Math.Abs(CDec(Format(DR("importe"), "n")) / BE_Prov.Tipo_Cambio + CDec(Format(DR("no_afecto"), "n")) / BE_Prov.Tipo_Cambio), "n")
                    End If
                Else
                    ' In dollar documents both parts are multiplied by the rate before summing for
                    ' soles, and the dollar amount is simply the absolute rounded sum.
                    DetalleBE.Importe_Soles = Format(Math.Abs(CDec(Format(DR("importe"), "n")) * BE_Prov.Tipo_Cambio + CDec(Format(DR("no_afecto"), "n")) * BE_Prov.Tipo_Cambio), "n")
                    DetalleBE.Importe_Dolares = Format(Math.Abs(CDec(Format(DR("importe"), "n")) + CDec(Format(DR("no_afecto"), "n"))), "n")
                    'Creando Acumulado
                    If DR("dh") = "H" Then
                        'Acumulado Haber
                        Imp_Sol_HD = Imp_Sol_HD + Format(Math.Abs(CDec(Format(DR("importe"), "n")) * BE_Prov.Tipo_Cambio + CDec(Format(DR("no_afecto"), "n")) * BE_Prov.Tipo_Cambio), "n")
                        Imp_Dol_HD = Imp_Dol_HD + Format(Math.Abs(CDec(Format(DR("importe"), "n")) + CDec(Format(DR("no_afecto"), "n"))), "n")
                    Else
                        'Acumulado Debe
                        Imp_Sol_DH = Imp_Sol_DH + Format(Math.Abs(CDec(Format(DR("importe"), "n")) * BE_Prov.Tipo_Cambio + CDec(Format(DR("no_afecto"), "n")) * BE_Prov.Tipo_Cambio), "n")
                        Imp_Dol_DH = Imp_Dol_DH + Format(Math.Abs(CDec(Format(DR("importe"), "n")) + CDec(Format(DR("no_afecto"), "n"))), "n")
                    End If
                End If
                DetallesBE.Add(DetalleBE)
            Next

            'Redondeo monetario
            If Imp_Sol_DH = Imp_Sol_HD And Imp_Dol_DH <> Imp_Dol_HD Then
                Secuencia += 1
                DetalleBE = New Voucher_BE.DetalleBE
                DetalleBE.Secuencia = Secuencia
                DetalleBE.Partida = ""
                DetalleBE.Codigo_Concepto = 0
                DetalleBE.Tipo_Persona = BE_Prov.Tipo_Persona
                DetalleBE.IdPersona = BE_Prov.IdPersona
                DetalleBE.Glosa = BE_Prov.Glosa
                DetalleBE.Codigo_Documento = BE_Prov.Codigo_Documento
                DetalleBE.Documento = BE_Prov.Documento
                DetalleBE.Centro_Costo = ""
                DetalleBE.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                DetalleBE.Fecha = BE_Prov.Fecha
                DetalleBE.Fecha_Vencimiento = BE_Prov.Vencimiento
                DetalleBE.IdProyecto = BE_Prov.IdProyecto
                DetalleBE.Flag_Inafecto = "N"
                DetalleBE.Flag_Afecto = "S"
                DetalleBE.Tipo_Cambio = BE_Vou.Tipo_Cambio
                DetalleBE.Codigo_Moneda = BE_Vou.Codigo_Moneda
                DetalleBE.Moneda = BE_Vou.Moneda
                ' Excess debit is offset on the credit side against the gain account, and excess
                ' credit on the debit side against the loss account. For example, dollar totals of
                ' DH 352.73 and HD 352.72 give a 0.01 credit to GANANCIA POR REDONDEO MONETARIO.
                ' The totals are not updated afterwards because nothing reads them past this
                ' point.
                If Imp_Dol_DH > Imp_Dol_HD Then
                    DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR REDONDEO MONETARIO", BE_Prov.Anio_Contable)
                    DetalleBE.DH = "H"
                    DetalleBE.Importe_Soles = 0
                    DetalleBE.Importe_Dolares = Format(Imp_Dol_DH - Imp_Dol_HD, "n")
                Else
                    DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR REDONDEO MONETARIO", BE_Prov.Anio_Contable)
                    DetalleBE.DH = "D"
                    DetalleBE.Importe_Soles = 0
                    DetalleBE.Importe_Dolares = Format(Imp_Dol_HD - Imp_Dol_DH, "n")
                End If
                DetallesBE.Add(DetalleBE)
            ElseIf Imp_Dol_DH = Imp_Dol_HD And Imp_Sol_DH <> Imp_Sol_HD Then
                Secuencia += 1
                DetalleBE = New Voucher_BE.DetalleBE
                DetalleBE.Secuencia = Secuencia
                DetalleBE.Partida = ""
                DetalleBE.Codigo_Concepto = 0
                DetalleBE.Tipo_Persona = BE_Prov.Tipo_Persona
                DetalleBE.IdPersona = BE_Prov.IdPersona
                DetalleBE.Glosa = BE_Prov.Glosa
                DetalleBE.Codigo_Documento = BE_Prov.Codigo_Documento
                DetalleBE.Documento = BE_Prov.Documento
                DetalleBE.Centro_Costo = ""
                DetalleBE.Analitico = Persona_BL.Obtener_Variable(BE_Prov.IdPersona, "numero_identidad", "")
                DetalleBE.Fecha = BE_Prov.Fecha
                DetalleBE.Fecha_Vencimiento = BE_Prov.Vencimiento
                DetalleBE.IdProyecto = BE_Prov.IdProyecto
                DetalleBE.Flag_Inafecto = "N"
                DetalleBE.Flag_Afecto = "S"
                DetalleBE.Tipo_Cambio = BE_Vou.Tipo_Cambio
                DetalleBE.Codigo_Moneda = BE_Vou.Codigo_Moneda
                DetalleBE.Moneda = BE_Vou.Moneda
                If Imp_Sol_DH > Imp_Sol_HD Then
                    DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR REDONDEO MONETARIO", BE_Prov.Anio_Contable)
                    DetalleBE.DH = "H"
                    DetalleBE.Importe_Soles = Format(Imp_Sol_DH - Imp_Sol_HD, "n")
                    DetalleBE.Importe_Dolares = 0
                Else
                    DetalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR REDONDEO MONETARIO", BE_Prov.Anio_Contable)
                    DetalleBE.DH = "D"
                    DetalleBE.Importe_Soles = Format(Imp_Sol_HD - Imp_Sol_DH, "n")
                    DetalleBE.Importe_Dolares = 0
                End If
                DetallesBE.Add(DetalleBE)
            End If
            ' Only here does BE_Vou receive the finished list, replacing whatever Detalles it held
            ' before.
            BE_Vou.Detalles = DetallesBE
        Catch ex As Exception
            ' The error reaches the user only through AlertControl1 with the exception message. It
            ' is not rethrown, so the caller continues normally after the alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
