' Prepares the quick retail sale form before any sale is entered. It resets the survey fields and
' empties the cached promotion tables held in General, then reads branch, tax and display settings
' from the application configuration and an ini file, and shows or hides controls and toolbar
' items to match them. It then loads the empty sale detail, payment movements, sale documents and
' the day's promotions, conventions and combos for the configured company and branch, and defines
' the columns of the in-memory discount tables. Cargar_Datos calls CargarSucursal early, so the
' electronic-invoice keys that CargarSucursal writes into AppSettings are set before the rest of
' the method runs. Tipo_Cambio keeps the day's exchange rate in a form field, and Nuevo asks for
' confirmation before clearing the sale.
Imports System
Imports System.Collections.Generic
Imports System.Linq
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports System.Threading
Imports System.Configuration

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Mantenimientos.Win.Persona_Mantenimiento

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''---


    Public Sub Cargar_Datos()
        ' A failure at any step stops the remaining setup and goes to the alert in the Catch;
        ' steps that already ran keep their effect.
        Try

            ' The shared survey state in General goes back to zero ids and an empty answer before
            ' a new sale begins.
            General.Enc_IdEncuesta = 0
            General.Enc_IdPregunta = 0
            General.Enc_IdPe = 0
            General.Enc_Respuesta = ""

            ' For the four listed branch ids the txtoc box and its label are shown; for any other
            ' id they keep their designer visibility.
            Idsucursal = ConfigurationManager.AppSettings("idsucursal")
            If Idsucursal = 298 Or Idsucursal = 300 Or Idsucursal = 305 Or Idsucursal = 312 Then
                txtoc.Visible = True
                Label2.Visible = True
            End If

            ' Each promotion table is emptied in place rather than replaced, so the same DataTable
            ' object stays in General; the null check skips tables that have not been created yet.
            If Not IsNothing(General.PromocionesActivas_promTable) Then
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
            '------------------------------------------------------------------------------------

            If Not IsNothing(General.PromocionesOnomastico_promTable) Then
                ' The same in-place clearing applies to the PromocionesOnomastico set, which has
                ' one table for each kind of promotion rule, mirroring the set above.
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
            '------------------------------------------------------------------------------------

            If Not IsNothing(General.CantidadTickes_promTable) Then
                ' The CantidadTickes set is cleared in the same way, so no rows from an earlier
                ' load remain when this method runs again.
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

            ' CargarSucursal runs before the lines below that read configuration, so the
            ' branch-derived keys it writes are already in AppSettings.
            CargarSucursal()
            credencial = General.CredencialSistema.ToString
            IGV = ConfigurationManager.AppSettings("igv")

            Validar_TouchPanel()
            'Interface
            Ordenar_Botones()
            validar_usuario()
            Tipo_Cambio()
            ' The auxiliary code and description used by the point of sale come directly from
            ' configuration, with no fallback if a key is missing.
            Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos")
            Aux_Desc = ConfigurationManager.AppSettings("nombre_auxiliar_pos")


            ' Each of these flags counts as on only when the setting is exactly "S"; any other
            ' text, or a missing key, takes the Else branch.
            If ConfigurationManager.AppSettings("flag_mostrar_imagen_pos") = "S" Then
                DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
            Else
                ' With the flag off, the image panel is set to AutoHide rather than hidden, so it
                ' collapses to a tab the user can still open.
                DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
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

            ' The caption uses the tipo_cambio_pos setting, not the BE_Tipo_Cambio record loaded
            ' by Tipo_Cambio, formatted with three decimals; for example, 3.7 shows as 3.700. A
            ' missing or non-numeric value makes CDec throw and ends the load.
            lbTipoCambio.Caption = "Tipo de Cambio : " & Format(CDec(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n3")

            lbTienda.Caption = ConfigurationManager.AppSettings("nombre_tienda_pos")


            ' With rounding on, the "f0" mask shows whole numbers only, so 12.6 displays as 13;
            ' otherwise "n" uses the culture's default number of decimals.
            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                txtDecimal.Mask.EditMask = "f0"
            Else
                txtDecimal.Mask.EditMask = "n"
            End If

            ' This only ever shows the guide checkbox; when the flag is off, its designer
            ' visibility applies.
            If ConfigurationManager.AppSettings("flag_venta_guia") = "S" Then
                chkGuiaRemision.Visible = True
            End If

            flagPreImpreso = True


            ' The payment selector and voucher button start hidden, with "P" selected, and the two
            ' voucher checks below decide whether to show them.
            Timer1.Start()
            rgPagaCon.Visible = False
            lblPagaCon.Visible = False
            rgPagaCon.EditValue = "P"
            btnVale.Visibility = BarItemVisibility.Never

            'VALIDAR SI TIENE VALES
            If TBValesXAplicar.Rows.Count > 0 Or ConfigurationManager.AppSettings.Item("idsucursal") = 180 Or ConfigurationManager.AppSettings.Item("idsucursal") = 162 Then

                ' Reached when TBValesXAplicar has rows or the configured branch is one of the two
                ' listed ids; the setting text is compared with an integer through implicit
                ' conversion.
                rgPagaCon.Visible = True
                lblPagaCon.Visible = True
                rgPagaCon.EditValue = "P"
                btnVale.Visibility = BarItemVisibility.Always

                'SOLO CANJE DE LOS PUNTOS
                If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                Else
                    ' Only when points payment is off is the first option's caption renamed, so
                    ' the selector reads as a regular payment against voucher payment.
                    rgPagaCon.Properties.Items(0).Description = "Regular"
                End If

            End If

            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then

                ' The points percentage is copied from BEParametrosPuntos only when points payment
                ' is enabled; otherwise porcentaje_puntos keeps its previous value.
                porcentaje_puntos = BEParametrosPuntos.porcentaje_puntos
                If ConfigurationManager.AppSettings.Item("idsucursal") <> 9 And ConfigurationManager.AppSettings.Item("idsucursal") <> 12 Then

                End If
            End If

            ' When automatic vouchers exist, this block overrides what the block above set: if
            ' none is in date, the selector and button are hidden again even when TBValesXAplicar
            ' had rows.
            If TBValesAutomaticos.Rows.Count > 0 Then
                Dim fecini As Date
                Dim fecfin As Date
                Dim hayValeVigente As Boolean = False

                ' Each row is tested in turn; one row in date is enough to show the selector.
                ' The caducidad day counts as valid until that day ends.
                For Each r As DataRow In TBValesAutomaticos.Rows()
                    fecini = CDate(r.Item("fecha_emision_vale"))
                    fecfin = CDate(r.Item("fecha_caducidad_vale"))
                    ' The issue date is compared with the current time, including the hour, so a
                    ' voucher whose fecha_emision_vale is later today is not yet counted.
                    If fecini <= Date.Now And fecfin.Date >= Date.Today Then hayValeVigente = True
                Next

                If hayValeVigente Then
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

            ' Tabla gives the sale detail its column structure with no rows; it is the grid's data
            ' source and the schema source for TablaAgrupada.
            Tabla = DocumentoVenta_BL.Listar_Todos_Detalles_Vacio()

            Tabla_FPV = DocumentoVenta_BL.Listar_Todos_Movimientos(0, Date.MinValue, Date.MinValue)

            ' The filter text is passed as is, so only documents marked for sale are loaded into
            ' TBDocumentos.
            TBDocumentos = Documento_BL.Listar_Todos("flag_venta='S'")

            ' Clone copies columns and constraints but no rows, so TablaAgrupada always starts
            ' empty with Tabla's schema.
            TablaAgrupada = Tabla.Clone

            GridControl1.DataSource = Tabla
            ' Best fit runs while Tabla is still empty, so the column widths are sized from the
            ' headers.
            GridView2.BestFitColumns()

            Dim PromocionTMPBL As MotorPromociones_BL = New MotorPromociones_BL
            ' The same business-logic instance loads the day's promotions, the convention list and
            ' the combo details, each for the configured company and branch.
            PromocionesActivas = PromocionTMPBL.TraerPromocionesDelDiaPorSucursal(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"))

            'Agregado 08072015
            cbConvenios.Properties.DataSource = PromocionTMPBL.TraerListadoConvenios(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"))
            TablaDetalleCombo = PromocionTMPBL.TraerDetalleCombos(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"))

            ' Columns.Add with only a name creates a String column, and adding a name a table
            ' already has raises an error, so these lines expect tables with no columns yet.
            TBDsctoGlobal.Columns.Add("idmotor")
            TBDsctoGlobal.Columns.Add("TipoDescuento")
            TBDsctoGlobal.Columns.Add("IDPERSONA")
            TBDsctoGlobal.Columns.Add("Descuento")
            TBDsctoGlobal.Columns.Add("importe_descuento")
            TBDsctoGlobal.Columns.Add("codigo_vale_generico")

            ' The birthday discount table gets the same columns as TBDsctoGlobal except
            ' codigo_vale_generico.
            TBDsctoGlobalCumpleanio.Columns.Add("idmotor")
            TBDsctoGlobalCumpleanio.Columns.Add("TipoDescuento")
            TBDsctoGlobalCumpleanio.Columns.Add("IDPERSONA")
            TBDsctoGlobalCumpleanio.Columns.Add("Descuento")
            TBDsctoGlobalCumpleanio.Columns.Add("importe_descuento")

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

            ' Each row holds two products, each with a code and a description, plus the line and
            ' prices; all values are stored as text because the columns are untyped.
            TBDscto2doProductoLista.Columns.Add("CODIGO_PRODUCTO")
            TBDscto2doProductoLista.Columns.Add("DESCRIPCION")
            TBDscto2doProductoLista.Columns.Add("PRECIO_UNITARIO")
            TBDscto2doProductoLista.Columns.Add("IDLINEA")
            TBDscto2doProductoLista.Columns.Add("LINEA")
            TBDscto2doProductoLista.Columns.Add("CODIGO_PRODUCTO2")
            TBDscto2doProductoLista.Columns.Add("DESCRIPCION2")
            TBDscto2doProductoLista.Columns.Add("LISTA_PRECIO")
            TBDscto2doProductoLista.Columns.Add("PRECIO_OFERTA")

            ' Setting the value to 0 after the data source is assigned leaves no convention chosen
            ' at the start of a sale.
            cbConvenios.EditValue = 0

            ' Unlike the "S" flags, this setting goes through CBool, so it must hold Boolean text
            ' such as "True" or a number, where any non-zero value is true; a value like "S"
            ' raises a cast error that ends the load.
            If CBool(ConfigurationManager.AppSettings("sucursal_concesionario")) Then
                btnTicketRecaudacion.Visibility = BarItemVisibility.Always
            Else
                btnTicketRecaudacion.Visibility = BarItemVisibility.Never
            End If

            ' The cobrar button depends on the ini file at General.RutaIni, not on AppSettings;
            ' only the exact text "ACTIVAR" under Configuracion/BOTONES_PRODUCCION shows it.
            If mINI.IniGet(General.RutaIni, "Configuracion", "BOTONES_PRODUCCION", "") = "ACTIVAR" Then
                btnCobrar.Visibility = BarItemVisibility.Always
            Else
                btnCobrar.Visibility = BarItemVisibility.Never
            End If

        Catch ex As Exception
            ' The exception message is shown beside a fixed support text and is not rethrown, so
            ' the caller continues as if the load had finished.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the exchange rate record for the fixed type code "02" and today's date, with the
    ''' time removed, and keeps it in BE_Tipo_Cambio for the rest of the form.
    ''' </summary>
    Public Sub Tipo_Cambio()
        BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date)
    End Sub

    Public Sub CargarSucursal()
        Dim id As Integer
        ' Val returns 0 for a missing or non-numeric id, so the branch is loaded only for a
        ' positive id; otherwise BESucursal and the invoice keys are left as they were.
        If Val(ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            id = ConfigurationManager.AppSettings("idsucursal")
            BESucursal = Sucursal_BL.traerSucursalPorID(id)
            ' The branch's electronic-invoice flag is written into AppSettings, so later code that
            ' reads IsFacElectronica sees the value for this branch.
            System.Configuration.ConfigurationManager.AppSettings.Set("IsFacElectronica", BESucursal.flag_factura_electronica)
            ' The branch is treated as electronic only when the stored text is exactly "1"; any
            ' other text leaves IsMatricial and the issuer names untouched.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                'ALMACENAR EL FLAG PARA EL CASO DE QUE SEA FACT ELECTRONICA
                System.Configuration.ConfigurationManager.AppSettings.Set("IsMatricial", BESucursal.flag_matricial)
                ' Only on the electronic path, and only for company id 4, are the three
                ' issuer-name keys overwritten with one fixed name.
                If ConfigurationManager.AppSettings("idempresa") = 4 Then
                    'RAZON SOCIAL
                    System.Configuration.ConfigurationManager.AppSettings.Set("razon_social_pos", "COMERCIAL EJEMPLO S.A.")
                    System.Configuration.ConfigurationManager.AppSettings.Set("RazonSocialEmisor", "COMERCIAL EJEMPLO S.A.")
                    System.Configuration.ConfigurationManager.AppSettings.Set("NombreComercialEmisor", "COMERCIAL EJEMPLO S.A.")

                End If

            End If

        End If
    End Sub

    'OBSOLETO
    Public Sub Nuevo()
        ' Limpiar runs only when the dialog sets Tag to "1" and Respuesta to True; a refusal, or a
        ' dialog closed without Tag "1", calls Validar_Panel_Producto(False, 0) instead.
        Dim Msg_Confirmacion As New Mensaje_Confirmacion
        Msg_Confirmacion.Titulo = "Nueva Venta"
        Msg_Confirmacion.Mensaje = "¿Esta seguro que desea realizar un Nueva Venta?"
        Msg_Confirmacion.ShowDialog()

        If Msg_Confirmacion.Tag = "1" Then
            If Msg_Confirmacion.Respuesta Then
                Limpiar()
            Else
                Validar_Panel_Producto(False, 0)
            End If

        Else
            Validar_Panel_Producto(False, 0)
        End If

    End Sub


End Class
