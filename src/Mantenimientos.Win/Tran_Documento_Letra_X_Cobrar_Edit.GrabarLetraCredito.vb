' Turns the letter-of-credit form's state into entities for saving. Grabar_Credito copies the
' header controls into the form-level BE first. Then it builds, in a fixed order, the provision
' movements, the document movements, the voucher and the letter documents. Last it adds the free
' detail lines. The helpers read BE.Fecha, BE.Tipo_Cambio, BE.Codigo_Moneda and BE.Glosa, so they
' must run only after Grabar_Credito has set those fields. Rows of TB with no_registrado='N'
' settle existing provisions or documents, rows with 'S' become credit detail, and each row of
' TB_Cuota becomes one letter.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Public Class Tran_Documento_Letra_X_Cobrar_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"

#End Region

#Region "Metodos Privados"

    ''' <summary>
    ''' Builds one provision movement for each settled row of TB that is linked to a provision. The
    ''' movements are ordered by idprovision, and the amounts are made positive whatever their sign
    ''' in the grid.
    ''' </summary>
    Public Sub Grabar_Movimiento_Provision()
        ' A new list on every call, so saving twice doesn't add the same movements twice.
        BE_Prov_Mov = New List(Of Provision_BE.MovimientoBE)

        ' Rows marked no_registrado='S' or with idprovision 0 are left out here; the 'S' rows go
        ' to the credit detail instead.
        For Each dr In TB.Select("no_registrado='N' AND idprovision>0", "idprovision")
            Dim MovimientoBE As New Provision_BE.MovimientoBE
            MovimientoBE.IdProvision = dr.Item("idprovision")
            MovimientoBE.Codigo_Banco = ""
            MovimientoBE.Cuenta_Banco = ""
            MovimientoBE.Secuencia = 0
            MovimientoBE.Tipo_Pago = "03"
            MovimientoBE.Cheque = 0
            MovimientoBE.Fecha = BE.Fecha
            MovimientoBE.Importe = Math.Abs(dr.Item("importe"))

            ' The conversion follows the credit's currency and the row's own exchange rate. For
            ' example, with "01", importe -350 and tipo_cambio 3.5, the movement gets 350 soles
            ' and 100 dollars. With another currency, importe -100 at 3.5 gives 350 soles and 100
            ' dollars.
            If BE.Codigo_Moneda = "01" Then
                MovimientoBE.Importe_Soles = Math.Abs(dr.Item("importe"))
                MovimientoBE.Importe_Dolares = Math.Abs(dr.Item("importe")) / dr.Item("tipo_cambio")
                MovimientoBE.Moneda = "S"

            Else
                MovimientoBE.Importe_Soles = Math.Abs(dr.Item("importe")) * dr.Item("tipo_cambio")
                MovimientoBE.Importe_Dolares = Math.Abs(dr.Item("importe"))
                MovimientoBE.Moneda = "$"
            End If

            ' The movement stores the header rate, while the conversions above used the row's
            ' rate; the two can differ.
            MovimientoBE.Tipo_Cambio = BE.Tipo_Cambio
            MovimientoBE.DTC = dr.Item("dtc")
            MovimientoBE.Es_Detraccion = "N"

            BE_Prov_Mov.Add(MovimientoBE)
        Next
    End Sub

    ''' <summary>
    ''' Builds one movement for each settled row of TB linked to a transaction, sorted by
    ''' idtransaccion. Both soles and dollar totals are taken as absolute values.
    ''' </summary>
    Public Sub Grabar_Movimiento_Documento()
        BE_Doc_Mov = New List(Of Documento_Transaccion_BE.MovimientoBE)

        For Each dr In TB.Select("no_registrado='N' AND idtransaccion>0", "idtransaccion")
            Dim MovimientoBE As New Documento_Transaccion_BE.MovimientoBE
            MovimientoBE.idtransaccion = dr.Item("idtransaccion")
            MovimientoBE.codigo_banco = ""
            MovimientoBE.cuenta_banco = ""
            MovimientoBE.secuencia = 0
            MovimientoBE.cheque = 0
            MovimientoBE.fecha = BE.Fecha
            MovimientoBE.importe_mn = Math.Abs(dr.Item("total_soles"))
            MovimientoBE.importe_me = Math.Abs(dr.Item("total_dolares"))
            MovimientoBE.codigo_moneda = dr.Item("codigo_moneda")

            ' Unlike the provision movements, the amount here is picked by the row's own currency,
            ' not the credit's. A dollar document paid from a soles credit is still recorded by
            ' its dollar total.
            If dr.Item("codigo_moneda") = "01" Then
                MovimientoBE.importe = Math.Abs(dr.Item("total_soles"))
            Else
                MovimientoBE.importe = Math.Abs(dr.Item("total_dolares"))
            End If

            MovimientoBE.tipo_cambio = BE.Tipo_Cambio
            MovimientoBE.dif_tc = dr.Item("dtc")

            BE_Doc_Mov.Add(MovimientoBE)
        Next
    End Sub

    ''' <summary>
    ''' Creates one letter document for each instalment row in TB_Cuota, using the row's number, due
    ''' date and amount, and the credit header's date, client, currency, gloss and project.
    ''' </summary>
    Public Sub Grabar_Documento_Letra_X_Cobrar()
        BE_Doc = New List(Of Documento_Transaccion_BE)

        For Each dr As DataRow In TB_Cuota.Rows
            Dim Documento_Transaccion_BE As New Documento_Transaccion_BE

            ' The document code is looked up again for each instalment, once per row.
            Documento_Transaccion_BE.Codigo_Documento = Documento_BL.Obtener_Codigo_Documento("flag_letraxcobrar")


            Documento_Transaccion_BE.Numero_Serie = 1
            Documento_Transaccion_BE.Numero_Establecimiento = 0
            Documento_Transaccion_BE.Numero_Punto_Emision = 0
            Documento_Transaccion_BE.Autorizacion = ""

            Documento_Transaccion_BE.Numero_Documento = dr.Item("documento")
            ' A letter the credit already issued (reopened) is updated, not issued again.
            If Not IsDBNull(dr.Item("idtransaccion")) Then Documento_Transaccion_BE.IdTransaccion = dr.Item("idtransaccion")
            Documento_Transaccion_BE.Fecha_Documento = BE.Fecha
            Documento_Transaccion_BE.Tipo_Persona = BE.Tipo_Persona
            Documento_Transaccion_BE.IdPersona = BE.IdPersona
            Documento_Transaccion_BE.Fecha_Vencimiento = dr.Item("fecha_vence")

            Documento_Transaccion_BE.Fecha_Entrega = BE.Fecha
            Documento_Transaccion_BE.Codigo_ForPag = ""
            Documento_Transaccion_BE.Codigo_Moneda = BE.Codigo_Moneda
            Documento_Transaccion_BE.Glosa = BE.Glosa
            Documento_Transaccion_BE.IdProyecto = BE.IdProyecto
            Documento_Transaccion_BE.IdSucursal = 0

            ' Rounds the rate to four decimals by going through a formatted string before it is
            ' assigned.
            Documento_Transaccion_BE.Tipo_Cambio = Format(BE.Tipo_Cambio, "n4")
            Documento_Transaccion_BE.Porc_Impuesto = 0
            Documento_Transaccion_BE.Importe_Detraccion = 0
            Documento_Transaccion_BE.Importe_Fondo_Garantia = 0

            ' Subtotal, total and net amount are all the instalment amount rounded to two
            ' decimals; tax, discount, detraction and guarantee amounts stay zero.
            Documento_Transaccion_BE.Importe_SubTotal = Format(dr.Item("importe"), "n")
            Documento_Transaccion_BE.Importe_Inafecto = 0
            Documento_Transaccion_BE.Importe_Descuento = 0
            Documento_Transaccion_BE.Importe_IGV = 0
            Documento_Transaccion_BE.Importe_Total = Format(dr.Item("importe"), "n")
            Documento_Transaccion_BE.Importe_Neto_Cobrar = Format(dr.Item("importe"), "n")

            Documento_Transaccion_BE.Flag_Venta_Personal = "N"
            Documento_Transaccion_BE.Flag_Pos = "N"
            Documento_Transaccion_BE.Flag_Pos_Manual = "N"
            Documento_Transaccion_BE.Codigo_Documento_Pos = ""


            ' Client data comes from the first row of the client lookup's table, so a client must
            ' be selected; an empty table makes Rows(0) throw.
            Documento_Transaccion_BE.Nombre = busAuxiliar.Descripcion
            Documento_Transaccion_BE.Identidad = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
            Documento_Transaccion_BE.Telefono = busAuxiliar.Tabla.Rows(0).Item("telefono")
            Documento_Transaccion_BE.Correo_Electronico = busAuxiliar.Tabla.Rows(0).Item("email1")
            Documento_Transaccion_BE.Direccion = busAuxiliar.Tabla.Rows(0).Item("direccion")
            Documento_Transaccion_BE.Direccion_Entrega = busAuxiliar.Tabla.Rows(0).Item("direccion")

            Documento_Transaccion_BE.Flag_Precio_Imponible = "N"
            Documento_Transaccion_BE.Flag_Afecta_Inventario = "N"
            Documento_Transaccion_BE.IdAlmacen = 0
            Documento_Transaccion_BE.Flag_IGV_Diferido = "N"
            Documento_Transaccion_BE.Documento_Referencia = ""
            Documento_Transaccion_BE.IdTransaccion_Origen = 0
            Documento_Transaccion_BE.IdVendedor = 0
            Documento_Transaccion_BE.Porc_Descuento = 0
            Documento_Transaccion_BE.Flag_Detraccion = "N"
            Documento_Transaccion_BE.Porcentaje_Detraccion = 0
            Documento_Transaccion_BE.Codigo_Detraccion = ""
            Documento_Transaccion_BE.Detraccion_Ref = ""
            Documento_Transaccion_BE.Flag_Fondo_Garantia = "N"
            Documento_Transaccion_BE.Porcentaje_Fondo_Garantia = 0
            Documento_Transaccion_BE.Flag_Calculo_Manual = "N"
            Documento_Transaccion_BE.Flag_AutoDetraccion = "N"


            '---------------
            '--AGREGAMOS DETALLE
            '---------------
            Dim Detalles As New List(Of Documento_Transaccion_BE.DetalleBE)
            ' Each letter gets exactly one detail line, with quantity 1 and the full instalment
            ' amount as price and total, without tax.
            Dim Detalle As New Documento_Transaccion_BE.DetalleBE
            Detalle.Secuencia = 1
            Detalle.Codigo_Producto = ""
            Detalle.Codigo_UniMed = ""
            Detalle.Flag_Inafecto = "N"
            Detalle.Anio_Afiliado = 0
            Detalle.Mes_Afiliado = 0
            Detalle.Placa_Afiliado = ""

            ' The receivable account is read from the application's settings. This uses the
            ' currency combo, which Grabar_Credito also copied into BE.Codigo_Moneda, so the
            ' account matches the header currency.
            If cbMoneda.EditValue = "01" Then
                Detalle.Cuenta = Configuration.ConfigurationManager.AppSettings("cuenta_letra_x_cobrar_mn")
            Else
                Detalle.Cuenta = Configuration.ConfigurationManager.AppSettings("cuenta_letra_x_cobrar_me")
            End If
            Detalle.Partida = ""
            Detalle.Codigo_Concepto = 0
            Detalle.Cantidad_Regalo = 0
            Detalle.IdAlmacen = 0
            Detalle.Descuento = 0
            Detalle.Glosa = BE.Glosa
            Detalle.Porc_Impuesto = 0
            Detalle.Centro_Costo = ""
            Detalle.IdAnexo = 0
            Detalle.Redondeo = 0

            Detalle.Cantidad = 1
            Detalle.Precio_Unitario = Format(dr.Item("importe"), "n")
            Detalle.Porc_Descuento = 0
            Detalle.Cantidad_Reporte = 1

            Detalle.Precio_Publico = Format(dr.Item("importe"), "n")
            Detalle.Precio_Bruto = Format(dr.Item("importe"), "n")

            Detalle.Importe_SubTotal = Format(dr.Item("importe"), "n")
            Detalle.Importe_Impuesto = 0
            Detalle.Importe_Total = Format(dr.Item("importe"), "n")

            Detalle.Area_Trabajo = 0
            Detalle.Area_Trabajo_Gasto_Aprobacion = 0
            Detalle.Codigo_Usuario_Gasto_Aprobacion = ""

            Detalles.Add(Detalle)

            ' A new Detalles list is made for each letter, so letters never share detail lines.
            Documento_Transaccion_BE.Detalles = Detalles

            '------------
            BE_Doc.Add(Documento_Transaccion_BE)
        Next
    End Sub

    ''' <summary>
    ''' Entry point of the save. It fills BE from the controls and the form's ids and then calls the
    ''' builders. They depend on BE, so BE must be filled before them.
    ''' </summary>
    Public Sub Grabar_Credito()
        BE.IdAuditoria = IdAuditoria
        BE.IdVoucher = IdVoucher
        BE.IdCredito = _Id_Registro

        ' With no project selected, the credit is saved with project 0.
        If busProyecto.Codigo = Nothing Then
            BE.IdProyecto = 0
        Else
            BE.IdProyecto = busProyecto.Codigo
        End If

        Actualizar_Labels()
        BE.Tipo_Cambio = txtTipoCambio.EditValue
        BE.Glosa = txtGlosa.EditValue
        BE.Tipo_Persona = 1
        BE.IdPersona = busAuxiliar.Codigo
        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Fecha = deFechaEmision.EditValue
        ' Like the other amounts, the total is rounded to two decimals through a formatted string.
        BE.Importe = Format(txtTotal.EditValue, "n")

        Grabar_Movimiento_Provision()
        Grabar_Movimiento_Documento()

        ' The voucher is built after both movement lists and before the letter documents, from the
        ' filled BE together with TB and TB_Cuota.
        BE_Vou = Asiento_BL.Asiento_Documento_Letra_x_Cobrar(BE, TB, TB_Cuota)

        Grabar_Documento_Letra_X_Cobrar()

        '-------------------------
        '-- AGREGADO 28/09/2015 - ADICION DE DETALLE EDITABLE 
        '-------------------------
        Dim I As Integer = 0
        Dim Detalles As New List(Of Credito_BE.DetalleBE)
        Dim Dr_Detalle As DataRow
        ' Each row marked 'S' becomes one credit detail. Its sequence starts at 1 and follows the
        ' order Select returns, since no sort is given.
        For Each Dr_Detalle In TB.Select("no_registrado='S'")
            I = I + 1
            Dim DetalleBE As Credito_BE.DetalleBE = New Credito_BE.DetalleBE
            DetalleBE.Secuencia = I
            ' Text columns are trimmed before saving; numeric and code columns are copied as they
            ' are.
            DetalleBE.Cuenta = Trim(Dr_Detalle.Item("cuenta"))
            DetalleBE.Partida = Trim(Dr_Detalle.Item("partida"))
            DetalleBE.Codigo_Concepto = Dr_Detalle.Item("codigo_concepto")
            DetalleBE.Tipo_Persona = Dr_Detalle.Item("tipo_persona")
            DetalleBE.IdPersona = Dr_Detalle.Item("idpersona")
            DetalleBE.Glosa = Dr_Detalle.Item("glosa")
            DetalleBE.Tipo_Cambio = Dr_Detalle.Item("tipo_cambio")
            DetalleBE.Codigo_Documento = Trim(Dr_Detalle.Item("codigo_documento"))
            DetalleBE.Documento = Trim(Dr_Detalle.Item("documento"))
            DetalleBE.Codigo_Moneda = Dr_Detalle.Item("codigo_moneda")
            DetalleBE.Centro_Costo = Trim(Dr_Detalle.Item("centro_costo"))
            DetalleBE.DH = Dr_Detalle.Item("dh")
            DetalleBE.Importe = Format(Dr_Detalle.Item("importe"), "n")
            DetalleBE.Fecha_Emision = BE.Fecha
            DetalleBE.Analitico = Dr_Detalle.Item("analitico")
            DetalleBE.Importe_Soles = Dr_Detalle.Item("total_soles")
            DetalleBE.Importe_Dolares = Dr_Detalle.Item("total_dolares")
            DetalleBE.IdAnexo = Dr_Detalle.Item("idanexo")
            ' Fecha_Emision ends with the date picker's value, the same value Grabar_Credito
            ' copied into BE.Fecha.
            DetalleBE.Fecha_Emision = deFechaEmision.EditValue
            DetalleBE.Area_Trabajo = Dr_Detalle.Item("area_trabajo")
            DetalleBE.Area_Trabajo_Gasto_Aprobacion = Dr_Detalle.Item("area_trabajo_gasto_aprobacion")
            DetalleBE.Codigo_Usuario_Gasto_Aprobacion = Trim(Dr_Detalle.Item("codigo_usuario_gasto_aprobacion"))

            Detalles.Add(DetalleBE)
        Next
        ' BE.Detalles is replaced on each save, so edits to the grid since the last save are the
        ' only detail kept.
        BE.Detalles = Detalles
        '-------------------------
        '-- AGREGADO 28/09/2015 - ADICION DE DETALLE EDITABLE 
        '-------------------------
    End Sub

#End Region

#Region "Atributos"


#End Region

End Class
