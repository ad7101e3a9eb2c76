' Runs the checkout of the quick-sale form in four stages. Validar checks the detail table,
' totals, seller and coupon state before any document is picked. Cobrar then lets the user pick a
' document code and passes that code to a matching validation and payment step.
' Validar_Documento_Concesionario applies the client and identity rules for each document code and
' can open client-capture or manual-document dialogs. Limpiar resets the shared form fields,
' tables and controls back to a generic walk-in client, so the next sale starts from an empty
' state.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid
Imports Utilitarios
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports System.Configuration
Imports DevExpress.XtraCharts
Imports System.Drawing.Drawing2D

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when the current client data fits the chosen document code. It shows an alert
    ''' and returns False at the first rule that fails. A code that matches no case falls through to
    ''' True.
    ''' </summary>
    Public Function Validar_Documento_Concesionario(Cod_Doc As String) As Boolean

        ' Fixed codes are tested before the configured ticket codes. If doc_ticket_boleta or
        ' doc_ticket_factura is set to one of "001", "067", "002" or "068", the earlier fixed case
        ' wins.
        Select Case Cod_Doc
            Case "001", "067"   'Factura
                ' Aux_Codigo equal to the configured generic POS client code means no real client
                ' has been chosen yet. Limpiar sets exactly that value.
                If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then 'Elije el cliente
                    AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                    Return False
                End If
                ' An invoice needs identity type "01". Any other type, including the empty type
                ' Limpiar leaves behind, is rejected.
                If Not Aux_Tipo_Identidad = "01" Then
                    AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C.", "error", My.Resources.problema)
                    Return False
                End If
            Case "002", "068"   'Boleta
                ' The sales-receipt case rejects identity type "01". Before returning, it checks
                ' btnCliente and calls Validar_Panel_Producto(True, 3).
                If Aux_Tipo_Identidad = "01" Then
                    AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI o R.U.T", "error", My.Resources.problema)
                    btnCliente.Checked = True
                    Validar_Panel_Producto(True, 3)
                    Return False
                Else
                    ' Actualizar_Labels runs first so that S_Total is current before it is
                    ' compared with the threshold.
                    Actualizar_Labels()
                    If ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then
                        ' The setting string is compared with the numeric total through implicit
                        ' conversion. For example, with a threshold of "700", a total of 850
                        ' requires an identity number and a total of 700 does not.
                        If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                            ' For the generic client, any stored identity is blanked, so a sale
                            ' above the threshold always opens the client dialog.
                            If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then Aux_Identidad = ""
                            If Aux_Identidad = "" Then
                                AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/  " & Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                                Dim frm As New VentaRapidaCliente
                                frm.Auxiliar = Aux_Desc
                                frm.ShowDialog()
                                ' Tag "1" marks an accepted dialog. On acceptance, the captured
                                ' name and number replace the client fields and validation
                                ' continues. Any other Tag aborts the sale.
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
                End If
            ' This case applies the same threshold rule as the sales-receipt case, but it has no
            ' identity-type check.
            Case ConfigurationManager.AppSettings("doc_ticket_boleta")    'Boleta Pos
                Actualizar_Labels()
                If ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then
                    If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                        If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then Aux_Identidad = ""
                        If Aux_Identidad = "" Then
                            AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/  " & Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)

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
            ' This case applies the same two invoice checks as "001" and "067": a real client must
            ' be chosen and the identity type must be "01".
            Case ConfigurationManager.AppSettings("doc_ticket_factura")    'Factura Pos
                If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then 'Elije el cliente
                    AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                    Return False
                End If
                If Not Aux_Tipo_Identidad = "01" Then
                    AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C. ", "error", My.Resources.problema)
                    Return False
                End If
            ' An empty code starts the manual-document path. It runs four dialogs in a fixed
            ' order: choose document type, validate it, enter manual document data, then confirm.
            Case ""
                Dim frm As New FacturaBoleta
                ' flag_soloDocManuales "S" is passed to FacturaBoleta before the dialog is shown.
                frm.flag_soloDocManuales = "S"
                frm.ShowDialog()
                If Not frm.Tag = "1" Then
                    Return False
                End If
                Codigo_Documento = frm.Codigo_Documento
                ' Only "001" and "002" are passed through Validar_Documento. Any other returned
                ' code skips straight to the manual-document dialog.
                If Codigo_Documento = "001" Then
                    If Validar_Documento("001") = False Then
                        Return False
                    End If
                ElseIf Codigo_Documento = "002" Then
                    If Validar_Documento("002") = False Then
                        Return False
                    End If
                End If
                Dim frDocManual As New DocManual
                frDocManual.Codigo_Documento = Codigo_Documento
                frDocManual.ShowDialog()
                If Not frDocManual.Tag = "1" Then
                    Return False
                End If
                ' The date, number, reason text and reason id from DocManual are kept in form
                ' fields for later steps of the sale.
                Fecha_DocManual = frDocManual.Fecha
                Documento_Manual = frDocManual.Documento
                descripcionMotivo = frDocManual.Descripcion_Motivo
                IdMotivo_Manual = frDocManual.IdMotivo_Manual
                Dim TipoDoc As String = ""
                ' TipoDoc stays empty for codes other than "001" and "002", so the confirmation
                ' text then shows only the number.
                If Codigo_Documento = "001" Then
                    TipoDoc = "Factura "
                ElseIf Codigo_Documento = "002" Then
                    TipoDoc = "Boleta de Venta "
                End If

                Dim msj As New Mensaje_Confirmacion
                msj.Titulo = "Advertencia"
                msj.Mensaje = "Desea generar la " & TipoDoc & "Nº " & Documento_Manual
                msj.ShowDialog()
                ' Closing the confirmation without Tag "1" returns False, and so does answering
                ' no. Only an explicit yes lets the method reach True.
                If msj.Tag = "1" Then
                    If Not msj.Respuesta Then
                        Return False
                    End If
                Else
                    Return False
                End If
        End Select

        Return True

    End Function

    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first failure with one alert. The order
    ''' is: rows present, quantities, prices, discount reasons, stock, total, seller, and then
    ''' coupon.
    ''' </summary>
    Public Function Validar() As Boolean

        ' Refreshes the labels first so that S_Total reflects the current rows before the total
        ' check further down.
        Actualizar_Labels()

        If Not Tabla.Rows.Count > 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese los detalles de la Compra", "error", My.Resources.problema)
            Validar_Panel_Producto(False, 0)
            Return False
        End If

        ' The first row with zero quantity wins. The grid then focuses the cantidad column and
        ' opens its editor.
        For Each dr As DataRow In Tabla.Rows
            If dr("cantidad") = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                GridView2.FocusedColumn = GridView2.Columns("cantidad")
                GridView2.ShowEditor()
                Return False
            End If
        Next

        For Each dr As DataRow In Tabla.Rows
            ' Zero prices are checked only after every quantity has passed, so a sale with both
            ' problems reports the quantity first.
            If dr("precio_unitario") = 0.0 Then
                AlertControl1.Show(Me, "Error", "Ingrese el Precio", "error", My.Resources.problema)
                If Not IsDBNull(dr("secuencia")) Then
                End If
                GridView2.FocusedColumn = GridView2.Columns("precio_unitario")
                GridView2.ShowEditor()
                Return False
            End If
        Next

        If ConfigurationManager.AppSettings("flag_requiere_obs_dscto_pos") = "S" Then
            For Each dr As DataRow In Tabla.Rows
                ' A reason is required only when the glosa is blank or one of the listed filler
                ' values, the row's porc_descuento differs from porc_descuento_real, and rgPagaCon
                ' is not "V". For example, 10 against 0 with glosa "-" is blocked.
                If (Trim(dr("glosa_descuento")) = "" Or
                        Trim(dr("glosa_descuento")) = "-" Or
                        Trim(dr("glosa_descuento")) = "." Or
                        Trim(dr("glosa_descuento")) = "0" Or
                        Trim(dr("glosa_descuento")) = ",." Or
                        Trim(dr("glosa_descuento")) = ",") And
                        (dr("porc_descuento") <> dr("porc_descuento_real")) And
                        rgPagaCon.EditValue <> "V" Then
                    AlertControl1.Show(Me, "Auditoría", "Ingrese el motivo de Descuento para este producto", "Se grabará en Auditoría", My.Resources.problema)
                    GridView2.FocusedColumn = GridView2.Columns("glosa_descuento")
                    GridView2.ShowEditor()

                    Return False
                End If
            Next
        End If

        ' The stock check runs only when the setting is "N". It rejects any row whose stock value
        ' is below zero.
        If (ConfigurationManager.AppSettings("flag_permite_salidas_sin_stock_pos") = "N") Then
            For Each dr As DataRow In Tabla.Rows
                If dr("stock") < 0 Then
                    AlertControl1.Show(Me, "Error", "No existe stock disponible para este producto", "error", My.Resources.problema)
                    GridView2.FocusedColumn = GridView2.Columns("cantidad")
                    GridView2.ShowEditor()
                    Return False
                End If
            Next
        End If

        ' A zero or negative total is refused even when every row passed. This covers discounts
        ' that bring the sum down to zero.
        If S_Total <= 0 Then
            AlertControl1.Show(Me, "Error", "El Total debe ser mayor a cero", "error", My.Resources.problema)
            Validar_Panel_Producto(False, 0)
            Return False
        End If

        ' Vend_Codigo is set to 0 by Limpiar, so a seller must be chosen for every sale.
        If IsNothing(Vend_Codigo) Or Vend_Codigo = 0 Then
            AlertControl1.Show(Me, "Error", "Debe ingresar el nombre del vendedor", "error", My.Resources.problema)
            Return False
        End If

        ' A coupon that is active but not applied needs confirmation. A yes clears all four coupon
        ' fields, hides the coupon button and label, and calls validar_usuario. A no returns
        ' False.
        If vale_prom_activo Then
            If Not vale_prom_aplicado Then
                'Desactivar vale
                Dim msj As New Mensaje_Confirmacion
                msj.Titulo = "Cupón desactivado"
                msj.Mensaje = "El cupón no se utilizará ... ¿Esta segur@ que desea continuar ??"
                msj.ShowDialog()
                ' If the dialog closes without Tag "1", the coupon state is left as it is and
                ' validation still returns True.
                If msj.Tag = "1" Then
                    If msj.Respuesta Then
                        vale_prom_activo = False
                        vale_prom_aplicado = False
                        vale_prom_id = 0
                        vale_prom_porc = 0
                        btnEliminarCupon.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        validar_usuario()
                        lblCupon.Text = ""
                        lblCupon.Visible = False
                    Else
                        Return False
                    End If
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Puts every sale field back to its starting value. The whole body is inside Try, so an
    ''' exception shows a support alert and leaves the later resets undone.
    ''' </summary>
    Public Sub Limpiar()
        Try
            ' The points fields and the card discount are reset only when points payment is turned
            ' on.
            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then

                txtPuntosDisponibles.EditValue = 0
                txtPuntosDisponibles.Visible = False
                lblPuntosDisponibles.Visible = False

                lblPuntosAplicados.Visible = False
                txtPuntosAplicados.Visible = False
                txtPuntosAplicados.EditValue = 0.00
                Flag_Dscto_Precio = ""

                BE.Importe_Descuento = 0
                puntos_consumidos = 0
                idtarjeta = 0

                rgPuntos.EditValue = "S"
                rgPuntos.Visible = False
                descuento_tarjeta = 0
            End If

            ''variable descuento grupos 
            cbDescuentosGlobales.EditValue = "0"
            ' The global-discount and agreement tables are cleared in place rather than replaced,
            ' so the objects stay the same.
            TablaGlobal.Clear()
            TablaGlobalConvenio.Clear()
            estadoDsctGlobalConvenios = True
            cbDescuentosGlobales.Visible = False
            ''cierre dsct grupos
            ''dsct prefererncial
            EstadoDescuentoPreferencial = True
            Me.txtoc.EditValue = ""
            porcentaje_dscto_preferencial = 0
            ''cierre dsct preferencial
            porc_descuento_adicional = 0
            descuento_campania_detalle = 0
            porc_descuento_adicional = 0
            numero_vales = ""

            ConfigurationManager.AppSettings.Set("numero_vales", "")
            BEVale = New ValesConsumo_BE
            BEVale = Nothing
            BEValePC = New ValesConsumo_BE
            BEValePC = Nothing
            fecha_caducidad = Nothing
            fecha_emision = Nothing
            nroVales = 0
            idmotivo_vale = 0

            PromocionesOnomastico = Nothing

            IGV = ConfigurationManager.AppSettings("igv")
            VGridControl1.DataSource = Nothing
            ' Tabla_FPV is reloaded through Listar_Todos_Movimientos(0, Nothing, Nothing). Tabla
            ' gets an empty detail table from Listar_Todos_Detalles_Vacio.
            Tabla_FPV = DocumentoVenta_BL.Listar_Todos_Movimientos(0, Nothing, Nothing)
            Tabla = DocumentoVenta_BL.Listar_Todos_Detalles_Vacio
            ' These four names are assigned the same DataTable reference as Tabla, so any change
            ' made through one of them is seen through all of them.
            TablaAgrupada = Tabla
            TablaTotal = Tabla
            TablaUnitaria = Tabla
            TablaUnitariaSinPromocion = Tabla

            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()
            ' A new DocumentoVenta_BE replaces the previous one. This drops the Importe_Descuento
            ' that was reset above.
            BE = New DocumentoVenta_BE
            Flag_Dinero_Sep = False
            Fecha_Recojo_Sep = Nothing
            Fecha_DocManual = Nothing
            Codigo_Movimiento_Sep = 0

            Personal_Codigo = 0

            ' Restores the generic POS client code that Validar_Documento_Concesionario treats as
            ' no client chosen.
            Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos")
            Vend_Codigo = 0

            S_Total = 0
            D_Total = 0
            Impuesto = 0
            Total = 0
            T_Afecto = 0
            T_Inafecto = 0

            Codigo_Documento = ""
            ' With Aux_Tipo_Identidad empty, the next sale fails every invoice check until a
            ' client is picked.
            Aux_Desc = "CLIENTES VARIOS"
            Aux_Direccion = ""
            Aux_Identidad = ""
            Aux_Tipo_Identidad = ""
            Aux_Tipo_Identidad_SUNAT = ""
            Vend_Desc = ""
            Documento_Manual = ""
            If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
            Else
                ' The logo is reloaded only when the configured path is set and the file exists.
                Dim existe As Boolean = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                If existe Then
                    ' The old image is disposed only after the new one is assigned. This way the
                    ' picture box never points at a disposed image.
                    Dim anterior As Image = Me.peFoto.Image
                    Me.peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    If anterior IsNot Nothing Then anterior.Dispose()
                Else
                End If
            End If
            txtDsctoPorc.EditValue = 0.00
            txtDsctoPrecio.EditValue = 0.00
            DockPanel2.Text = ""
            RibbonPageGroup3.Text = ""
            Validar_Panel_Producto(False, 0)
            chkGuiaRemision.EditValue = False

            total_vale = 0
            TBValesAplicados = Nothing
            ''Botones Pago
            lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") & " 0.00"
            lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") & " 0.00"
            ''Botones Pago Fin

            nroPromocionesCruzadas = 0

            importe_promocion = 0
            importe_vale_pc = 0
            porc_vale_pc = 0
            vale_pc = ""
            porc_descuento_editado = -1

            ' The coupon state is reset the same way as in the confirmed branch of Validar,
            ' including the call to validar_usuario.
            vale_prom_activo = False
            vale_prom_aplicado = False
            vale_prom_id = 0
            vale_prom_porc = 0
            btnEliminarCupon.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            validar_usuario()
            lblCupon.Text = ""
            lblCupon.Visible = False

            cbConvenios.EditValue = 0
            ' These tables are emptied in place and estadoDsctGlobal is set back to True, so
            ' global discounts are evaluated again for the next sale.
            tmpTBDsctoGlobal.Clear()

            TBDsctoGlobal.Clear()
            TBDsctoGlobalCumpleanio.Clear()
            estadoDsctGlobal = True
            lblMensajeDescuento.Text = ""

            RadioGroupPromociones.Properties.Items.Clear()
            RadioGroupPromociones.Visible = False

            ' TBAnalizadoHD is cleared only when it exists.
            If Not IsNothing(TBAnalizadoHD) Then
                TBAnalizadoHD.Clear()
            End If

            btnPorcDescuento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' The discount-percentage column is locked and its button is hidden again.
            colPorcentajeDescuento1.OptionsColumn.AllowEdit = False

            cbConvenios.Enabled = True
            cbDescuentosGlobales.Enabled = True
            RadioGroupPromociones.Enabled = True

            TBDscto2doProductoLista.Clear()
            btn2doProducto.Visible = False

            ' When rgPagaCon is visible and set to "V", the discount inputs and the discount
            ' message are cleared again.
            If rgPagaCon.Visible = True Then
                If rgPagaCon.EditValue = "V" Then
                    txtDsctoPorc.EditValue = 0.00
                    txtDsctoPrecio.EditValue = 0.00
                    lblMensajeDescuento.Text = ""
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the whole checkout. The dialogs open only after Validar passes, and each document code
    ''' is checked by Validar_Documento before Forma_Pago_Venta is called with that same code.
    ''' </summary>
    Public Sub Cobrar()
        Dim validacion As Boolean = Validar()
        If validacion Then
            ' The survey dialog opens with the current client code and is disposed before the
            ' document dialog is shown.
            Dim break As New Encuesta
            break.IdPersona = Aux_Codigo
            break.ShowDialog()
            break.Dispose()

            Dim Frm As New FacturaBoletaDocManual
            ' Copy gives the dialog its own DataTable, so changes made inside the dialog do not
            ' touch the form's TBTarjeta.
            Frm.TBTarjeta = TBTarjeta.Copy 'pasar datos de tarjeta

            Frm.ShowDialog()

            If Frm.Tag = "1" Then
                Codigo_Documento = Frm.Codigo_Documento
                ' Code "000" is passed on as an empty code to both Validar_Documento and
                ' Forma_Pago_Venta.
                If Codigo_Documento = "000" Then    'Repartir Proporcionalmente
                    If Validar_Documento("") Then
                        Forma_Pago_Venta("")
                    End If
                ElseIf Codigo_Documento = "001" Then    'Factura
                    If Validar_Documento("001") Then
                        Forma_Pago_Venta("001")
                    End If
                ElseIf Codigo_Documento = "002" Then
                    If Validar_Documento("002") Then
                        Forma_Pago_Venta("002")
                    End If
                ElseIf Codigo_Documento = "067" Then    'Factura Pos
                    If Validar_Documento("067") Then
                        Forma_Pago_Venta("067")
                    End If
                ElseIf Codigo_Documento = "068" Then    'Boleta Pos
                    If Validar_Documento("068") Then
                        Forma_Pago_Venta("068")
                    End If
                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then    'Boleta Pos
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_boleta")) Then
                        Forma_Pago_Venta(ConfigurationManager.AppSettings("doc_ticket_boleta"))
                    End If
                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_Factura") Then   'Factura POS
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_Factura")) Then
                        Forma_Pago_Venta(ConfigurationManager.AppSettings("doc_ticket_Factura"))
                    End If
                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_notaventa") Then   'Nota De Venta
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_notaventa")) Then
                        Forma_Pago_Venta(ConfigurationManager.AppSettings("doc_notaventa"))
                    End If
                End If
            Else
                ' If the dialog is cancelled, the form calls Validar_Panel_Producto(False, 0) and
                ' the sale stays open for more changes.
                Validar_Panel_Producto(False, 0)
            End If
            ' Frm is disposed on both the accepted and the cancelled path, but only after any
            ' payment step has returned.
            Frm.Dispose()
        End If
    End Sub

End Class
