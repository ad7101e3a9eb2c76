' Validates and runs checkout for the quick-sale form, and resets it between sales. Cobrar is the
' entry point: it calls Validar to check the detail grid, totals, seller and coupon state, asks
' for a document type, and then, for a known code, runs Validar_Documento followed by
' Forma_Pago_Venta. Validar_Documento_Concesionario holds the per-document client rules, which
' depend on the form-level client fields Aux_Codigo, Aux_Tipo_Identidad and Aux_Identidad and on
' App.config settings. Limpiar puts all that shared state back to the default walk-in client with
' an empty detail table. Validation failures show an AlertControl1 message and return False.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports System.Configuration
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Layout
Imports System.Linq
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports System.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports WCFConnectionManager
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports Reportes.Win
Imports SPM.SPM_Reportes_Clases
Imports SPM
Imports Newtonsoft.Json
Imports RabbitMQ.Client
Imports DevExpress.XtraVerticalGrid.Rows
Imports RabbitMQ.Client.Events

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False as soon as a client rule for the chosen document fails. It may open
    ''' VentaRapidaCliente, FacturaBoleta, DocManual or Mensaje_Confirmacion dialogs and write the
    ''' answers into Aux_Desc, Aux_Identidad, Codigo_Documento, Fecha_DocManual and
    ''' Documento_Manual. A code that matches no branch returns True without any check.
    ''' </summary>
    Public Function Validar_Documento_Concesionario(ByVal Cod_Doc As String) As Boolean

        ' Factura codes need a real client with identity type "01". The alert text calls that type
        ' R.U.C.
        If Cod_Doc = "001" Or Cod_Doc = "067" Then 'Factura

            ' Limpiar sets Aux_Codigo to codigo_auxiliar_pos, so an equal value means no client
            ' has been chosen since the last reset.
            If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                Return False
            End If

            If Not Aux_Tipo_Identidad = "01" Then
                AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C.", "error", My.Resources.problema)
                Return False
            End If

        ElseIf Cod_Doc = "002" Or Cod_Doc = "068" Then 'Boleta

            ' Boleta codes reject identity type "01". Before failing, the form checks btnCliente
            ' and calls Validar_Panel_Producto(True, 3) so the user can pick another client.
            If Aux_Tipo_Identidad = "01" Then
                AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI o R.U.T", "error", My.Resources.problema)
                btnCliente.Checked = True

                Validar_Panel_Producto(True, 3)

                Return False
            End If

            ' Actualizar_Labels runs first so the S_Total compared below matches the current grid.
            Actualizar_Labels()

            If (ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S") Then
                ' The setting string is converted to a number for the comparison. With
                ' importe_doc_obligatorio_pos "700", a total of 750 enters this block and a total
                ' of 700 does not.
                If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    ' A default client's identity is blanked, so above the threshold the walk-in
                    ' client always triggers the identity prompt.
                    If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                        Aux_Identidad = ""
                    End If

                    If Aux_Identidad = "" Then

                        AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/ " + Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") + " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)

                        ' The dialog starts with the current Aux_Desc. Only a Tag of "1" copies
                        ' the name and identity number back; any other close resets the panel and
                        ' fails validation.
                        Dim frm As New VentaRapidaCliente
                        frm.Auxiliar = Aux_Desc

                        frm.ShowDialog()
                        If frm.Tag = "1" Then
                            Aux_Desc = frm.Auxiliar
                            Aux_Identidad = frm.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If

                    End If
                End If
            End If


        ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_boleta") Then 'Boleta

            ' The ticket boleta skips the identity-type check that codes 002/068 apply and keeps
            ' only the amount-based identity rule, which is identical to the block above.
            Actualizar_Labels()

            If (ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S") Then
                If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                        Aux_Identidad = ""
                    End If

                    If Aux_Identidad = "" Then

                        AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/ " + Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") + " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)

                        Dim frm As New VentaRapidaCliente
                        frm.Auxiliar = Aux_Desc

                        frm.ShowDialog()
                        If frm.Tag = "1" Then
                            Aux_Desc = frm.Auxiliar
                            Aux_Identidad = frm.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If

                    End If
                End If
            End If


        ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_factura") Then 'Factura

            ' The ticket factura applies the same two checks as codes 001/067.
            If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                Return False
            End If

            If Not Aux_Tipo_Identidad = "01" Then
                AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C. ", "error", My.Resources.problema)
                Return False
            End If

        ElseIf Cod_Doc = "" Then
            ' An empty code is the manual-document path. FacturaBoleta is limited to manual
            ' documents, and three dialogs must then succeed in order: document type, DocManual
            ' date and number, and confirmation.
            Dim frm As New FacturaBoleta
            frm.flag_soloDocManuales = "S"

            frm.ShowDialog()

            If frm.Tag = "1" Then

                Codigo_Documento = frm.Codigo_Documento

                If Codigo_Documento = "001" Then 'Factura
                    ' Only 001 and 002 are re-checked through Validar_Documento. Any other code
                    ' chosen here goes straight to DocManual.
                    If Not Validar_Documento("001") Then
                        Return False
                    End If
                ElseIf Codigo_Documento = "002" Then 'Boleta
                    If Not Validar_Documento("002") Then
                        Return False
                    End If
                End If

                Dim frm1 As New DocManual
                frm1.Codigo_Documento = Codigo_Documento

                frm1.ShowDialog()

                If frm1.Tag = "1" Then
                    ' These values stay on the form for later steps. Limpiar clears
                    ' Fecha_DocManual and Documento_Manual.
                    Fecha_DocManual = frm1.Fecha
                    Documento_Manual = frm1.Documento

                    Dim mensajeDoc As String = ""

                    ' A code other than 001/002 leaves mensajeDoc empty, so the question shows
                    ' only the number.
                    If Codigo_Documento = "001" Then 'Factura
                        mensajeDoc = "Factura "
                    ElseIf Codigo_Documento = "002" Then 'Boleta
                        mensajeDoc = "Boleta de Venta "
                    End If

                    Dim frm3 As New Mensaje_Confirmacion
                    frm3.Titulo = "Advertencia"
                    frm3.Mensaje = "Desea generar la " & mensajeDoc & "Nº " & Documento_Manual

                    frm3.ShowDialog()

                    ' Both a Tag of "1" and a True Respuesta are needed to continue; closing the
                    ' dialog any other way cancels.
                    If frm3.Tag = "1" Then ' cancelar comprobante
                        If Not frm3.Respuesta Then
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If

            Else
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Checks the whole sale before a document is chosen, stopping at the first problem. Where a
    ''' grid value is at fault, it focuses that column and opens its editor so the user can correct
    ''' it.
    ''' </summary>
    Public Function Validar() As Boolean


        ' Refreshes S_Total and T_Inafecto before they are checked further down.
        Actualizar_Labels()

        If Tabla.Rows.Count <= 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese los detalles de la Compra", "error", My.Resources.problema)

            Validar_Panel_Producto(False, 0)
            Return False
        End If

        ' Each row is scanned and the first zero quantity stops validation. Only the focused
        ' column changes, not the focused row.
        For Each Fila As DataRow In Tabla.Rows
            If Fila("cantidad") = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)

                GridView2.FocusedColumn = GridView2.Columns("cantidad")
                GridView2.ShowEditor()

                Return False
            End If
        Next

        For Each Fila As DataRow In Tabla.Rows
            If Fila("precio_unitario") = 0.0 Then
                AlertControl1.Show(Me, "Error", "Ingrese el Precio", "error", My.Resources.problema)

                ' This If has an empty body, so the secuencia value has no effect on the result.
                If Not IsDBNull(Fila("secuencia")) Then
                End If


                GridView2.FocusedColumn = GridView2.Columns("precio_unitario")
                GridView2.ShowEditor()

                Return False
            End If
        Next

        If ConfigurationManager.AppSettings("flag_requiere_obs_dscto_pos") = "S" Then
            For Each Fila As DataRow In Tabla.Rows
                ' A discount reason is required only when the row's porc_descuento differs from
                ' porc_descuento_real and payment mode "V" is not selected. Blank text and the
                ' placeholders "-", ".", "0", "," and ",." count as no reason. For example,
                ' porc_descuento 10, porc_descuento_real 0 and glosa "-" fail here.
                If (Trim(Fila("glosa_descuento")) = "" Or Trim(Fila("glosa_descuento")) = "-" Or Trim(Fila("glosa_descuento")) = "." Or Trim(Fila("glosa_descuento")) = "0" Or Trim(Fila("glosa_descuento")) = ",." Or Trim(Fila("glosa_descuento")) = ",") And Fila("porc_descuento") <> Fila("porc_descuento_real") And rgPagaCon.EditValue <> "V" Then

                    AlertControl1.Show(Me, "Auditoría", "Ingrese el motivo de Descuento para este producto", "Se grabará en Auditoría", My.Resources.problema)

                    GridView2.FocusedColumn = GridView2.Columns("glosa_descuento")
                    GridView2.ShowEditor()

                    Return False
                End If
            Next
        End If

        If ConfigurationManager.AppSettings("flag_permite_salidas_sin_stock_pos") = "N" Then
            For Each Fila As DataRow In Tabla.Rows
                ' Only negative stock blocks the sale; a stock of exactly zero passes.
                If Fila("stock") < 0 Then
                    AlertControl1.Show(Me, "Error", "No existe stock disponible para este producto", "error", My.Resources.problema)

                    GridView2.FocusedColumn = GridView2.Columns("cantidad")
                    GridView2.ShowEditor()

                    Return False
                End If

            Next
        End If

        ' The empty Then branch means the check passes when either amount is positive. For
        ' example, S_Total 0 with T_Inafecto 5 continues, and 0 with 0 fails.
        If Convert.ToDouble(S_Total) > 0 Or T_Inafecto > 0 Then

        Else
            AlertControl1.Show(Me, "Error", "El Total debe ser mayor a cero", "error", My.Resources.problema)

            Validar_Panel_Producto(False, 0)
            Return False
        End If

        ' Limpiar sets Vend_Codigo to 0, so a seller must be chosen for every sale.
        If IsNothing(Vend_Codigo) Or Vend_Codigo = 0 Then
            AlertControl1.Show(Me, "Error", "Debe ingresar el nombre del vendedor", "error", My.Resources.problema)
            Return False
        End If

        ' An activated coupon that was never applied must be confirmed before checkout continues.
        If vale_prom_activo = True And vale_prom_aplicado = False Then

            Dim mensaje As New Mensaje_Confirmacion
            mensaje.Titulo = "Cupón desactivado"
            mensaje.Mensaje = "El cupón no se utilizará ... ¿Esta segur@ que desea continuar ??"
            mensaje.ShowDialog()

            ' If the dialog closes without a Tag of "1", the coupon flags are left unchanged and
            ' validation still returns True.
            If mensaje.Tag = "1" Then
                If mensaje.Respuesta = True Then
                    ' Accepting discards the coupon with the same field resets, button hiding,
                    ' validar_usuario call and label clearing that Limpiar performs.
                    vale_prom_activo = False
                    vale_prom_aplicado = False
                    vale_prom_id = 0
                    vale_prom_porc = 0

                    btnEliminarCupon.Visibility = BarItemVisibility.Never

                    Dim vale_serie As Boolean = False
                    validar_usuario()

                    lblCupon.Text = ""
                    lblCupon.Visible = False
                Else
                    Return False
                End If

            End If


        End If

        Return True
    End Function

    ''' <summary>
    ''' Resets every per-sale field, table and control to the state of a new walk-in sale. Any
    ''' exception is reported through AlertControl1, and the statements after the failing one do not
    ''' run.
    ''' </summary>
    Public Sub Limpiar()

        Try

            ' Point-payment fields are reset only when flag_pago_puntos is "S".
            ' BE.Importe_Descuento is set on the document object that is replaced further down.
            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then

                txtPuntosDisponibles.EditValue = 0
                txtPuntosDisponibles.Visible = False
                lblPuntosDisponibles.Visible = False
                lblPuntosAplicados.Visible = False

                txtPuntosAplicados.Visible = False
                txtPuntosAplicados.EditValue = 0.0

                Flag_Dscto_Precio = ""
                BE.Importe_Descuento = 0
                puntos_consumidos = 0
                idtarjeta = 0
                rgPuntos.EditValue = "S"
                rgPuntos.Visible = False
                descuento_tarjeta = 0

            End If

            ' Clears the global, convenio and birthday discount tables and turns their state flags
            ' back on.
            cbDescuentosGlobales.EditValue = "0"
            TablaGlobal.Clear()
            TablaGlobalConvenio.Clear()
            estadoDsctGlobalConvenios = True
            cbDescuentosGlobales.Visible = False

            EstadoDescuentoPreferencial = True
            porcentaje_dscto_preferencial = 0
            porc_descuento_adicional = 0
            descuento_campania_detalle = 0
            porc_descuento_adicional = 0
            numero_vales = ""
            System.Configuration.ConfigurationManager.AppSettings.Set("numero_vales", "")

            BEVale = New ValesConsumo_BE
            BEVale = Nothing
            BEValePC = New ValesConsumo_BE
            BEValePC = Nothing
            fecha_caducidad = Nothing
            fecha_emision = Nothing
            nroVales = 0
            idmotivo_vale = 0

            PromocionesOnomastico = Nothing

            ' IGV is reloaded from configuration for each new sale.
            IGV = ConfigurationManager.AppSettings("igv")
            VGridControl1.DataSource = Nothing


            ' Tabla_FPV is refilled with the movement list for code 0.
            Tabla_FPV = DocumentoVenta_BL.Listar_Todos_Movimientos(0, Nothing, Nothing)

            Tabla = DocumentoVenta_BL.Listar_Todos_Detalles_Vacio

            ' All five working tables now point to the same DataTable as Tabla. A change made
            ' through any of them is visible through all of them until one is reassigned.
            TablaAgrupada = Tabla
            TablaTotal = Tabla
            TablaUnitaria = Tabla
            TablaUnitariaSinPromocion = Tabla
            TablaUnitariaGrupo = Tabla

            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()


            BE = New DocumentoVenta_BE

            Flag_Dinero_Sep = False
            Fecha_Recojo_Sep = Nothing
            Fecha_DocManual = Nothing

            Codigo_Movimiento_Sep = 0
            Personal_Codigo = 0
            ' The default client code, description "CLIENTES VARIOS" and identity type "02" are
            ' what the document rules treat as a walk-in client: factura is rejected and boleta is
            ' accepted below the amount threshold.
            Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos")
            Vend_Codigo = 0

            S_Total = 0
            D_Total = 0
            Impuesto = 0
            Total = 0
            T_Afecto = 0
            T_Inafecto = 0

            Codigo_Documento = ""
            Aux_Desc = "CLIENTES VARIOS"
            Aux_Direccion = ""
            Aux_Identidad = ""
            Vend_Desc = ""
            Documento_Manual = ""

            Aux_Tipo_Identidad = "02" 'Solo Documento de Identidad

            Dim p As Boolean

            ' The logo is loaded only when the path is set and the file exists. Otherwise the
            ' current image stays.
            If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
            Else
                p = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                If p = True Then
                    ' Image.FromFile keeps the file and image resources open while the image
                    ' lives, so the previous logo is disposed after being replaced.
                    Dim logoAnterior As Image = peFoto.Image
                    peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    If logoAnterior IsNot Nothing Then
                        logoAnterior.Dispose()
                    End If
                Else

                End If

            End If


            txtDsctoPorc.EditValue = 0.0
            txtDsctoPrecio.EditValue = 0.0

            lblNombreCliente.Text = ""

            Me.RibbonPageGroup3.Text = ""

            Validar_Panel_Producto(False, 0)

            chkGuiaRemision.EditValue = False

            total_vale = Nothing
            TBValesAplicados = Nothing

            lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") & " 0.00"
            lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") & " 0.00"

            nroPromocionesCruzadas = 0
            importe_promocion = 0
            importe_vale_pc = 0
            porc_vale_pc = 0
            vale_pc = ""


            porc_descuento_editado = -1

            vale_prom_activo = False
            vale_prom_aplicado = False
            vale_prom_id = 0
            vale_prom_porc = 0

            btnEliminarCupon.Visibility = BarItemVisibility.Never

            ' validar_usuario is called again after the coupon reset. Validar does the same when a
            ' coupon is discarded.
            validar_usuario()

            lblCupon.Text = ""
            lblCupon.Visible = False

            cbConvenios.EditValue = 0

            tmpTBDsctoGlobal.Clear()
            TBDsctoGlobal.Clear()
            TBDsctoGlobalCumpleanio.Clear()
            estadoDsctGlobal = True

            lblMensajeDescuento.Text = ""

            RadioGroupPromociones.Properties.Items.Clear()
            RadioGroupPromociones.Visible = False

            ' TBAnalizadoHD may be Nothing, so it is cleared only when it exists.
            If Not IsNothing(TBAnalizadoHD) Then
                TBAnalizadoHD.Clear()
            End If

            btnPorcDescuento.Visibility = BarItemVisibility.Never
            colPorcentajeDescuento1.OptionsColumn.AllowEdit = False

            cbConvenios.Enabled = True

            cbDescuentosGlobales.Enabled = True
            RadioGroupPromociones.Enabled = True

            TBDscto2doProductoLista.Clear()
            btn2doProducto.Visible = False

            ' With payment mode "V" the discount fields are cleared once more. Validar exempts
            ' that mode from the discount-reason check.
            If rgPagaCon.Visible Then
                If rgPagaCon.EditValue = "V" Then
                    txtDsctoPorc.EditValue = 0.0
                    txtDsctoPrecio.EditValue = 0.0
                    lblMensajeDescuento.Text = ""
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Runs only when Validar passes. It asks for the document type, passes the chosen code to
    ''' Validar_Documento, and calls Forma_Pago_Venta with the same code only when that returns
    ''' True.
    ''' </summary>
    Public Sub Cobrar()

        If Validar() = True Then

            Dim frm As New FacturaBoletaDocManual
            ' The dialog gets a copy of TBTarjeta, so changes made inside it do not reach the
            ' form's table.
            frm.TBTarjeta = TBTarjeta.Copy()
            frm.ShowDialog()

            ' A code that matches none of the branches closes the dialog with no action and no
            ' message.
            If frm.Tag = "1" Then
                Codigo_Documento = frm.Codigo_Documento

                ' "000" is sent as an empty string, which Validar_Documento_Concesionario handles
                ' as the manual-document flow.
                If Codigo_Documento = "000" Then 'Manual
                    If Validar_Documento("") Then
                        Forma_Pago_Venta("")
                    End If
                ElseIf Codigo_Documento = "001" Then 'Factura
                    If Validar_Documento("001") Then
                        Forma_Pago_Venta("001")
                    End If
                ElseIf Codigo_Documento = "002" Then 'Boleta
                    If Validar_Documento("002") Then
                        Forma_Pago_Venta("002")
                    End If
                ElseIf Codigo_Documento = "067" Then 'Factura Electronica
                    If Validar_Documento("067") Then
                        Forma_Pago_Venta("067")
                    End If
                ElseIf Codigo_Documento = "068" Then 'Boleta Electronica
                    If Validar_Documento("068") Then
                        Forma_Pago_Venta("068")
                    End If
                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then 'Boleta
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_boleta")) Then
                        Forma_Pago_Venta(ConfigurationManager.AppSettings("doc_ticket_boleta"))
                    End If
                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_Factura") Then 'Factura
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_Factura")) Then
                        Forma_Pago_Venta(ConfigurationManager.AppSettings("doc_ticket_Factura"))
                    End If

                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_notaventa") Then 'Nota de Venta
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_notaventa")) Then
                        Forma_Pago_Venta(ConfigurationManager.AppSettings("doc_notaventa"))
                    End If
                End If

            Else
                ' Cancelling the document dialog returns the screen to the product panel.
                Validar_Panel_Producto(False, 0)
            End If
            ' A form shown with ShowDialog is hidden rather than disposed on close, so it is
            ' disposed here on both paths.
            frm.Dispose()

        End If

    End Sub


End Class
