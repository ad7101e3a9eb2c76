' Sets up a quick-sale form. Cargar_Datos runs inside one Try block. It zeroes the survey fields
' shared through General and empties three parallel groups of promotion tables. It then loads
' branch data, which CargarSucursal writes back into AppSettings, and uses configuration flags to
' show or hide toolbar items and controls. After that it loads the empty detail grid, the
' promotions, agreements and combos, and gives in-memory discount tables their columns. Last, it
' decides whether the voucher and payment-choice controls appear. Nuevo asks the user to confirm
' and then either clears the sale or resets the product panel.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Configuration
Imports DevExpress.XtraGrid.Views.Grid
Imports Utilitarios
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraReports.UI
Imports System.Threading
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' If any step throws, every later step is skipped and the message goes to AlertControl1.
    ''' Controls and tables set up after the failing step keep whatever state they had.
    ''' </summary>
    Sub Cargar_Datos()

        Try
            ' General holds shared state, so these survey fields are set to zero and an empty
            ' answer before a sale begins, giving every load a blank survey selection.
            General.Enc_IdEncuesta = 0
            General.Enc_IdPregunta = 0
            General.Enc_IdPe = 0
            General.Enc_Respuesta = ""

            ' Promociones

            If Not IsNothing(General.PromocionesActivas_promTable) Then
                ' Each table in General is emptied in place only if it already exists. A table
                ' that is still Nothing stays Nothing and is not created here. Because Clear
                ' empties the same object rather than replacing it, every other reference to it
                ' also sees it empty.
                General.PromocionesActivas_promTable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promParamTable) Then
                General.PromocionesActivas_promParamTable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promParamCaractTable) Then
                General.PromocionesActivas_promParamCaractTable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promCategLineaTable) Then
                General.PromocionesActivas_promCategLineaTable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promCategLineaTable2) Then
                General.PromocionesActivas_promCategLineaTable2.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promMarcaTable) Then
                General.PromocionesActivas_promMarcaTable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promProdTable) Then
                General.PromocionesActivas_promProdTable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promProdTable2) Then
                General.PromocionesActivas_promProdTable2.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promConvenioTable) Then
                General.PromocionesActivas_promConvenioTable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promDNITable) Then
                General.PromocionesActivas_promDNITable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promGlobalCantidadTicket) Then
                General.PromocionesActivas_promGlobalCantidadTicket.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promComboTable) Then
                General.PromocionesActivas_promComboTable.Clear()
            End If

            If Not IsNothing(General.PromocionesActivas_promManualesTable) Then
                General.PromocionesActivas_promManualesTable.Clear()
            End If

            ' Promociones ONOMASTICO

            If Not IsNothing(General.PromocionesOnomastico_promTable) Then
                ' The second group follows the same pattern with the same thirteen suffixes as the
                ' first group, under the PromocionesOnomastico prefix.
                General.PromocionesOnomastico_promTable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promParamTable) Then
                General.PromocionesOnomastico_promParamTable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promParamCaractTable) Then
                General.PromocionesOnomastico_promParamCaractTable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promCategLineaTable) Then
                General.PromocionesOnomastico_promCategLineaTable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promCategLineaTable2) Then
                General.PromocionesOnomastico_promCategLineaTable2.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promMarcaTable) Then
                General.PromocionesOnomastico_promMarcaTable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promProdTable) Then
                General.PromocionesOnomastico_promProdTable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promProdTable2) Then
                General.PromocionesOnomastico_promProdTable2.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promConvenioTable) Then
                General.PromocionesOnomastico_promConvenioTable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promDNITable) Then
                General.PromocionesOnomastico_promDNITable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promGlobalCantidadTicket) Then
                General.PromocionesOnomastico_promGlobalCantidadTicket.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promComboTable) Then
                General.PromocionesOnomastico_promComboTable.Clear()
            End If

            If Not IsNothing(General.PromocionesOnomastico_promManualesTable) Then
                General.PromocionesOnomastico_promManualesTable.Clear()
            End If

            ' Promociones por cantidad

            If Not IsNothing(General.CantidadTickes_promTable) Then
                ' The third group repeats the same thirteen suffixes under the CantidadTickes
                ' prefix. All three groups must be cleared before the promotions are reloaded
                ' further down.
                General.CantidadTickes_promTable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promParamTable) Then
                General.CantidadTickes_promParamTable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promParamCaractTable) Then
                General.CantidadTickes_promParamCaractTable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promCategLineaTable) Then
                General.CantidadTickes_promCategLineaTable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promCategLineaTable2) Then
                General.CantidadTickes_promCategLineaTable2.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promMarcaTable) Then
                General.CantidadTickes_promMarcaTable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promProdTable) Then
                General.CantidadTickes_promProdTable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promProdTable2) Then
                General.CantidadTickes_promProdTable2.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promConvenioTable) Then
                General.CantidadTickes_promConvenioTable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promDNITable) Then
                General.CantidadTickes_promDNITable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promGlobalCantidadTicket) Then
                General.CantidadTickes_promGlobalCantidadTicket.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promComboTable) Then
                General.CantidadTickes_promComboTable.Clear()
            End If

            If Not IsNothing(General.CantidadTickes_promManualesTable) Then
                General.CantidadTickes_promManualesTable.Clear()
            End If


            ' CargarSucursal must run first, because it stores idDptoSucursal, idProvSucursal,
            ' IsFacElectronica and possibly IsMatricial in AppSettings, and any later read of
            ' those keys depends on that.
            CargarSucursal()
            credencial = General.CredencialSistema.ToString
            ' CDec throws if the igv setting is missing or not numeric. The Catch then shows the
            ' alert and none of the remaining setup runs.
            IGV = CDec(ConfigurationManager.AppSettings("igv"))

            Validar_TouchPanel()
            Ordenar_Botones()
            validar_usuario()
            ' Tipo_Cambio fills BE_Tipo_Cambio. The caption built further down reads the rate from
            ' the tipo_cambio_pos setting instead, not from this object.
            Tipo_Cambio()

            ' CInt raises an exception on a missing or non-numeric codigo_auxiliar_pos, with the
            ' same effect as a bad igv value.
            Aux_Codigo = CInt(ConfigurationManager.AppSettings("codigo_auxiliar_pos"))
            Aux_Desc = ConfigurationManager.AppSettings("nombre_auxiliar_pos")

            ' These flags match only the exact text "S". Any other value, including a missing key,
            ' takes the hiding branch.
            If ConfigurationManager.AppSettings("flag_mostrar_imagen_pos") = "S" Then
                DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
            Else
                DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            End If

            If ConfigurationManager.AppSettings("flag_venta_personal_pos") = "S" Then
                btnVtaPersonal.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnVtaPersonal.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            If ConfigurationManager.AppSettings("flag_separaciones_pos") = "S" Then
                btnSeparacionGuardar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnSeparacionListar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnSeparacionGuardar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnSeparacionListar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            ' Format with "n3" gives three decimals with group separators, so a setting of 3.7
            ' produces "Tipo de Cambio : 3.700".
            lbTipoCambio.Caption = "Tipo de Cambio : " & Format(CDec(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n3")
            lbTienda.Caption = ConfigurationManager.AppSettings("nombre_tienda_pos") & " VENTA ECOMMERCE"

            ' With "S", the decimal editor uses mask f0, which shows no decimal places. Otherwise
            ' it uses mask n, a general number format with group separators.
            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                txtDecimal.Mask.EditMask = "f0"
            Else
                txtDecimal.Mask.EditMask = "n"
            End If

            ' This only makes the checkbox visible. When the flag is not "S", nothing here hides
            ' it, so its designer visibility stays as it is.
            If ConfigurationManager.AppSettings("flag_venta_guia") = "S" Then
                chkGuiaRemision.Visible = True
            End If
            flagPreImpreso = True
            Timer1.Start()

            ' The payment choice starts hidden with "P" selected. The branch and voucher checks
            ' below may reveal it again.
            rgPagaCon.Visible = False
            lblPagaCon.Visible = False
            rgPagaCon.EditValue = "P"
            btnVale.Visibility = BarItemVisibility.Never

            ' Tabla starts as an empty detail table bound to the grid. TablaAgrupada is a Clone,
            ' so it gets Tabla's columns but none of its rows.
            Tabla = DocumentoVenta_BL.Listar_Todos_Detalles_Vacio
            Tabla_FPV = DocumentoVenta_BL.Listar_Todos_Movimientos(0, Nothing, Nothing)
            TBDocumentos = Documento_BL.Listar_Todos("flag_venta='S'")

            TablaAgrupada = Tabla.Clone

            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()


            'promociones
            Dim bl As New MotorPromociones_BL
            ' The company and branch ids for promotions, agreements and combos all come from the
            ' same two AppSettings keys, so all three loads cover the same branch.
            PromocionesActivas = bl.TraerPromocionesDelDiaPorSucursal(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"))
            cbConvenios.Properties.DataSource = bl.TraerListadoConvenios(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"))

            TablaDetalleCombo = bl.TraerDetalleCombos(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"))

            ' Columns.Add with only a name creates a string column. Adding a name that already
            ' exists raises an exception, so these tables must have no columns yet when this
            ' method runs.
            TBDsctoGlobal.Columns.Add("idmotor")
            TBDsctoGlobal.Columns.Add("TipoDescuento")
            TBDsctoGlobal.Columns.Add("IDPERSONA")
            TBDsctoGlobal.Columns.Add("Descuento")
            TBDsctoGlobal.Columns.Add("importe_descuento")
            TBDsctoGlobal.Columns.Add("codigo_vale_generico")

            TBDsctoGlobalCumpleanio.Columns.Add("idmotor")
            TBDsctoGlobalCumpleanio.Columns.Add("TipoDescuento")
            TBDsctoGlobalCumpleanio.Columns.Add("IDPERSONA")
            TBDsctoGlobalCumpleanio.Columns.Add("Descuento")
            TBDsctoGlobalCumpleanio.Columns.Add("importe_descuento")
            TBDsctoGlobalCumpleanio.Columns.Add("codigo_vale_generico")

            ' TablaGlobal and TablaGlobalConvenio get the same six-column layout as TBDsctoGlobal
            ' and TBDsctoGlobalCumpleanio.
            TablaGlobal.Columns.Add("idmotor")
            TablaGlobal.Columns.Add("TipoDescuento")
            TablaGlobal.Columns.Add("IDPERSONA")
            TablaGlobal.Columns.Add("Descuento")
            TablaGlobal.Columns.Add("importe_descuento")
            TablaGlobal.Columns.Add("codigo_vale_generico")

            TablaGlobalConvenio.Columns.Add("idmotor")
            TablaGlobalConvenio.Columns.Add("TipoDescuento")
            TablaGlobalConvenio.Columns.Add("IDPERSONA")
            TablaGlobalConvenio.Columns.Add("Descuento")
            TablaGlobalConvenio.Columns.Add("importe_descuento")
            TablaGlobalConvenio.Columns.Add("codigo_vale_generico")

            ' The second-product discount list gets nine string columns. Each one pairs a product
            ' with a second product, its price list and its offer price.
            TBDscto2doProductoLista.Columns.Add("CODIGO_PRODUCTO")
            TBDscto2doProductoLista.Columns.Add("DESCRIPCION")
            TBDscto2doProductoLista.Columns.Add("PRECIO_UNITARIO")
            TBDscto2doProductoLista.Columns.Add("IDLINEA")
            TBDscto2doProductoLista.Columns.Add("LINEA")
            TBDscto2doProductoLista.Columns.Add("CODIGO_PRODUCTO2")
            TBDscto2doProductoLista.Columns.Add("DESCRIPCION2")
            TBDscto2doProductoLista.Columns.Add("LISTA_PRECIO")
            TBDscto2doProductoLista.Columns.Add("PRECIO_OFERTA")

            ' Setting EditValue to 0 after the data source is assigned makes the agreement
            ' selector start at value 0.
            cbConvenios.EditValue = 0

            ' The setting is used directly as a Boolean, so its text must be convertible, such as
            ' "True" or "False".
            If ConfigurationManager.AppSettings("sucursal_concesionario") Then
                btnTicketRecaudacion.Visibility = BarItemVisibility.Always
            Else
                btnTicketRecaudacion.Visibility = BarItemVisibility.Never
            End If

            ' Or evaluates every operand. The idsucursal text is compared numerically, so a
            ' setting of "180" matches 180. The payment controls appear if vouchers are pending or
            ' the branch is one of the two listed.
            If TBValesXAplicar.Rows.Count > 0 Or ConfigurationManager.AppSettings("idsucursal") = 180 Or ConfigurationManager.AppSettings("idsucursal") = 162 Then
                rgPagaCon.Visible = True
                lblPagaCon.Visible = True
                rgPagaCon.EditValue = "P"
                btnVale.Visibility = BarItemVisibility.Always

                If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then

                Else
                    ' The first payment option is relabelled "Regular" only when points payment is
                    ' not enabled.
                    rgPagaCon.Properties.Items(0).Description = "Regular"
                End If
            End If

            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                ' The points percentage is copied from BEParametrosPuntos only when points payment
                ' is enabled. Otherwise porcentaje_puntos keeps its current value.
                porcentaje_puntos = BEParametrosPuntos.porcentaje_puntos
                If ConfigurationManager.AppSettings("idsucursal") <> 9 And ConfigurationManager.AppSettings("idsucursal") <> 12 Then
                End If
            End If

            'Validar vales automáticos
            If TBValesAutomaticos.Rows.Count > 0 Then
                Dim fecha_emision As Date
                Dim fecha_caducidad As Date
                Dim vale_vigente As Boolean = False

                For Each v As DataRow In TBValesAutomaticos.Rows
                    ' Assigning the row items to Date variables throws if either column holds
                    ' DBNull, and the Catch then ends the whole load. Emission is compared against
                    ' the full current time, not just the date. For example, a voucher issued
                    ' today at 10:30, checked at 09:00, is not yet in force.
                    fecha_emision = v.Item("fecha_emision_vale")
                    fecha_caducidad = v.Item("fecha_caducidad_vale")
                    ' vale_vigente is only ever set to True inside the loop and never reset. After
                    ' the loop it is True if at least one row passed both checks.
                    If fecha_emision <= Date.Now And fecha_caducidad.Date >= Date.Today Then vale_vigente = True
                Next

                ' One voucher in date is enough, and its caducidad day counts until it ends. The
                ' result replaces whatever visibility was set above.
                If vale_vigente Then
                    rgPagaCon.Visible = True
                    lblPagaCon.Visible = True
                    rgPagaCon.EditValue = "P"
                    btnVale.Visibility = BarItemVisibility.Always
                Else
                    rgPagaCon.Visible = False
                    lblPagaCon.Visible = False
                    rgPagaCon.EditValue = "P"
                    btnVale.Visibility = BarItemVisibility.Never
                End If
            End If

            ' The memory release runs only when every earlier step succeeded, because it sits
            ' inside the Try.
            LiberarMemoria.Liberar()
        Catch ex As Exception
            ' The exception text appears as the alert's detail, under a fixed title and support
            ' message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Now.Date removes the time of day, so the rate lookup uses today's date at midnight.
    ''' </summary>
    Sub Tipo_Cambio()
        BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date)
    End Sub

    ''' <summary>
    ''' Val reads leading digits, so "12abc" gives 12, while a missing or non-numeric value gives 0.
    ''' In those cases no branch data is loaded and no keys are written.
    ''' </summary>
    Sub CargarSucursal()
        If Val(ConfigurationManager.AppSettings("idsucursal")) > 0 Then

            BESucursal = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal"))

            BESucursalUbicacion = Sucursal_BL.TraerUbicacionBE(BESucursal.idsucursal)
            ' Once a key is stored, later reads of it through AppSettings in this process return
            ' the new value. The IsFacElectronica check just below relies on this.
            ConfigurationManager.AppSettings.Set("idDptoSucursal", BESucursalUbicacion.idDepartamento)
            ConfigurationManager.AppSettings.Set("idProvSucursal", BESucursalUbicacion.idprovincias)
            ConfigurationManager.AppSettings.Set("IsFacElectronica", BESucursal.flag_factura_electronica)
            ' Only a stored text of exactly "1" counts as electronic invoicing. In that case
            ' IsMatricial is stored, and for idempresa 4 the three company-name keys are replaced
            ' with fixed text.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ConfigurationManager.AppSettings.Set("IsMatricial", BESucursal.flag_matricial)
                If ConfigurationManager.AppSettings("idempresa") = 4 Then
                    ConfigurationManager.AppSettings.Set("razon_social_pos", "COMERCIAL MODELO EIRL")
                    ConfigurationManager.AppSettings.Set("RazonSocialEmisor", "COMERCIAL MODELO EIRL")
                    ConfigurationManager.AppSettings.Set("NombreComercialEmisor", "COMERCIAL MODELO EIRL")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only a dialog that returns Tag "1" with a positive Respuesta clears the sale through
    ''' Limpiar. A declined answer, or a dialog closed any other way, calls
    ''' Validar_Panel_Producto(False, 0) instead.
    ''' </summary>
    Sub Nuevo()

        Dim fm As New Mensaje_Confirmacion
        fm.Titulo = "Nueva Venta"
        fm.Mensaje = "¿Esta seguro que desea realizar un Nueva Venta?"
        fm.ShowDialog()

        If fm.Tag = "1" Then
            If fm.Respuesta Then
                Limpiar()
            Else
                Validar_Panel_Producto(False, 0)
            End If
        Else
            Validar_Panel_Producto(False, 0)
        End If
        ' Memory is released after each confirmation outcome, whichever branch ran.
        LiberarMemoria.Liberar()

    End Sub

End Class
