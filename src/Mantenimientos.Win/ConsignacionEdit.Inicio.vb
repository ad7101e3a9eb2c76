' Sets up the consignment edit form and maintains its detail grid. Inicio fills the lookup lists,
' then either prepares a new document with defaults or loads an existing header and its lines by
' _Id_Registro. In both cases it binds the shared DataTable TB to the grid. personalizar adjusts
' controls per installed credential, and almacenPorDefecto runs last so a configured branch
' warehouse has the final say. No_Registrado opens the line dialog, writes its result back into TB
' (overwrite, merge by product, or append), then refreshes the grid and labels.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports System.configuration

Partial Public Class ConsignacionEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Any exception from a lookup or load stops the rest of the setup and is only shown in the
    ''' alert, so the form can stay partly filled.
    ''' </summary>
    Sub Inicio()
        Try

            cbIGV.Properties.DataSource = Parametro_BL.Lista_CB_Tasa_IGV
            TBFormaPago = FormaPagoBL.listarTodos
            cbFormaPago.Properties.DataSource = TBFormaPago

            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")

            busAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            ' Only the exact value "S" shows the project selector; a missing key or any other
            ' value hides it.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                lbProyecto.Visible = True
                busProyecto.Visible = True
            Else
                lbProyecto.Visible = False
                busProyecto.Visible = False
            End If


            ' A zero _Id_Registro means a new document; any other value is the IdKardex header to
            ' load.
            If _Id_Registro = 0 Then
                ' This first-warehouse pick is provisional; almacenPorDefecto at the end may
                ' replace it.
                busAlmacen.ItemIndex = 0
                deFechaEmision.EditValue = Now
                ' The IGV rate is looked up for the year and month of the emission date just set,
                ' so it follows today's date.
                Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)
                btnImprimir.Enabled = False
                btnVerAsiento.Enabled = False
                cbIGV.Enabled = True
                cbFormaPago.ItemIndex = 0
                ' Defaults to currency "01", but personalizar runs later and switches the
                ' Antojitos credentials to "02".
                cbMoneda.EditValue = "01"
                deFechaVencimiento.EditValue = Now
                BE_Kardex.Flag_consignacion = Flag_consignacion

                ' Loading with ids 0 gives an empty detail table with the right columns.
                TB = Kardex_BL.Listar_Todos_Detalles(0, 0)
                ' personalizar runs after the project visibility setting, so its SysJalneLin
                ' branch overrides the flag_requiere_proyecto choice.
                personalizar()
                ' The exchange rate is always fetched for code "02" at the current time, whatever
                ' currency is selected.
                Tipo_Cambio("02", Now)

                If CredencialSistema = eCredencial.IgvDiferido Then
                    chIgvDiferido.EditValue = "S"
                End If

                If Idvendedor <> 0 Then
                    cboVendedor.Codigo = Idvendedor
                End If

                If IdordenDistribucion <> 0 Then
                    ' The search type is assigned before Codigo, as the SysJalneLin branch of
                    ' personalizar does for the same control.
                    busProyecto.TipoBusqueda = General.eBusqueda_Nuevo.orden_distribucion
                    busProyecto.Codigo = IdordenDistribucion
                End If

                Me.Text = "Nueva Consignación"

            Else

                ' On an existing document the IGV rate and emission date are locked, so saved tax
                ' amounts stay tied to the original period.
                cbIGV.Enabled = False
                deFechaEmision.Enabled = False


                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True

                BE_Kardex = Kardex_BL.Obtener_Cabecera(_Id_Registro)
                ' IdAuditoria and IdKardex are kept in form state from the loaded header.
                IdAuditoria = BE_Kardex.IdAuditoria
                IdKardex = BE_Kardex.IdKardex

                txtTipoCambio.EditValue = BE_Kardex.Tipo_Cambio_Almacen
                txtNumero.EditValue = BE_Kardex.Numero_Documento

                busCliente.Codigo = BE_Kardex.IdPersona
                deFechaEmision.EditValue = BE_Kardex.Fecha
                cbFormaPago.EditValue = BE_Kardex.Codigo_forpag
                cboVendedor.Codigo = BE_Kardex.Idvendedor
                cbMoneda.EditValue = BE_Kardex.Codigo_Moneda
                txtObs.EditValue = BE_Kardex.Glosa
                chIncluyeIGV.EditValue = BE_Kardex.flag_precio_imponible
                busAlmacen.EditValue = BE_Kardex.IdAlmacen
                ' The document number is zero-padded to six digits, e.g. 42 becomes "Consignación
                ' 000042".
                Me.Text = "Consignación " & BE_Kardex.Numero_Documento.ToString("000000")

                ' Lines are read with both the header id and its warehouse.
                TB = Kardex_BL.Listar_Todos_Detalles(BE_Kardex.IdKardex, BE_Kardex.IdAlmacen)

            End If

            ' SysJalneLin lines carry boxes and bottles, which the detail query does not return.
            If CredencialSistema = eCredencial.SysJalneLin Then
                TB.Columns.Add("cajas", GetType(Integer))
                TB.Columns.Add("botellas", GetType(Integer))
            End If


            ' TB is bound only after the optional cajas/botellas columns exist, so the grid sees
            ' them from the start.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()

            Actualizar_Labels()
            busCliente.Focus()

            ' Runs in both branches, so a configured branch warehouse also replaces the warehouse
            ' loaded from an existing header.
            almacenPorDefecto()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub personalizar()

        ' Credentials not listed here keep the defaults set in Inicio.
        Select Case CredencialSistema
            Case eCredencial.Ninguno, eCredencial.mantenimiento
                chIncluyeIGV.EditValue = "N"

            Case eCredencial.SysJalneLin
                ' SysJalneLin hides multi-add and turns the project selector into an
                ' order-of-distribution search. It also swaps the quantity column for boxes and
                ' bottles.
                btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                busProyecto.TipoBusqueda = General.eBusqueda_Nuevo.orden_distribucion

                lbProyecto.Text = "Orden Dist. :"
                busProyecto.Visible = True
                lbProyecto.Visible = True

                ColCantidad.Visible = False
                ColCajas.Visible = True
                ColBotellas.Visible = True

            Case eCredencial.Antojitos, eCredencial.AntojitosPremier, eCredencial.AntojitosDistribucion, eCredencial.AntojitosDelivery
                ' Assumes the grid view has at least one format condition defined; index 0 is
                ' recoloured.
                gvPrincipal.FormatConditions(0).Appearance.BackColor = Color.LightYellow
                cbMoneda.EditValue = "02"
                chIncluyeIGV.EditValue = "N"

            Case eCredencial.CyroVio

                chIncluyeIGV.EditValue = "N"
        End Select

    End Sub

    Public Sub almacenPorDefecto()
        ' Acts only when the idsucursal setting parses to a positive number. A branch whose
        ' idalmacen is 0 leaves the current warehouse unchanged.
        If Val(ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BESucursal = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal"))
            If BESucursal.idalmacen <> 0 Then
                busAlmacen.EditValue = BESucursal.idalmacen
            End If
        End If
    End Sub

    Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            ' Failures are shown but not rethrown, so Inicio goes on with an empty or previous
            ' rate.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Comercial(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            ' Reads the "tasa_igv" parameter for the given period; failures are shown but not
            ' rethrown.
            cbIGV.EditValue = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Editar true edits the focused grid line; false adds a line or merges it into an existing
    ''' product line. A Tag of "1" on the dialog marks acceptance.
    ''' </summary>
    Sub No_Registrado(ByVal Editar As Boolean)
        Dim frm As New Tran_Documento_Venta_No_Registrado
        frm.Anio = CDate(deFechaEmision.EditValue).Year
        frm.IGV = cbIGV.EditValue
        ' The dialog receives the tax-inclusion choice as "S" or "N", and its price list, price
        ' and discount come from the client channel objects.
        frm.Incluye = IIf(chIncluyeIGV.Checked, "S", "N")
        frm.Idlista = BECanalCliente.Idlista
        frm.Idprecio = BECanalCliente.Idprecio
        frm.idalmacen = busAlmacen.EditValue
        frm.txtPorcDscto.EditValue = BECanal.Porc_descuento


        ' The header remark is handed to the dialog only for the first line.
        If TB.Rows.Count = 0 Then
            frm.Glosa = txtObs.EditValue
        Else

        End If

        Dim Filas As DataRow()
        Dim Fila As DataRow
        If Editar Then

            ' Cuenta, concepto and glosa fall back to "" or 0 when the cell is DBNull.
            frm.BE.Cuenta = Trim(IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("cuenta")), "", gvPrincipal.GetFocusedRowCellValue("cuenta")))
            frm.BE.Partida = Trim(gvPrincipal.GetFocusedRowCellValue("partida"))
            frm.BE.Codigo_Concepto = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("codigo_concepto")), 0, gvPrincipal.GetFocusedRowCellValue("codigo_concepto"))
            frm.BE.Codigo_Producto = Trim(gvPrincipal.GetFocusedRowCellValue("codigo_producto"))

            frm.BE.Cantidad = gvPrincipal.GetFocusedRowCellValue("cantidad")
            frm.BE.Precio_Unitario = gvPrincipal.GetFocusedRowCellValue("precio_unitario")
            frm.BE.Porc_Descuento = gvPrincipal.GetFocusedRowCellValue("porc_descuento")
            frm.BE.Descuento = gvPrincipal.GetFocusedRowCellValue("descuento")
            frm.BE.Importe_Impuesto = gvPrincipal.GetFocusedRowCellValue("importe_impuesto")
            frm.BE.Importe_SubTotal = gvPrincipal.GetFocusedRowCellValue("importe_subtotal")
            frm.BE.Importe_Total = gvPrincipal.GetFocusedRowCellValue("importe_total")
            frm.BE.Codigo_UniMed = Trim(gvPrincipal.GetFocusedRowCellValue("codigo_unimed"))
            frm.BE.Flag_Inafecto = gvPrincipal.GetFocusedRowCellValue("flag_inafecto")
            frm.BE.Glosa = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("glosa")), "", gvPrincipal.GetFocusedRowCellValue("glosa"))

            If CredencialSistema = eCredencial.SysJalneLin Then
                frm.BE.Cajas = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("cajas")), 0, gvPrincipal.GetFocusedRowCellValue("cajas"))
                frm.BE.Botellas = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("botellas")), 0, gvPrincipal.GetFocusedRowCellValue("botellas"))
            End If

            frm.ShowDialog()
            If frm.Tag = "1" Then
                ' The row is located by its secuencia value, not by grid position.
                Filas = TB.Select("secuencia='" & gvPrincipal.GetFocusedRowCellValue("secuencia") & "'")
                For Each Fila In Filas
                    ' Precedence for the description (producto, as a new line has it) is product, then
                    ' account, then partida, then concept.
                    Fila("producto") = IIf(frm.BE.Codigo_Producto <> "", frm.BE.Producto, IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta_Nombre, IIf(frm.BE.Partida <> "", frm.BE.Partida_Nombre, frm.BE.Concepto_Nombre)))

                    Fila("partida") = frm.BE.Partida
                    Fila("codigo_producto") = frm.BE.Codigo_Producto
                    Fila("cantidad") = frm.BE.Cantidad
                    Fila("precio_unitario") = frm.BE.Precio_Unitario
                    Fila("porc_descuento") = frm.BE.Porc_Descuento
                    Fila("descuento") = frm.BE.Descuento
                    Fila("importe_impuesto") = frm.BE.Importe_Impuesto
                    Fila("importe_subtotal") = frm.BE.Importe_SubTotal
                    Fila("importe_total") = frm.BE.Importe_Total
                    Fila("codigo_unimed") = frm.BE.Codigo_UniMed
                    Fila("flag_inafecto") = frm.BE.Flag_Inafecto
                    Fila("glosa") = frm.BE.Glosa


                    If CredencialSistema = eCredencial.SysJalneLin Then
                        Fila("cajas") = frm.BE.Cajas
                        Fila("botellas") = frm.BE.Botellas
                    End If


                Next


            End If

        Else

            ' Clears every source selector so the dialog starts with no product, account, partida
            ' or concept.
            frm.BE.Cuenta = ""
            frm.BE.Partida = ""
            frm.BE.Codigo_Concepto = 0
            frm.BE.Codigo_Producto = ""

            frm.AgregarVarios = agregarVarios

            frm.ShowDialog()
            If frm.Tag = "1" Then
                ' A product already in TB is merged rather than added again.
                Filas = TB.Select("codigo_producto='" & frm.BE.Codigo_Producto & "'")
                If Filas.Length > 0 Then
                    Filas = TB.Select("codigo_producto='" & frm.BE.Codigo_Producto & "'")
                    For Each Fila In Filas
                        ' Merging adds one unit and scales the amounts by (Cant+1)/Cant, keeping
                        ' the unit price. For example, quantity 2 with total 100 becomes quantity
                        ' 3 with total 150. The dialog's own quantity is not used here.
                        Dim Cant As Decimal = Fila("cantidad")
                        Fila("cantidad") += 1
                        ' Skipping the scaling when Cant is 0 avoids dividing by zero; the
                        ' quantity becomes 1 and the amounts stay as they were.
                        If Cant <> 0 Then
                            Fila("descuento") = Fila("descuento") * (Cant + 1) / Cant
                            Fila("importe_impuesto") = Fila("importe_impuesto") * (Cant + 1) / Cant
                            Fila("importe_subtotal") = Fila("importe_subtotal") * (Cant + 1) / Cant
                            Fila("importe_total") = Fila("importe_total") * (Cant + 1) / Cant
                        End If
                    Next
                    TB.AcceptChanges()
                Else


                    Fila = TB.NewRow
                    ' New lines are numbered from the current row count, e.g. a third line gets
                    ' secuencia 3.
                    Fila("secuencia") = TB.Rows.Count + 1
                    ' The code column holds the first non-empty source in the order product,
                    ' account, partida, then concept code.
                    Fila("codigo_producto") = IIf(frm.BE.Codigo_Producto <> "", frm.BE.Codigo_Producto, IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta, IIf(frm.BE.Partida <> "", frm.BE.Partida, frm.BE.Codigo_Concepto)))
                    Fila("producto") = IIf(frm.BE.Codigo_Producto <> "", frm.BE.Producto, IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta_Nombre, IIf(frm.BE.Partida <> "", frm.BE.Partida_Nombre, frm.BE.Concepto_Nombre)))

                    Fila("partida") = frm.BE.Partida
                    Fila("cantidad") = frm.BE.Cantidad
                    Fila("precio_unitario") = frm.BE.Precio_Unitario
                    Fila("porc_descuento") = frm.BE.Porc_Descuento
                    Fila("descuento") = frm.BE.Descuento
                    Fila("importe_impuesto") = frm.BE.Importe_Impuesto
                    Fila("importe_subtotal") = frm.BE.Importe_SubTotal
                    Fila("importe_total") = frm.BE.Importe_Total
                    Fila("codigo_unimed") = frm.BE.Codigo_UniMed
                    Fila("flag_inafecto") = frm.BE.Flag_Inafecto
                    Fila("glosa") = frm.BE.Glosa


                    If CredencialSistema = eCredencial.SysJalneLin Then
                        Fila("cajas") = frm.BE.Cajas
                        Fila("botellas") = frm.BE.Botellas
                    End If

                    TB.Rows.Add(Fila)
                End If


            Else

                ' Cancelling the dialog resets agregarVarios, so the next add starts without the
                ' multi-add mode.
                agregarVarios = False
            End If

        End If

        ' Accepting changes leaves every row unchanged in state, so TB carries no pending edits.
        TB.AcceptChanges()

        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()
        ' Labels are refreshed after every path, including a cancelled dialog.
        Actualizar_Labels()
    End Sub

End Class
