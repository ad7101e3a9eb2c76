' Part of the purchase order edit form: one routine copies the header controls and the grid tables
' into the shared BE entity, and the other checks the header fields. Grabar_Orden_Compra fills
' BE's header from the controls and re-reads the totals after Actualizar and Actualizar_Labels. It
' then builds one detail per TB row, gives each detail the TB_Dist rows with the same product and
' warehouse, and for exterior ("E") orders adds criteria from TBCriterios. Validar_Cabecera stops
' at the first failing check, shows an alert, usually focuses the control involved, and returns
' False.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Partial Public Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Grabar"
    ''' <summary>
    ''' Writes straight into the form-level BE, replacing the fields it sets and leaving the others
    ''' untouched; every path shown returns True.
    ''' </summary>
    Public Function Grabar_Orden_Compra() As Boolean
        Grabar_Orden_Compra = True
        ' An empty Codigo_estado leaves BE.Codigo_Estado as it was.
        If Codigo_estado <> "" Then BE.Codigo_Estado = Codigo_estado

        BE.Codigo_documento = rgTipoDocumento.EditValue
        BE.IdOrden = _Id_Registro

        'Cabeceras
        BE.IdAuditoria = IdAuditoria
        BE.Fecha_Emision = deFechaEmision.EditValue
        BE.IdPersona = busProveedor.Codigo
        BE.Local_Exterior = rgLocalExterior.EditValue
        BE.Fecha_Vencimiento = deFechaVencimiento.EditValue
        BE.Fecha_Entrega = deFechaEntrega.EditValue
        BE.Codigo_ForPag = cboFormaPago.Codigo
        BE.Condicion_Pago = txtCondicionPago.EditValue
        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Incluye_Impuesto = chIncluyeIGV.EditValue
        BE.flag_sin_interface = chkSinInterface.EditValue
        BE.Observacion = txtObs.EditValue
        BE.Solicitante = txtSolicitante.EditValue
        ' This replaces the assignment just above, so BE.Solicitante ends up holding the selected
        ' user's code.
        BE.Solicitante = busUsuario.Codigo

        'Acutaliza Importes
        Actualizar("", "N")
        ' Runs after Actualizar and before the total boxes are read, so the amounts copied next
        ' come from the refreshed controls.
        Actualizar_Labels()

        BE.Porc_Impuesto = IGV
        ' Format "n" makes a string rounded to two decimals with group separators (1234.567 gives
        ' "1,234.57" in en-US), which is then implicitly converted back to the property's type, so
        ' the result depends on the current culture.
        BE.Importe_SubTotal = Format(txtSubTotal.EditValue, "n")
        BE.Importe_Inafecto = Format(txtInafecto.EditValue, "n")
        BE.Importe_Descuento = Format(txtDescuento.EditValue, "n")
        BE.Importe_Impuesto = Format(txtImpuesto.EditValue, "n")
        BE.Importe_Total = Format(txtTotal.EditValue, "n")
        ' An empty percepcion box is stored as 0.
        BE.importe_percepcion = IIf(txtPercepcion.EditValue = Nothing, 0, txtPercepcion.EditValue)
        BE.titulo_uso = txtTitulo.Text
        BE.referencia = txtNroRef.Text
        BE.Importe_descuento_global = txtDescuentoTotal.EditValue
        BE.Idproyecto = cboProyecto.Codigo
        BE.Mes_gasto = cboMesesCC.EditValue
        BE.area_trabajo = cboAreaTrabajo.Codigo
        BE.porc_retencion = txtPorcRetencion.EditValue
        BE.importe_retencion = txtImporteRetencion.EditValue
        BE.Flag_PreDistribuida = rgFlagPreDistribuida.EditValue
        BE.Flag_comparativo = chkComplementaria.EditValue
        ' A missing setting reads as Nothing, which VB compares as "" and so counts as not "1".
        ' "And" evaluates both sides.
        If ConfigurationManager.AppSettings("idTipo_Costeo_importacion") <> "1" And rgLocalExterior.EditValue = "E" Then
            BE.Porcentaje = porcentaje
            BE.IdTipo_Costeo_Importacion = rgCosteoImportacion.EditValue
            BE.IdTipo_Embarque = cbTipoEmbarque.EditValue
        End If

        'DETALLE
        Dim TBDE As New List(Of Compra_Orden_BE.DetalleBE)
        Dim r, r2 As DataRow
        Dim Detalle As Compra_Orden_BE.DetalleBE
        Dim bussplan As New Plan_Contable_BE
        Dim cuenta As String = ""

        For Each r In TB.Rows
            Detalle = New Compra_Orden_BE.DetalleBE
            ' The fields down to idalmacen have no DBNull check and must hold values; only the
            ' fields from idmaquinaria onward get defaults.
            Detalle.Codigo_Producto = r("codigo_producto")
            Detalle.Descripcion_Articulo = r("producto")
            Detalle.Marca = r("marca")
            Detalle.Flag_Inafecto = r("flag_inafecto")
            Detalle.Flag_acuerdo = r("flag_acuerdo")
            ' Quantity keeps four decimals and unit price eight (2.123456 gives "2.1235" as a
            ' quantity), while discount and total keep two.
            Detalle.Cantidad = Format(r("cantidad"), "n4")
            Detalle.Precio_Unitario = Format(r("precio_unitario"), "n8")
            Detalle.Porc_Descuento = Format(r("porc_descuento"), "n")
            Detalle.Precio_Total = Format(r("importe_total"), "n")
            ' Surrounding spaces are stripped from the unit code before it is stored.
            Detalle.Codigo_UniMed = Trim(r("codigo_unimed"))
            Detalle.Obs = r("obs")
            Detalle.IdSolicitud = r("idsolicitud")
            Detalle.IdProforma = r("idproforma")
            Detalle.Numero_solicitud = r("numero_solicitud")
            Detalle.idalmacen = r("idalmacen")
            Detalle.Idmquinaria = IIf(IsDBNull(r("idmaquinaria")), 0, r("idmaquinaria"))
            Detalle.Centro_costo = IIf(IsDBNull(r("centro_costo")), "", r("centro_costo"))
            Detalle.Flag_complementario = IIf(IsDBNull(r("flag_complementarios")), "", r("flag_complementarios"))
            Detalle.Cantidad_Atendida = IIf(IsDBNull(r("cantidad_atendida")), 0, r("cantidad_atendida"))
            ' A null delivery date becomes Nothing, the default Date.
            Detalle.fecha_entrega = IIf(IsDBNull(r("fecha_entrega")), Nothing, r("fecha_entrega"))
            Detalle.Cuenta = IIf(IsDBNull(r("cuenta")), "", r("cuenta"))
            Detalle.Partida = IIf(IsDBNull(r("partida")), "", r("partida"))
            Detalle.idproyecto = IIf(IsDBNull(r("idproyecto")), 0, r("idproyecto"))
            Detalle.flag_inventario = IIf(IsDBNull(r("flag_inventario")), 0, r("flag_inventario"))
            TBDE.Add(Detalle)

            'DISTRIBUCION DE LA CABECERA
            Dim cont As Integer = 0
            Dim TBDE_Dis As New List(Of Compra_Orden_BE.DetalleBE.DetalleDistribucionBE)
            Dim distrDetalle As Compra_Orden_BE.DetalleBE.DetalleDistribucionBE
            ' The product code is quoted as text and idalmacen is inserted unquoted, so idalmacen
            ' must be numeric. A row with no matches gets an empty list.
            For Each r2 In TB_Dist.Select("codigo_producto='" & r("codigo_producto") & "' and idalmacen=" & r("idalmacen"))
                distrDetalle = New Compra_Orden_BE.DetalleBE.DetalleDistribucionBE
                cont = cont + 1
                distrDetalle.Codigo_producto = r2("codigo_producto")
                distrDetalle.IdAlmacen = r2("idalmacen")
                distrDetalle.Centro_Costo = IIf(IsDBNull(r2("centro_costo")), "", r2("centro_costo"))
                ' Cantidad_Solicitada is always set to zero here, whatever the source row holds.
                distrDetalle.Cantidad_Solicitada = 0
                distrDetalle.Porcentaje = IIf(IsDBNull(r2("porcentaje")), 0, r2("porcentaje"))
                distrDetalle.Importe = IIf(IsDBNull(r2("importe")), 0, r2("importe"))
                TBDE_Dis.Add(distrDetalle)
            Next
            Detalle.Distribuciones = TBDE_Dis
        Next

        ' Local orders skip this block, so BE.criterios keeps whatever it held before.
        If rgLocalExterior.EditValue = "E" Then
            Dim Criterio As Compra_Orden_BE.CriteriosExterior_BE
            Dim Criterios As New List(Of Compra_Orden_BE.CriteriosExterior_BE)
            For Each r In TBCriterios.Rows
                Criterio = New Compra_Orden_BE.CriteriosExterior_BE
                ' Uses the IdOrden copied from _Id_Registro at the start of this routine.
                Criterio.idorden = BE.IdOrden
                Criterio.idcriterio = r("idcriterio")
                Criterio.observacion = r("observacion")
                Criterio.flag_impresion = r("flag_impresion")
                Criterios.Add(Criterio)
            Next
            BE.criterios = Criterios
        End If

        BE.Detalles = TBDE
        ' Runs last, once BE has its header, details and criteria.
        Grabar_Adjuntar()
        Return True
    End Function

    ''' <summary>
    ''' The checks run in a fixed order and only the first failure is reported. Some branches show
    ''' an alert without focusing any control.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        If BE.Tipo_Cambio = 0 Then
            AlertControl1.Show(Me, "Alerta", "No se encontro TC, coordine con el área de Finanzas. No puede continuar.",
                               "", My.Resources.warning)
            Return False
        End If


        ' A True result from validaMonedaExtrajera means the check failed.
        If validaMonedaExtrajera() Then
            AlertControl1.Show(Me, "Alerta", "No exite tipo de cambio a soles para la moneda seleccionada.",
                              "", My.Resources.warning)
            Return False
        End If



        If busProveedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir el Proveedor.", "", My.Resources.problema)
            busProveedor.Focus()
            Return False
        End If

        ' With setting "2" and an exterior order, dtProv must have at least one row. The inner
        ' proveedor check always passes here, because an empty proveedor has already returned
        ' False above.
        If ConfigurationManager.AppSettings("idTipo_Costeo_importacion") = "2" And rgLocalExterior.EditValue = "E" Then
            If busProveedor.Codigo <> Nothing Then
                If dtProv.Rows.Count = 0 Then
                    lblPorcentaje.Text = ""
                    AlertControl1.Show(Me, "Alerta", "El Proveedor no tiene configurado el Costeo de Importación.", "", My.Resources.warning)
                    busProveedor.Focus()
                    Return False
                End If
            End If
        End If
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir la Moneda.", "", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If
        If cboFormaPago.Codigo = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir la Forma de Pago.", "", My.Resources.problema)
            cboFormaPago.Focus()
            Return False
        End If

        ' Only the date parts are compared, so a due date on the same day as delivery passes at
        ' any time of day. An empty editor converts to the earliest Date and fails whenever the
        ' other date is set.
        If CDate(deFechaVencimiento.EditValue).Date < CDate(deFechaEntrega.EditValue).Date Then
            AlertControl1.Show(Me, "Proceso denegado", "La Fecha de Vencimiento no puede ser menor a la Fecha de Entrega.", "", My.Resources.problema)
            deFechaEntrega.Focus()
            Return False
        End If
        If cboProyecto.Visible = True Then
            ' Val of an empty or non-numeric code gives 0, which is rejected.
            If Val(cboProyecto.Codigo) = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe elegir el Proyecto / Obra.", "", My.Resources.problema)
                cboProyecto.Focus()
                Return False
            End If
        End If
        If cboAreaTrabajo.Codigo = "" Then
            cboAreaTrabajo.Focus()
            AlertControl1.Show(Me, "Proceso denegado", "Debe elegir el Area de Trabajo.", "", My.Resources.problema)
            Return False
        End If
        If busUsuario.Codigo = "" Then
            busUsuario.Focus()
            AlertControl1.Show(Me, "Proceso denegado", "Debe asignar un Solicitante.", "", My.Resources.problema)
            Return False
        End If

        ' These extra rules apply only under the Telvizo credential.
        If General.CredencialSistema = General.eCredencial.Telvizo Then
            ' A month earlier than the emission month is rejected (emission in month 5: 4 fails, 5
            ' and 6 pass). Zero skips this check and is caught by the next one.
            If Val(cboMesesCC.EditValue) <> 0 AndAlso cboMesesCC.EditValue < deFechaEmision.DateTime.Month Then
                AlertControl1.Show(Me, "Proceso denegado", "No puede seleccionar un Mes con Presupuesto cerrado.", "", My.Resources.problema)
                Return False
            End If
            If Val(cboMesesCC.EditValue) = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar el mes de presupuesto.", "", My.Resources.problema)
                cboMesesCC.Focus()
                Return False
            End If
            ' VB string comparison treats Nothing as "", so both a null and a blank value are
            ' rejected.
            If txtTitulo.EditValue = "" Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe ingrear el Titulo para los Aprobadores.", "", My.Resources.problema)
                txtTitulo.Focus()
                Return False
            End If

            If txtCondicionPago.EditValue = "" Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe ingrear la Condición de Pago.", "", My.Resources.problema)
                txtCondicionPago.Focus()
                Return False
            End If
            If txtNroRef.EditValue = "" Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe ingrear una referencia.", "", My.Resources.problema)
                txtNroRef.Focus()
                Return False
            End If
            If txtObs.EditValue = "" Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe ingrear una observación.", "", My.Resources.problema)
                txtObs.Focus()
                Return False
            End If
        End If
        Return True
    End Function

#End Region


End Class
