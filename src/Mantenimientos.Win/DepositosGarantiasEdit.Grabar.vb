' Saves a guarantee deposit entered on the form, together with a cash-box income movement and an
' accounting voucher. grabar drives the flow: valida_cabecera checks the inputs, the user
' confirms, prepara fills BE from the header controls and TBDet, and prepara_ingreso_caja fills
' BECaja from the chosen row of TBCajas and then calls grabar_voucher to fill BEVou according to
' rgTipo. The three entities are form fields reused across saves, and each save overwrites only
' the properties these methods set. A new deposit (Iddeposito 0) sends all three entities to
' DepositosGarantia_BL.nuevo, while an existing deposit sends only BE to
' DepositosGarantia_BL.actualiza.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Partial Public Class DepositosGarantiasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents txtImportePrestamo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboGarantia As UC_Buscador_Nuevo
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboClientes As UC_Buscador_Nuevo

    ''' <summary>
    ''' Deposit header and detail lines built by prepara; it is the only entity passed on both the
    ''' create and the update path.
    ''' </summary>
    Dim BE As New DepositosGarantia_BE

    ''' <summary>
    ''' Cash income movement built by prepara_ingreso_caja. Its Codigo_Banco and Cuenta_Banco are
    ''' also read by grabar_voucher to find the debit account.
    ''' </summary>
    Dim BECaja As New Movimiento_Cuenta_Banco_BE
    ''' <summary>
    ''' Voucher built by grabar_voucher; it keeps its previous contents when rgTipo matches none of
    ''' its cases.
    ''' </summary>
    Dim BEVou As New Voucher_BE

    ''' <summary>
    ''' Product rows that prepara turns into deposit detail lines. The columns it reads depend on
    ''' the system credential.
    ''' </summary>
    Dim TBDet As DataTable
    ''' <summary>
    ''' Cash boxes that prepara_ingreso_caja filters by the "indice" column, using the value
    ''' selected in cbCaja.
    ''' </summary>
    Dim TBCajas As DataTable


    ''' <summary>
    ''' Runs every check instead of stopping at the first failure, so several alerts can appear and
    ''' focus ends on the last failing control. Val turns a non-numeric code or amount into 0, so
    ''' text such as "abc" counts as missing.
    ''' </summary>
    Function valida_cabecera()
        Dim flag As Boolean = True


        If Val(cboClientes.Codigo) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un cliente.", "", My.Resources.problema)
            cboClientes.Focus()
            flag = False
        End If

        ' The guarantee is tested against Nothing rather than through Val, so any non-empty code
        ' passes here. CInt in prepara must still be able to convert it.
        If cboGarantia.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un cliente.", "", My.Resources.problema)
            cboClientes.Focus()
            flag = False
        End If

        If Val(txtImportePrestamo.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un cliente.", "", My.Resources.problema)
            cboClientes.Focus()
            flag = False
        End If

        ' flag2 collects the second group of checks: cash box, seller and amount.
        Dim flag2 As Boolean = True
        If Val(cbCaja.EditValue) = 0 Then
            flag2 = False
            cbCaja.Focus()
            AlertControl1.Show(Me, "Proceso denegado", "Debe selecciona una Caja.", "", My.Resources.problema)
        End If

        If Val(cboVendedor.Codigo) = 0 Then
            flag2 = False
            cboVendedor.Focus()
            AlertControl1.Show(Me, "Proceso denegado", "Debe selecciona un Cliente.", "", My.Resources.problema)
        End If

        If Val(txtImportePrestamo.EditValue) = 0 Then
            flag2 = False
            txtImportePrestamo.Focus()
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar importe.", "", My.Resources.problema)
        End If

        ' The header is valid only when both groups pass.
        Return flag And flag2
    End Function
    ''' <summary>
    ''' Copies the header controls into BE. CDec raises an error on text that Val accepts, for
    ''' example "12abc" (Val gives 12), and that error reaches the Catch in grabar.
    ''' </summary>
    Sub prepara()
        BE.Idauditoria = Idauditoria
        BE.Idpersona = cboClientes.Codigo
        BE.Fecha = deFechaInicio.EditValue
        BE.Importe = CDec(txtImportePrestamo.EditValue)
        BE.Glosa = txtGlosa.EditValue
        BE.Idgarantia = CInt(cboGarantia.Codigo)
        BE.Persona = cboClientes.Descripcion


        Dim det As DepositosGarantia_BE.DetalleBE
        Dim detalles As New List(Of DepositosGarantia_BE.DetalleBE)
        Dim dtDt As New DataTable
        ' A Decimal set to Nothing is 0, so the sums below start from zero.
        Dim cantidad As Decimal = Nothing

        ' One DetalleBE per TBDet row, in row order. An empty table yields an empty detail list.
        For Each row As DataRow In TBDet.Rows

            det = New DepositosGarantia_BE.DetalleBE

            det.Codigo_producto = row.Item("codigo_producto")
            det.Codigo_unimed = row.Item("codigo_unimed")
            det.Descripcion = row.Item("producto")
            ' Reset for each row so one product's sum never carries into the next.
            cantidad = Nothing
            ' Under the RestBarExpress credential the quantity is built from the "botellas" and
            ' "cajas" columns. Otherwise the "cantidad" column is used as it stands.
            If General.CredencialSistema = General.eCredencial.RestBarExpress Then
                ' Unit "04" takes the "cajas" value directly. Every other unit adds up over the
                ' detail rows that Unidad_Medida_BL.ListaDetalles returns for it, and if there are
                ' none the quantity stays 0.
                If row.Item("codigo_unimed") <> "04" Then
                    dtDt = Unidad_Medida_BL.ListaDetalles(row.Item("codigo_unimed"))
                    If dtDt.Rows.Count > 0 Then
                        For Each row1 As DataRow In dtDt.Rows
                            ' Bottles are added once for each detail row flagged "S". Each other
                            ' detail row adds cajas times its factor, rounded to a whole number by
                            ' the "0" format. For example, 1.2 cajas with factor 12 gives 14.4,
                            ' formatted as "14"; plus 5 botellas from one "S" row, that gives 19.
                            If row1.Item("flag_predeterminado") = "S" Then
                                cantidad += row.Item("botellas")
                            Else
                                cantidad += Format((row.Item("cajas") * row1.Item("factor_alm_multiplica_por")), CStr(0))
                            End If

                        Next
                    End If
                Else
                    cantidad = CDec(row.Item("cajas"))
                End If
            Else
                cantidad = CDec(row.Item("cantidad"))
            End If

            det.Cantidad = cantidad


            detalles.Add(det)


        Next

        ' Replaces any list left from an earlier attempt.
        BE.Detalles = detalles

    End Sub

    ''' <summary>
    ''' Entry point for saving. Nothing is built unless validation passes and the user confirms.
    ''' </summary>
    Sub grabar()


        Try
            If valida_cabecera() <> True Then
                Exit Sub
            End If
            ' Modal dialog; only a True Respuesta continues.
            Dim fg As New Mensaje_Confirmacion
            fg.Titulo = "Depósito en garantía"
            fg.Mensaje = "¿Desea Grabar el documento?"
            fg.ShowDialog()

            If fg.Respuesta = True Then
                ' The order matters. prepara fills BE, then prepara_ingreso_caja fills BECaja and,
                ' through grabar_voucher, BEVou. All of this finishes before anything is sent to
                ' DepositosGarantia_BL.
                prepara()
                prepara_ingreso_caja()
                ' An Iddeposito of 0 marks a new deposit. The id returned by nuevo is stored, and
                ' a result of 0 leaves the next attempt on this same creation path.
                If Iddeposito = 0 Then
                    Iddeposito = DepositosGarantia_BL.nuevo(BE, BECaja, BEVou)

                    If Iddeposito > 0 Then
                        AlertControl1.Show(Me, "Exito", "Se guardo el documento con exito.", "", My.Resources.accept)
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", "", My.Resources.problema)
                    End If
                ElseIf DepositosGarantia_BL.actualiza(BE) Then

                    AlertControl1.Show(Me, "Exito", "Se actualizo el documento con exito.", "", My.Resources.accept)
                    Me.Close()

                Else
                    AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", "", My.Resources.problema)
                End If


            End If

        Catch ex As Exception
            ' Any error from validation, building or saving lands here. ex.Message goes into the
            ' alert's detail text and the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the cash income for the deposit amount. It uses the emission date, while BE uses
    ''' deFechaInicio.
    ''' </summary>
    Sub prepara_ingreso_caja()

        BECaja.IdAuditoria = Idauditoria
        BECaja.Fecha = deFechaEmision.EditValue
        BECaja.Importe = CDec(txtImportePrestamo.EditValue)
        ' The cash movement's person is the seller lookup, recorded with Tipo_Persona 1.
        BECaja.IdPersona = cboVendedor.Codigo
        BECaja.Operacion_banco = txtNumeroOperacion.EditValue

        ' rgTipo 1 gives an advance ("A"). Any other value, including 2 and 3, gives a
        ' regularization ("R").
        If rgTipo.EditValue = 1 Then
            BECaja.Anticipo_regularizacion = "A"
            BECaja.Descripcion = "INGRESO A CAJA POR ANTICIPO"
        Else
            BECaja.Anticipo_regularizacion = "R"
            BECaja.Descripcion = "INGRESO A CAJA POR REGURALIZACION"
        End If

        ' The filter becomes, for example, "indice=3". If several rows match, the last one wins;
        ' if none match, the bank fields keep whatever they held before.
        For Each fila As DataRow In TBCajas.Select("indice=" & cbCaja.EditValue)

            BECaja.Codigo_Banco = fila("codigo_banco")
            BECaja.Cuenta_Banco = fila("cuenta_banco")
            BECaja.Codigo_Moneda = fila("codigo_moneda")
        Next
        BECaja.Ingreso_Egreso = "I"
        ' The exchange rate is taken for the current moment, not for the emission date.
        BECaja.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
        BECaja.Tipo_Persona = 1 'CLIENTE
        BECaja.Flag_Conciliado = "N"
        BECaja.Documento = txtNumeroOperacion.EditValue
        BECaja.Flag_Contabilizado = "S"
        BECaja.Automatico = "S"
        BECaja.Codigo_Concepto_Movimiento = "05"
        BECaja.Responsable = cboVendedor.Descripcion

        ' The voucher is built last because it reads the bank and account chosen above.
        grabar_voucher()

    End Sub


    ''' <summary>
    ''' Options 1 and 3 build the same two-line voucher: a debit to the cash account's ledger
    ''' account and a credit to the automatic account "COBRANZA ANTICIPADA MN". They differ only in
    ''' the debit line's glosa. Both lines carry the same amounts, so debits equal credits.
    ''' </summary>
    Sub grabar_voucher()

        ' An exception here passes on to grabar, which shows it and does not save with whatever
        ' BEVou holds.
        ' The period comes from the emission date; an empty date takes today's.
        Dim fechaPeriodo As Date = CDate(If(deFechaEmision.EditValue, Now))
            ' A value other than 1, 2 or 3, such as Nothing, matches no case and leaves BEVou
            ' unchanged.
            Select Case rgTipo.EditValue
                Case 1
                    BEVou.IdVoucher = 0
                    ' Year and month of the voucher period come from fechaPeriodo, so an empty
                    ' emission date files the voucher in the current month.
                    BEVou.Anio = fechaPeriodo.Year
                    BEVou.Mes = fechaPeriodo.Month
                    BEVou.Codigo_Libro = "004"
                    BEVou.Fecha = deFechaEmision.EditValue
                    BEVou.Glosa = "ANTICIPO"
                    BEVou.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                    BEVou.Flag_Automatico = "S"
                    BEVou.Codigo_Moneda = "01"
                    BEVou.Moneda = "S"

                    Dim Det As Voucher_BE.DetalleBE
                    Dim Secuencia As Integer = 0
                    Dim DetallesD As List(Of Voucher_BE.DetalleBE) = New List(Of Voucher_BE.DetalleBE)
                    Dim CBDet As New Cuenta_Banco_BE.DetalleBE
                    Dim importe As Decimal = CDec(txtImportePrestamo.EditValue)
                    ' The soles amount is divided by the rate. For example, 100 at a rate of
                    ' 3.75 gives about 26.67.
                    Dim importeDolares As Decimal = If(BEVou.Tipo_Cambio = 0, 0, importe / BEVou.Tipo_Cambio)
                    ' A zero rate gives 0 dollars instead of dividing by zero. The soles amount is
                    ' the entered amount unchanged.
                    Dim importeSoles As Decimal = importe
                    Secuencia = Secuencia + 1

                    Det = New Voucher_BE.DetalleBE
                    Det.Secuencia = Secuencia


                    ' The ledger account for the debit comes from the bank account chosen in
                    ' prepara_ingreso_caja.
                    CBDet = Cuenta_Banco_BL.Obtener_Detalles(BECaja.Codigo_Banco, BECaja.Cuenta_Banco, 1)
                    Det.Cuenta = CBDet.Cuenta 'CLIENTES RESTOS
                    Det.Partida = ""
                    Det.Codigo_Concepto = 0
                    Det.Tipo_Persona = 1
                    ' Reads the first row of the seller lookup's table. An empty table raises an
                    ' error here, which grabar catches.
                    Det.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")

                    Det.Glosa = "ANTICIPO | " & cboVendedor.Descripcion

                    Det.Codigo_Documento = ""
                    Det.Documento = txtNumeroOperacion.EditValue
                    Det.Centro_Costo = ""
                    ' "D" marks the debit line and "H" the credit line. Both use the same soles
                    ' and dollar amounts.
                    Det.DH = "D"
                    ' The analytic code is the seller's "numero_identidad" as returned by
                    ' Persona_BL.
                    Det.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0).Item("idPersona"), "numero_identidad", "")

                    Det.Fecha = deFechaEmision.EditValue
                    Det.Fecha_Vencimiento = Nothing
                    Det.Flag_Inafecto = "N"
                    Det.Flag_Afecto = "N"

                    Det.Tipo_Cambio = BEVou.Tipo_Cambio
                    Det.Codigo_Moneda = BEVou.Codigo_Moneda
                    Det.Moneda = BEVou.Moneda

                    Det.Importe_Soles = importe
                    Det.Importe_Dolares = importeDolares
                    DetallesD.Add(Det)


                    Secuencia = Secuencia + 1

                    Det = New Voucher_BE.DetalleBE
                    Det.Secuencia = Secuencia

                    ' The automatic account is looked up for the current calendar year, not for
                    ' the voucher's Anio.
                    Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("COBRANZA ANTICIPADA MN", Now.Year)
                    Det.Partida = ""
                    Det.Codigo_Concepto = 0
                    Det.Tipo_Persona = 1
                    Det.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")

                    Det.Glosa = ""
                    Det.Codigo_Documento = ""
                    Det.Documento = txtNumeroOperacion.EditValue
                    Det.Centro_Costo = ""
                    Det.DH = "H"
                    Det.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0).Item("idPersona"), "numero_identidad", "")

                    Det.Fecha = deFechaEmision.EditValue
                    Det.Fecha_Vencimiento = Nothing
                    Det.Flag_Inafecto = "N"
                    Det.Flag_Afecto = "N"

                    Det.Tipo_Cambio = BEVou.Tipo_Cambio
                    Det.Codigo_Moneda = BEVou.Codigo_Moneda
                    Det.Moneda = BEVou.Moneda

                    Det.Importe_Soles = importeSoles
                    Det.Importe_Dolares = importeDolares

                    DetallesD.Add(Det)

                    BEVou.Detalles = DetallesD

                ' Unlike options 1 and 3, this voucher uses fixed accounts. It posts one debit
                ' line and one credit line for the same amount.
                Case 2 'regularizar

                    BEVou.IdVoucher = 0
                    BEVou.Anio = fechaPeriodo.Year
                    BEVou.Mes = fechaPeriodo.Month
                    BEVou.Codigo_Libro = "004"
                    BEVou.Fecha = deFechaEmision.EditValue
                    BEVou.Glosa = "REGULARIZACION"
                    BEVou.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                    BEVou.Flag_Automatico = "S"
                    BEVou.Codigo_Moneda = "01"
                    BEVou.Moneda = "S"

                    Dim Det_ As Voucher_BE.DetalleBE
                    Dim Secuencia_ As Integer = 0
                    Dim DetallesD_ As List(Of Voucher_BE.DetalleBE) = New List(Of Voucher_BE.DetalleBE)
                    Dim CBDet_ As New Cuenta_Banco_BE.DetalleBE
                    Dim importe_ As Decimal = CDec(txtImportePrestamo.EditValue)
                    Dim importeDolares_ As Decimal = If(BEVou.Tipo_Cambio = 0, 0, importe_ / BEVou.Tipo_Cambio)
                    Dim importeSoles_ As Decimal = importe_
                    Secuencia_ = Secuencia_ + 1

                    Det_ = New Voucher_BE.DetalleBE
                    Det_.Secuencia = Secuencia_


                    CBDet_ = Cuenta_Banco_BL.Obtener_Detalles(BECaja.Codigo_Banco, BECaja.Cuenta_Banco, 1)
                    Det_.Cuenta = "122"
                    Det_.Partida = ""
                    Det_.Codigo_Concepto = 0
                    Det_.Tipo_Persona = 1
                    Det_.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")

                    Det_.Glosa = "ADELANTO | " & cboVendedor.Descripcion

                    Det_.Codigo_Documento = ""
                    Det_.Documento = txtNumeroOperacion.EditValue
                    Det_.Centro_Costo = ""
                    Det_.DH = "D"
                    Det_.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0).Item("idPersona"), "numero_identidad", "")

                    Det_.Fecha = deFechaEmision.EditValue
                    Det_.Fecha_Vencimiento = Nothing
                    Det_.Flag_Inafecto = "N"
                    Det_.Flag_Afecto = "N"

                    Det_.Tipo_Cambio = BEVou.Tipo_Cambio
                    Det_.Codigo_Moneda = BEVou.Codigo_Moneda
                    Det_.Moneda = BEVou.Moneda

                    Det_.Importe_Soles = importe_
                    Det_.Importe_Dolares = importeDolares_
                    DetallesD_.Add(Det_)


                    Secuencia_ = Secuencia_ + 1

                    Det_ = New Voucher_BE.DetalleBE
                    Det_.Secuencia = Secuencia_

                    Det_.Cuenta = "141"
                    Det_.Partida = ""
                    Det_.Codigo_Concepto = 0
                    Det_.Tipo_Persona = 1
                    Det_.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")

                    Det_.Glosa = ""
                    Det_.Codigo_Documento = ""
                    Det_.Documento = txtNumeroOperacion.EditValue
                    Det_.Centro_Costo = ""
                    Det_.DH = "H"
                    Det_.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0).Item("idPersona"), "numero_identidad", "")

                    Det_.Fecha = deFechaEmision.EditValue
                    Det_.Fecha_Vencimiento = Nothing
                    Det_.Flag_Inafecto = "N"
                    Det_.Flag_Afecto = "N"

                    Det_.Tipo_Cambio = BEVou.Tipo_Cambio
                    Det_.Codigo_Moneda = BEVou.Codigo_Moneda
                    Det_.Moneda = BEVou.Moneda

                    Det_.Importe_Soles = importeSoles_
                    Det_.Importe_Dolares = importeDolares_

                    DetallesD_.Add(Det_)

                    BEVou.Detalles = DetallesD_

                ' Same layout as option 1. Only the debit line's glosa differs, starting with
                ' "GARANTIA".
                Case 3

                    BEVou.IdVoucher = 0
                    BEVou.Anio = fechaPeriodo.Year
                    BEVou.Mes = fechaPeriodo.Month
                    BEVou.Codigo_Libro = "004"
                    BEVou.Fecha = deFechaEmision.EditValue
                    BEVou.Glosa = "ANTICIPO"
                    BEVou.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                    BEVou.Flag_Automatico = "S"
                    BEVou.Codigo_Moneda = "01"
                    BEVou.Moneda = "S"


                    Dim Det_2 As Voucher_BE.DetalleBE
                    Dim Secuencia_2 As Integer = 0
                    Dim DetallesD_2 As List(Of Voucher_BE.DetalleBE) = New List(Of Voucher_BE.DetalleBE)
                    Dim CBDet_2 As New Cuenta_Banco_BE.DetalleBE
                    Dim importe_2 As Decimal = CDec(txtImportePrestamo.EditValue)
                    Dim importeDolares_2 As Decimal = If(BEVou.Tipo_Cambio = 0, 0, importe_2 / BEVou.Tipo_Cambio)
                    Dim importeSoles_2 As Decimal = importe_2
                    Secuencia_2 = Secuencia_2 + 1

                    Det_2 = New Voucher_BE.DetalleBE
                    Det_2.Secuencia = Secuencia_2


                    CBDet_2 = Cuenta_Banco_BL.Obtener_Detalles(BECaja.Codigo_Banco, BECaja.Cuenta_Banco, 1)
                    Det_2.Cuenta = CBDet_2.Cuenta 'CLIENTES RESTOS
                    Det_2.Partida = ""
                    Det_2.Codigo_Concepto = 0
                    Det_2.Tipo_Persona = 1
                    Det_2.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")

                    Det_2.Glosa = "GARANTIA | " & cboVendedor.Descripcion

                    Det_2.Codigo_Documento = ""
                    Det_2.Documento = txtNumeroOperacion.EditValue
                    Det_2.Centro_Costo = ""
                    Det_2.DH = "D"
                    Det_2.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0).Item("idPersona"), "numero_identidad", "")

                    Det_2.Fecha = deFechaEmision.EditValue
                    Det_2.Fecha_Vencimiento = Nothing
                    Det_2.Flag_Inafecto = "N"
                    Det_2.Flag_Afecto = "N"

                    Det_2.Tipo_Cambio = BEVou.Tipo_Cambio
                    Det_2.Codigo_Moneda = BEVou.Codigo_Moneda
                    Det_2.Moneda = BEVou.Moneda

                    Det_2.Importe_Soles = importe_2
                    Det_2.Importe_Dolares = importeDolares_2
                    DetallesD_2.Add(Det_2)


                    Secuencia_2 = Secuencia_2 + 1

                    Det_2 = New Voucher_BE.DetalleBE
                    Det_2.Secuencia = Secuencia_2

                    Det_2.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("COBRANZA ANTICIPADA MN", Now.Year)
                    Det_2.Partida = ""
                    Det_2.Codigo_Concepto = 0
                    Det_2.Tipo_Persona = 1
                    Det_2.IdPersona = cboVendedor.Tabla.Rows(0).Item("idpersona")

                    Det_2.Glosa = ""
                    Det_2.Codigo_Documento = ""
                    Det_2.Documento = txtNumeroOperacion.EditValue
                    Det_2.Centro_Costo = ""
                    Det_2.DH = "H"
                    Det_2.Analitico = Persona_BL.Obtener_Variable(cboVendedor.Tabla.Rows(0).Item("idPersona"), "numero_identidad", "")

                    Det_2.Fecha = deFechaEmision.EditValue
                    Det_2.Fecha_Vencimiento = Nothing
                    Det_2.Flag_Inafecto = "N"
                    Det_2.Flag_Afecto = "N"

                    Det_2.Tipo_Cambio = BEVou.Tipo_Cambio
                    Det_2.Codigo_Moneda = BEVou.Codigo_Moneda
                    Det_2.Moneda = BEVou.Moneda

                    Det_2.Importe_Soles = importeSoles_2
                    Det_2.Importe_Dolares = importeDolares_2

                    DetallesD_2.Add(Det_2)

                    ' Replaces any details left in BEVou from an earlier attempt.
                    BEVou.Detalles = DetallesD_2

            End Select



    End Sub


End Class
