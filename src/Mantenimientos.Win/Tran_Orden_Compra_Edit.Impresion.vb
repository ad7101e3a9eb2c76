' Builds the print data for a purchase or service order and shows it as a report. Each row of the
' detail grid TB becomes one report row, and the same header values, supplier data, approvers and
' criteria are copied onto every row. The approval route from Compra_Orden_BL is loaded first and
' is used again inside the row loop for approver text and after the loop for signatures. The
' report layout is chosen by CredencialSistema. When flag_correo is "S", the order is also
' exported to PDF, attached to an Outlook message, and moved from state "25" to "31".
Imports TelviZo.BusinessLogic
Imports System.IO
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Speech.Synthesis
Imports DevExpress.XtraEditors.Controls
Imports System.Configuration
Imports DevExpress.Utils
Imports DevExpress.XtraEditors


Partial Public Class Tran_Orden_Compra_Edit
    Inherits XtraForm

    ''' <summary>
    ''' flag_correo "S" adds the PDF export, the mail draft and the state change after the preview.
    ''' Any other value only previews.
    ''' </summary>
    Public Sub Imprimir(ByVal flag_correo As String)
        Try

            Dim dr As DataRow = Nothing
            Dim cont_item As Integer = 0
            Dim tabla_consulta As New DataSet

            Dim direccion_almacen As String = ""
            Dim cadena_direcciones As String = ""
            Dim str_cadena As String = ""

            Dim num_cuenta As String
            Dim moneda As String
            Dim banco As String
            Dim persona_BE As New Persona_BE
            Dim dtCuentas As New DataTable
            Dim dtMaquinaria As New DataTable
            Dim dtContacto As New DataTable
            Dim bProd As New Producto_BE
            Dim bMarca As New Marca_BE
            Dim bProducto As New Producto_BE
            Dim str_aprobadores As String = ""
            Dim str_partidas As String = ""
            Dim fecha As Date
            Dim bEmpres_BE As New Empresa_BE

            Dim dtAprobadores As New DataTable
            Dim dtRuta As New DataTable
            ' The budget approvers for the order are joined to the route of the order's tray
            ' before sorting.
            dtAprobadores = Compra_Orden_BL.buscaAprobadorPPTO(BE.IdOrden)
            dtRuta = Compra_Orden_BL.rutaAprobacion(BE.Idbandeja)
            ' Only the first approver row is inspected, because of the Exit For. If its nombre is
            ' not null, the whole dtAprobadores table is merged into dtRuta. An empty table merges
            ' nothing.
            For Each dr_aprob As DataRow In dtAprobadores.Rows
                If Not IsDBNull(dr_aprob("nombre")) Then
                    dtRuta.Merge(dtAprobadores)
                End If
                Exit For
            Next
            Dim DataView_Order As New DataView
            DataView_Order = dtRuta.DefaultView
            ' ToTable copies the rows into a new table in ascending secuencia order. The later
            ' loops and the signature lookup depend on this order.
            DataView_Order.Sort = "secuencia asc"
            dtRuta = DataView_Order.ToTable()
            dtRuta.AcceptChanges()
            For Each dr_ruta As DataRow In dtRuta.Rows
                str_aprobadores = str_aprobadores & dr_ruta.Item("nombre") & vbNewLine
            Next
            ' The company record comes from the idempresa app setting. Its logo and large-buyer
            ' flag go on every row.
            bEmpres_BE = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), True)


            ' The returned DataSet supplies the schema. Its first table receives one new row per
            ' detail line.
            tabla_consulta = Rpt_Logistica_BL.Listar_Orden_Compra

            persona_BE = Persona_BL.Obtener(busProveedor.Codigo)
            ' Accounts marked for purchases and not for detraction are preferred. If there are
            ' none, any non-detraction account is used.
            dtCuentas = Persona_BL.Listar_Todos_Cuentas_Bancos(busProveedor.Codigo, " flag_compras='S' and flag_detraccion='N'")
            If dtCuentas.Rows.Count = 0 Then
                dtCuentas = Persona_BL.Listar_Todos_Cuentas_Bancos(busProveedor.Codigo, " flag_detraccion='N'")
            End If

            ' Purchase contacts are preferred. If there are none, all contacts are used, and later
            ' the first row supplies phone, mobile, email and contact name.
            dtContacto = Persona_BL.Listar_Todos_Contactos(busProveedor.Codigo, "flag_compras='S'", "S")
            If dtContacto.Rows.Count = 0 Then
                dtContacto = Persona_BL.Listar_Todos_Contactos(busProveedor.Codigo, "", "S")
            End If

            ' The selected currency row supplies the short currency name printed beside amounts.
            Dim drv_moneda As DataRowView = CType(cbMoneda.GetSelectedDataRow(), DataRowView)

            ' One report row is made per grid row, and header values are repeated on each, so the
            ' layout can read them from any row.
            For Each row As DataRow In Me.TB.Rows
                dr = tabla_consulta.Tables(0).NewRow()
                dr.Item("empresa_logo") = bEmpres_BE.Logo
                dr.Item("flag_agente_retencion") = ConfigurationManager.AppSettings("agente_retencion")
                dr.Item("flag_gran_comprador") = bEmpres_BE.flag_gran_comprador
                dr.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                dr.Item("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                dr.Item("empresa_telefono") = ConfigurationManager.AppSettings("telefono_empresa")
                dr.Item("empresa_direccion") = ConfigurationManager.AppSettings("direccion_empresa")
                ' The order number is padded to six digits, for example 42 becomes "000042".
                dr.Item("documento") = Numero_Orden.ToString("000000")
                dr.Item("titulo_uso") = txtTitulo.EditValue
                dr.Item("area_trabajo") = cboAreaTrabajo.Descripcion
                dr.Item("fecha") = deFechaEmision.EditValue
                dr.Item("tipo_cambio") = row.Item("tipo_cambio")
                dr.Item("moneda_oc") = cbMoneda.Text
                dr.Item("moneda_abreviado") = drv_moneda("abreviado")
                dr.Item("fecha_entrega") = deFechaEntrega.EditValue
                dr.Item("tipo_compra") = IIf(rgLocalExterior.EditValue = "L", "LOCAL", "EXTERIOR")
                dr.Item("forma_pago") = cboFormaPago.Codigo
                dr.Item("condicion_pago") = txtCondicionPago.EditValue
                ' Document type code "013" prints as a purchase order. Every other code prints as
                ' a service order.
                dr.Item("tipo_documento") = IIf(rgTipoDocumento.EditValue = "013", "ORDEN DE COMPRA", "ORDEN DE SERVICIO")
                dr.Item("solicitante") = txtSolicitante.EditValue
                dr.Item("solicitante") = busUsuario.Codigo
                dr.Item("oc_origen") = row.Item("oc_origen")
                ' Item numbers are 1-based and follow the order of TB.
                cont_item = cont_item + 1
                dr.Item("item") = cont_item

                dr.Item("codigo_producto") = row.Item("codigo_producto")
                dr.Item("producto") = row.Item("producto")
                ' Only the first unit of measure that matches the trimmed code is used. If none
                ' matches, "um" is left unset.
                Dim tabla_um As DataRow() = Me.TB_UM.Select("codigo_unimed='" & Trim(row.Item("codigo_unimed")) & "'")
                For Each dr_um As DataRow In tabla_um
                    dr.Item("um") = dr_um.Item("abreviado")
                    Exit For
                Next
                dr.Item("cantidad") = row.Item("cantidad")

                dr.Item("obs_det") = row.Item("obs")
                dr.Item("precio_unitario") = row.Item("precio_unitario")
                ' The line subtotal is price times quantity before discount. For example, 2.5 × 4
                ' gives 10.
                dr.Item("importe_subtotal_item") = row.Item("precio_unitario") * row.Item("cantidad")
                dr.Item("det_porc_descuento") = row.Item("porc_descuento")
                dr.Item("porc_impuesto") = IGV
                dr.Item("det_importe_total") = row.Item("importe_total")
                ' The gross subtotal adds the total discount back to the subtotal. For example,
                ' subtotal 900 and discount 100 give 1000. Val turns an empty discount into 0.
                dr.Item("cab_importe_subtotal") = txtSubTotal.EditValue + Val(txtDescuentoTotal.EditValue)
                dr.Item("cab_importe_descuento") = txtDescuentoTotal.EditValue
                dr.Item("cab_importe_neto") = txtSubTotal.EditValue - txtDescuento.EditValue
                dr.Item("cab_importe_impuesto") = txtImpuesto.EditValue
                dr.Item("cab_importe_total") = txtTotal.EditValue
                ' A missing perception amount prints as 0.
                dr.Item("cab_importe_percepcion") = IIf(txtPercepcion.EditValue = Nothing, 0, txtPercepcion.EditValue)
                dr.Item("cab_importe_inafecto") = txtInafecto.EditValue
                dr.Item("cab_porc_retencion") = txtPorcRetencion.EditValue
                dr.Item("cab_importe_retencion") = txtImporteRetencion.EditValue
                ' The header total is rounded to two decimals, written out in words, and followed
                ' by the currency name.
                dr.Item("numeros_letras") = Numeros_Letras(Math.Round(dr.Item("cab_importe_total"), 2)) + " " + cbMoneda.Text
                dr.Item("cab_observacion") = txtObs.EditValue
                dr.Item("fecha_vencimiento") = deFechaVencimiento.EditValue
                dr.Item("proveedor") = busProveedor.Tabla.Rows(0).Item("persona")
                dr.Item("proveedor_direccion") = persona_BE.Direccion
                dr.Item("proveedor_representante_legal") = ""
                dr.Item("proveedor_representante_ruc") = persona_BE.Numero_Identidad
                ' If the contact table exists but has no rows, the contact fields stay unset
                ' rather than blank.
                If Not IsNothing(dtContacto) Then
                    If dtContacto.Rows.Count > 0 Then
                        dr.Item("proveedor_telefono") = dtContacto.Rows(0).Item("telefono")
                        dr.Item("proveedor_celular") = dtContacto.Rows(0).Item("celular")
                        dr.Item("proveedor_email") = dtContacto.Rows(0).Item("email1")
                        dr.Item("proveedor_contacto") = dtContacto.Rows(0).Item("contacto")
                    End If
                Else
                    dr.Item("proveedor_telefono") = ""
                    dr.Item("proveedor_celular") = ""
                    dr.Item("proveedor_email") = ""
                    dr.Item("proveedor_contacto") = ""
                End If


                ' Only the first account found is printed. With no accounts, the three fields are
                ' empty strings.
                If dtCuentas.Rows.Count > 0 Then
                    num_cuenta = dtCuentas.Rows(0).Item("numero_cuenta")
                    moneda = dtCuentas.Rows(0).Item("moneda")
                    banco = dtCuentas.Rows(0).Item("banco")
                Else
                    num_cuenta = ""
                    moneda = ""
                    banco = ""
                End If
                dr.Item("proveedor_cuenta") = num_cuenta
                dr.Item("proveedor_cuenta_moneda") = moneda
                dr.Item("proveedor_cuenta_banco") = banco
                dr.Item("almacen_abreviado") = row.Item("abreviado")
                ' The row's own payment method and condition replace the values set earlier from
                ' the header controls.
                dr.Item("forma_pago") = row.Item("forma_pago")
                dr.Item("condicion_pago") = row.Item("condicion_pago")
                dr.Item("referencia") = txtNroRef.Text
                dr.Item("partida") = row.Item("partida")
                ' The budget item name is filled only when flag_partidaOC is "S". If several rows
                ' match, the last one wins, and a null partida is matched as an empty string.
                If ConfigurationManager.AppSettings("flag_partidaOC") = "S" Then
                    str_partidas = ""
                    For Each dr_partida As DataRow In TBPartidas.Select("partida='" & IIf(IsDBNull(row.Item("partida")), "", row.Item("partida")) & "'")
                        str_partidas = dr_partida.Item("partida_nombre")
                    Next
                    dr.Item("partida_nombre") = str_partidas
                End If
                If Not IsDBNull(row.Item("fecha_entrega")) Then
                    fecha = row.Item("fecha_entrega")
                    ' The item delivery date prints with a two-digit day, month and year.
                    dr.Item("fecha_entrega_item") = fecha.ToString("dd/MM/yy")
                Else
                    dr.Item("fecha_entrega_item") = ""
                End If
                ' A warehouse address is appended only when it differs from the previous row's,
                ' and each row carries the list built so far. For rows with addresses A, A, B, the
                ' rows get A, then A, then A and B.
                If direccion_almacen <> row.Item("direccion_almacen") Then

                    cadena_direcciones = cadena_direcciones + vbNewLine & row.Item("abreviado") & " : " & row.Item("direccion_almacen") + Chr(13) + Chr(10)
                    direccion_almacen = row.Item("direccion_almacen")
                End If
                dr.Item("lista_almacenes") = cadena_direcciones
                dr.Item("comprador") = Me.BE.Usuario_creador

                dr.Item("importe_descuento_global") = Me.BE.Importe_descuento_global

                ' A non-zero tray means the order follows an approval route. Otherwise the single
                ' approver stored on the order is printed.
                If BE.Idbandeja <> 0 Then
                    ' For the two budget credentials, the names are built as HTML. Required steps
                    ' with secuencia above 0 are shown in bold, and the whole list is wrapped in a
                    ' 9pt serif div.
                    If CredencialSistema = eCredencial.Presupuestos Or CredencialSistema = eCredencial.Aprobador_Presupuesto_Buscador Then
                        For Each dr_ruta As DataRow In dtRuta.Rows
                            If (dr_ruta.Item("requerido") = "S") And (dr_ruta.Item("secuencia") > 0) Then
                                dr.Item("usuario_aprobador") = dr.Item("usuario_aprobador") & "<b>" & dr_ruta.Item("nombre") & "</b>" & "<br>"
                            Else
                                dr.Item("usuario_aprobador") = dr.Item("usuario_aprobador") & dr_ruta.Item("nombre") & "<br>"
                            End If
                        Next
                        dr.Item("usuario_aprobador") = "<div style='font: 9pt serif'>" & dr.Item("usuario_aprobador") & "</div>"
                    Else
                        ' Other credentials reload the route without the merged budget approvers
                        ' and list only the required steps, one per line. The reloaded dtRuta is
                        ' also what the signature step after the loop reads.
                        dtRuta = Compra_Orden_BL.rutaAprobacion(BE.Idbandeja)
                        For Each drRuta As DataRow In dtRuta.Select("requerido='S'")
                            dr.Item("usuario_aprobador") = dr.Item("usuario_aprobador") & drRuta("nombre") & vbNewLine
                        Next
                    End If
                Else
                    dr.Item("usuario_aprobador") = BE.Usuario_aprobador
                End If
                ' State "30" is labelled as an extraordinary purchase.
                dr.Item("compra_directa") = IIf(BE.Codigo_Estado = "30", "EXTRAORDINARIO", "")
                dr.Item("porcentaje_igv") = Val(IGV) & " %"
                ' With no total discount, the discount percentage prints as empty.
                If Val(txtDescuentoTotal.EditValue) = 0 Then
                    dr.Item("porcentaje_descuento") = ""
                End If

                ' Complementary items get brand, specification and note on separate lines, read
                ' from the product and its brand. Other items show the note only when it is not
                ' empty.
                If row.Item("flag_complementarios") = "S" Then
                    bProd = Producto_BL.Obtener(row.Item("codigo_producto"))
                    bMarca = Marca_BL.Obtener(bProd.Codigo_Marca, False)
                    dr.Item("descripcion_tecnica") = " MARCA : " & bMarca.Marca & Chr(13) & Chr(10) & " ESPECIF : " & bProd.Producto2 & Chr(13) & Chr(10) & " OBS : " & row.Item("obs")
                Else
                    If IIf(IsDBNull(row.Item("obs")), "", row.Item("obs")) <> "" Then
                        dr.Item("descripcion_tecnica") = "OBS : " & row.Item("obs")
                    Else
                        dr.Item("descripcion_tecnica") = ""
                    End If
                End If
                dr.Item("mes_gasto") = cboMesesCC.Text
                dr.Item("cuenta") = row.Item("cuenta")
                ' The project name prints only when the project code is a non-zero number.
                If Val(cboProyecto.Codigo) <> 0 Then
                    dr.Item("proyecto") = cboProyecto.Descripcion
                Else
                    dr.Item("proyecto") = ""
                End If

                ' The equipment is looked up only for a non-null, non-zero id. If the lookup table
                ' exists but is empty, the field stays unset.
                If Not IsDBNull(row.Item("idmaquinaria")) Then
                    If Val(row.Item("idmaquinaria")) <> 0 Then
                        dtMaquinaria = ConsumoMaquinaria_BL.traerMaquinariaPorID(row.Item("idmaquinaria"))
                        If Not IsNothing(dtMaquinaria) Then
                            If dtMaquinaria.Rows.Count > 0 Then
                                dr.Item("equipo") = dtMaquinaria.Rows(0).Item("codigo") & " - " & dtMaquinaria.Rows(0).Item("descripcion")
                            End If
                        Else
                            dr.Item("equipo") = ""
                        End If
                    Else
                        dr.Item("equipo") = ""
                    End If
                Else
                    dr.Item("equipo") = ""
                End If

                ' The first cost-distribution row for the product gives the cost center.
                For Each dr_dist As DataRow In TB_Dist.Select("codigo_producto='" & dr.Item("codigo_producto") & "'")
                    dr.Item("centro_costo") = dr_dist.Item("centro_costo")
                    Exit For
                Next
                ' For these two credentials, the barcode is appended to the product name unless it
                ' is blank or "-".
                Select Case CredencialSistema
                    Case eCredencial.Logistica_Sin_Codigo_Barra, eCredencial.Presupuestos
                        bProducto = Producto_BL.Obtener(row.Item("codigo_producto"))
                        If Not IsNothing(bProducto) Then
                            If bProducto.Codigo_Barras.Trim <> "" And bProducto.Codigo_Barras <> "-" Then
                                dr.Item("producto") = dr.Item("producto") + " - " + bProducto.Codigo_Barras
                            End If
                        End If
                End Select

                ' The purchase criteria marked for printing are rendered as HTML blocks, one per
                ' criterion. The same text goes on every row.
                str_cadena = "<div style='font: 9pt serif'>"
                For Each dr_criterio As DataRow In TBCriterios.Select("flag_impresion='S'")
                    str_cadena += "<div><b>" + dr_criterio.Item("criterio") + "</b> : " & dr_criterio.Item("observacion") & Chr(13) & Chr(10) & "</div>"
                Next
                str_cadena += "</div>"
                dr.Item("criterios_exterior") = str_cadena
                tabla_consulta.Tables(0).Rows.Add(dr)
            Next
            ' After the loop, dr still refers to the last row added, so the signature images are
            ' written only to that row.
            If BE.Idbandeja <> 0 Then
                Dim dr_firmas() As DataRow = dtRuta.Select("requerido='S'")
                If Not IsNothing(dtRuta) Then
                    ' Case numbers are the count of required steps minus one. One required step
                    ' fills firma1, two fill firma1 and firma2, and zero or three or more fill
                    ' nothing.
                    Select Case dr_firmas.Count - 1
                        Case 0
                            dr.Item("firma1") = buscarFirma(IIf(IsDBNull(dr_firmas(0).Item("codigo_usuario")), "", dr_firmas(0).Item("codigo_usuario")))
                        Case 1
                            dr.Item("firma1") = buscarFirma(IIf(IsDBNull(dr_firmas(0).Item("codigo_usuario")), "", dr_firmas(0).Item("codigo_usuario")))
                            dr.Item("firma2") = buscarFirma(IIf(IsDBNull(dr_firmas(1).Item("codigo_usuario")), "", dr_firmas(1).Item("codigo_usuario")))
                    End Select
                End If
            Else
                ' Without a route, the signature comes from the user who approved the order.
                dr.Item("firma1") = buscarFirma(BE.usuario_aprobacion)
            End If
            Dim objeto_plan As Object
            ' Local orders use the local purchase-order template, and all others use the
            ' international one.
            objeto_plan = IIf(rgLocalExterior.EditValue = "L", ePlantilla.Orden_Compra, ePlantilla.Orden_Compra_Internacional)

            Dim Cristal As Object
            Select Case CredencialSistema
                Case eCredencial.Presupuestos
                    ' Company 1 uses a fixed layout class. Other companies load the stored
                    ' template whose second argument is "N".
                    If ConfigurationManager.AppSettings("idempresa") = 1 Then
                        Cristal = New Reportes.Win.RptOrdenComprWelrorel()
                    Else
                        Cristal = New Reportes.Win.RptOrdenCompra()
                        ' The template text from the first returned row is written to a temporary
                        ' file with a "_repx" suffix, so LoadLayout can read it from disk.
                        Dim rutaReporte As String = My.Computer.FileSystem.GetTempFileName & "_repx"
                        Dim reporte As DataTable

                        reporte = Plantilla_BL.Lista_CB(objeto_plan, "N")
                        ' With no stored template, the user is warned and the method returns
                        ' before any preview.
                        If IsNothing(reporte) Or reporte.Rows.Count = 0 Then
                            Me.AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        File.WriteAllText(rutaReporte, reporte.Rows(0).Item("archivo"))
                        Cristal.LoadLayout(rutaReporte)
                    End If
                Case eCredencial.Controller_GR, eCredencial.Gerente_En_Reserva
                    Cristal = New Reportes.Win.RptOrdenCompraSyrator()
                Case eCredencial.Controller_GR_Solo_Supervisor
                    Cristal = New Reportes.Win.RptOrdenCompraGaldabex()
                ' The remaining credentials load the stored template with "S", under the same
                ' temporary-file and missing-template rules.
                Case Else
                    Cristal = New Reportes.Win.RptOrdenCompra()

                    Dim rutaReporte As String = My.Computer.FileSystem.GetTempFileName & "_repx"
                    Dim reporte As DataTable

                    reporte = Plantilla_BL.Lista_CB(objeto_plan, "S")
                    If IsNothing(reporte) Or reporte.Rows.Count = 0 Then
                        Me.AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                        Exit Sub
                    End If
                    File.WriteAllText(rutaReporte, reporte.Rows(0).Item("archivo"))
                    Cristal.LoadLayout(rutaReporte)

            End Select

            ' The connection string is set on every chosen layout, while its data comes from the
            ' dataset filled above.
            Cristal.SqlConnection1.ConnectionString = General.Conexion()
            Cristal.DataSource = tabla_consulta
            Dim report_Tool As ReportPrintTool = New ReportPrintTool(Cristal)
            report_Tool.ShowRibbonPreview()
            If flag_correo = "S" Then
                ' The PDF goes to the temporary folder and is named with the company header and
                ' the order number.
                Dim path As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\_Orden_Compra_" & ConfigurationManager.AppSettings("cabecera_reporte_empresa") & "_NRO_" & BE.Numero_Orden & ".pdf"
                Cristal.ExportToPdf(path)


                ' The recipient is the first contact's email1, or empty when there is no contact.
                Dim email As String = ""
                If Not IsNothing(dtContacto) Then
                    If dtContacto.Rows.Count > 0 Then
                        email = dtContacto.Rows(0).Item("email1")
                    End If
                End If
                ' Outlook is driven through COM interop, and the message is displayed for the user
                ' to send rather than sent here.
                Dim app As New Microsoft.Office.Interop.Outlook.Application()
                Dim message As Microsoft.Office.Interop.Outlook.MailItem
                Dim attachment As Microsoft.Office.Interop.Outlook.Attachment
                ' Create an e-mail message
                message = CType(app.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem), Microsoft.Office.Interop.Outlook.MailItem)
                message.[To] = email
                message.Subject = "Orden Compra N° " & Numero_Orden.ToString("000000")
                message.BodyFormat = Microsoft.Office.Interop.Outlook.OlBodyFormat.olFormatHTML
                message.HTMLBody = "Orden Compra N° " & Numero_Orden.ToString("000000")
                Dim editing As String = message.Body.Length
                Dim attachments As Microsoft.Office.Interop.Outlook.Attachments
                attachments = message.Attachments
                ' The attachment position is one past the length of the plain body text.
                attachment = attachments.Add(path, Type.Missing, CDbl(editing) + 1, Type.[Missing])

                message.Display()
            End If

            If flag_correo = "S" Then

                ' Only an order in state "25" is changed to "31" when it is emailed. A success
                ' alert is shown only if the update reports true.
                If BE.Codigo_Estado = "25" Then
                    Dim flag_update As Boolean = Compra_Orden_BL.cambiaEstadoOC(Id_Registro, IdAuditoria, "31", "CAMBIO AL ESTADO PEND. ENTREGA", "")
                    If flag_update Then
                        Me.AlertControl1.Show(Me, "Éxito", "Se actualizo el estado de la OC", "", My.Resources.accept)
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any exception, including one from Outlook or the layout load, shows a generic
            ' support message with the exception text as the detail.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
