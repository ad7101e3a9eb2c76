' Adds the actions that reverse or resend a stored requirement and preview its printout, plus the
' handlers that keep the origin and destination pickers consistent. Extornar and ReEnviar each act
' on the record in _Id_Registro, and they call the business layer only after Mensaje_Confirmacion
' returns Tag "1" with a True Respuesta; on success they close the form. Imprimir copies the grid
' table TB into the report DataSet and previews it with a layout loaded from the stored template.
' The rbVenta, rbTansf and cboTRF handlers rewrite filters, enabled state and visible address
' fields, and each ends by calling cboLocalOrigen_Actualizado, so the origin warehouse is
' recomputed from the current cboTRF value.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Partial Public Class Tran_Requerimiento_Kardex_Edit_TRF
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reverses the reception only while no detail line has any quantity served. It sums
    ''' cantidad_atendida over every stored detail, so details of 0 and 0 give 0 and show the
    ''' prompt, while 0 and 2 give 2 and the method returns without any message. Exceptions are
    ''' reported through AlertControl1 instead of being raised.
    ''' </summary>
    Sub Extornar()
        Try
            Dim lTb_Lista_Det As DataTable
            lTb_Lista_Det = Requerimiento_Kardex_BL.Listar_Todos_Detalles(_Id_Registro)

            Dim lint_Total_Movimiento As Decimal = 0
            For Each row As DataRow In lTb_Lista_Det.Rows
                lint_Total_Movimiento += row.Item("cantidad_atendida")
            Next

            If lint_Total_Movimiento = 0 Then

                Dim Frm_Msg As New Mensaje_Confirmacion
                Frm_Msg.Titulo = "Extornar la Recepccion del Requerimiento"
                Frm_Msg.Mensaje = "¿Desea Extornar la Recepccion del Requerimiento?"
                Frm_Msg.ShowDialog()

                ' The action runs only when the dialog set Tag to "1" and Respuesta to True. Any
                ' other combination leaves the record untouched and the form open.
                If Frm_Msg.Tag = "1" Then
                    If Frm_Msg.Respuesta = True Then
                        ' Extorna returns a Boolean. Only True closes the form; False keeps it
                        ' open with an error alert.
                        If Requerimiento_Kardex_BL.Extorna(_Id_Registro, IdAuditoria) Then
                            AlertControl1.Show(Me, "Extornado", "Se extorno la Recepccion del Requerimiento", "Ok", My.Resources.ok)
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se extorno la Recepccion del Requerimiento", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order: header validation, at least one product row, and a non-zero cantidad on
    ''' every row. Then come the confirmation and the comment dialog, and only then is anything
    ''' saved.
    ''' </summary>
    Sub ReEnviar()
        Try
            ' Commits the grid's pending edit on the focused row to TB, so the quantity checks
            ' below see the value just typed.
            GridView2.UpdateCurrentRow()
            If Not Validar_Cabecera() Then
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar el Requerimiento", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each Row As DataRow In TB.Rows
                ' Stops at the first row whose cantidad is exactly 0. A row with a negative
                ' quantity passes this check.
                If Row.Item("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            Dim Frm_Msg As New Mensaje_Confirmacion
            Frm_Msg.Titulo = "Re-Enviar el Requerimiento"
            Frm_Msg.Mensaje = "¿Desea Re-Enviar el Requerimiento?"
            Frm_Msg.ShowDialog()

            If Frm_Msg.Tag = "1" Then
                If Frm_Msg.Respuesta = True Then
                    Dim Frm_Msg_Ref As New Motivo_Referencia
                    Frm_Msg_Ref.Titulo = "Comentario"
                    Frm_Msg_Ref.PWD = False
                    Frm_Msg_Ref.ShowDialog()
                    If Frm_Msg_Ref.Tag = "1" Then
                        ' The order matters. Grabar_Requerimiento runs first, then Actualiza
                        ' persists BE, and ReEnvia is attempted only if Actualiza succeeded,
                        ' passing the Referencia typed in the comment dialog. Either failure shows
                        ' the same error.
                        Grabar_Requerimiento()

                        If Requerimiento_Kardex_BL.Actualiza(BE) Then
                            If Requerimiento_Kardex_BL.ReEnvia(_Id_Registro, IdAuditoria, Frm_Msg_Ref.Referencia) Then
                                AlertControl1.Show(Me, "Re-Enviado", "Se re-envio el Requerimiento", "Ok", My.Resources.ok)
                                Me.Close()
                            Else
                                AlertControl1.Show(Me, "Error", "No se re-envio el Requerimiento", "error", My.Resources.problema)
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se re-envio el Requerimiento", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Prints only saved records (_Id_Registro greater than 0); for a new record it does nothing.
    ''' Each TB row becomes one report row, and the header fields are repeated on every row.
    ''' </summary>
    Sub Imprimir()
        Try

            If _Id_Registro > 0 Then
                Dim TB_R As New DataSet
                Dim IT As Integer = 0
                Dim TBR As DataRow
                TB_R = Rpt_Logistica_BL.Listar_Requerimiento_Kardex
                For Each row As DataRow In TB.Rows

                    TBR = TB_R.Tables(0).NewRow
                    TBR.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                    TBR.Item("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                    TBR.Item("fecha") = deFecha.EditValue
                    TBR.Item("fecha_entrega") = deFechaEntrega.EditValue
                    TBR.Item("area_trabajo") = busAreaTrabajo.Descripcion
                    TBR.Item("almacen") = busAlmacenOrigen.Descripcion
                    ' Pads the series to three digits and the number to seven, for example series
                    ' 1 and number 45 give "001-0000045".
                    TBR.Item("documento") = CShort(cbSerie.EditValue).ToString("000") & "-" & Numero_Documento.ToString("0000000")
                    TBR.Item("glosa") = txtComentario.EditValue
                    ' Prints the purchase code unless it is blank or "NO DEFINIDO", in which case
                    ' the product code is used instead.
                    If Trim(row.Item("codigo_compra")) = "" Or row.Item("codigo_compra") = "NO DEFINIDO" Then
                        TBR.Item("codigo_producto") = row.Item("codigo_producto")
                    Else
                        TBR.Item("codigo_producto") = row.Item("codigo_compra")
                    End If
                    TBR.Item("producto") = row.Item("producto")
                    TBR.Item("cantidad") = row.Item("cantidad")

                    Dim FilasOri() As DataRow
                    ' Looks up the partida name in TB_Partida. Only the first match is used (Exit
                    ' For), and with no match partida_nombre stays unset for that row.
                    FilasOri = TB_Partida.Select("partida='" & Trim(row.Item("partida").ToString()) & "'")

                    For Each Rf As DataRow In FilasOri

                        TBR.Item("partida_nombre") = row.Item("partida") & " - " & Rf.Item("partida_nombre")
                        Exit For

                    Next
                    ' Items are numbered from 1 in TB order, for example three rows get 1, 2 and
                    ' 3.
                    IT += 1
                    TBR.Item("item") = IT
                    TB_R.Tables(0).Rows.Add(TBR)
                Next


                ' Marks the added rows as unchanged before the DataSet is handed to the report.
                TB_R.Tables(0).AcceptChanges()
                Dim oRpt As New Reportes.Win.Rpt_Requerimiento_Kardex
                Dim tbPlantilla As New DataTable
                ' The stored template text is written to a temporary file so LoadLayout can read
                ' it from disk, named at random in the temp folder.
                Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"
                ' Only the first returned template row's archivo text is used as the layout. When
                ' no template is returned, the preview is refused with a warning and no report is
                ' built.
                tbPlantilla = Plantilla_BL.Lista_CB(ePlantilla.Requerimientos, "S")
                If IsNothing(tbPlantilla) Or tbPlantilla.Rows.Count = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                    Return
                Else
                    Try
                        System.IO.File.WriteAllText(path, tbPlantilla.Rows(0).Item("archivo"))
                        oRpt.LoadLayout(path)
                    Finally
                        System.IO.File.Delete(path)
                    End Try
                    ' The connection string and data source are assigned after the layout is
                    ' loaded, and the preview is built from the rows in TB_R.
                    oRpt.SqlConnection1.ConnectionString = General.Conexion
                    oRpt.DataSource = TB_R
                    oRpt.ShowPreview()
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    ''' <summary>
    ''' Setting the other button's Checked raises its CheckedChanged handler only when the value
    ''' actually changes, so the two handlers run nested. The chain stops because setting a value a
    ''' button already holds raises nothing.
    ''' </summary>
    Private Sub rbVenta_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbVenta.CheckedChanged

        If rbVenta.Checked = True Then
            rbTansf.Checked = False
            cboClientes.Enabled = True
            ' In sale mode the destination local list is limited by a fixed filter, and the client
            ' address is shown instead of the destination address.
            cboLocalDestino.Filtro = "LOCAL = 'CD - ATE' and idempresa = " & ConfigurationManager.AppSettings("idempresa")
            txtDirCliente.Visible = True
            txtDirLocalDestino.Visible = False
            lblDirCliente.Visible = True
            lblDirDestino.Visible = False
        Else
            rbTansf.Checked = True
            cboClientes.Enabled = False
            ' When cboTRF is 3, the destination local is cleared and reopened with the filter used
            ' for transfers.
            If cboTRF.EditValue = 3 Then
                cboLocalDestino.Limpiar()
                cboLocalDestino.Enabled = True
                cboLocalDestino.Filtro = "isnull(flag_corner,'N')='N' and isnull(flag_cd,'N')='N' and codigo_estado = '01' and local not like '%ITINERANTE%' and idempresa = " & ConfigurationManager.AppSettings("idempresa")
            End If

            txtDirCliente.Visible = False
            txtDirLocalDestino.Visible = True
            lblDirCliente.Visible = False
            lblDirDestino.Visible = True
            ' Leaving sale mode clears the chosen client, so no client survives into a transfer.
            cboClientes.Codigo = 0
            cboClientes.Descripcion = ""
            cboClientes.Limpiar()
        End If

        ' The origin warehouse depends on the mode and on cboTRF, so it is recomputed after every
        ' toggle.
        cboLocalOrigen_Actualizado(cboLocalOrigen.Codigo)
    End Sub

    Private Sub rbTansf_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbTansf.CheckedChanged

        If rbTansf.Checked = True Then
            rbVenta.Checked = False
            cboClientes.Enabled = False
            ' A destination warehouse can be picked by hand only when cboTRF is 2. Otherwise the
            ' picker is disabled and the destination local filter is applied.
            If cboTRF.EditValue = 2 Then
                busAlmacenDestino.Enabled = True
            Else
                busAlmacenDestino.Enabled = False
                cboLocalDestino.Filtro = "isnull(flag_corner,'N')='N' and isnull(flag_cd,'N')='N' and codigo_estado = '01' and local not like '%ITINERANTE%' and idempresa = " & ConfigurationManager.AppSettings("idempresa")
            End If

            txtDirCliente.Visible = False
            txtDirLocalDestino.Visible = True
            lblDirCliente.Visible = False
            lblDirDestino.Visible = True
            cboClientes.Codigo = 0
            cboClientes.Descripcion = ""
            cboClientes.Limpiar()

        Else
            ' Unchecking transfer switches to sale mode. The destination list is reloaded with
            ' Buscar, and the destination warehouse is cleared and disabled.
            rbVenta.Checked = True
            cboClientes.Enabled = True
            cboLocalDestino.Filtro = "LOCAL = 'CD - ATE' AND flag_cd='S' and local <> 'CD - TORBETOR' and idempresa = " & ConfigurationManager.AppSettings("idempresa")
            cboLocalDestino.Buscar(False, "", 0)
            busAlmacenDestino.Limpiar()
            busAlmacenDestino.Enabled = False
            txtDirCliente.Visible = True
            txtDirLocalDestino.Visible = False
            lblDirCliente.Visible = True
            lblDirDestino.Visible = False
        End If

        cboLocalOrigen_Actualizado(cboLocalOrigen.Codigo)
    End Sub

    ''' <summary>
    ''' Valor is ignored; the handler reads cboLocalOrigen.Codigo directly. With no table rows,
    ''' txtDirOrigen keeps its previous text, because it is not cleared first.
    ''' </summary>
    Private Sub cboLocalOrigen_Actualizado(ByVal Valor As String) Handles cboLocalOrigen.Actualizado

        If cboLocalOrigen.Codigo <> Nothing Then
            Dim tbTienda As New DataTable
            tbTienda = ReposicionesLocal_BL.traerDireccionEntrega(cboLocalOrigen.Codigo)

            If tbTienda.Rows.Count > 0 Then
                If tbTienda.Rows(0).Item("direccion_entrega").ToString() = String.Empty Then
                    txtDirOrigen.Text = String.Empty
                Else
                    txtDirOrigen.Text = tbTienda.Rows(0).Item("direccion_entrega")
                End If
            End If

            ' Origin warehouse choice: origin 31 with cboTRF 2 leaves the warehouse as it was, and
            ' origin 31 otherwise forces 18. Any other origin gets 510 when cboTRF is 2 and 511
            ' otherwise. Filtro is narrowed to that single warehouse.
            If cboLocalOrigen.Codigo = 31 Then

                If cboTRF.EditValue = 2 Then

                Else
                    busAlmacenOrigen.Filtro = "IDALMACEN = 18 "
                    busAlmacenOrigen.Codigo = 18
                End If

            Else

                If cboTRF.EditValue = 2 Then
                    busAlmacenOrigen.Filtro = "IDALMACEN = 510 "
                    busAlmacenOrigen.Codigo = 510
                Else
                    busAlmacenOrigen.Filtro = "IDALMACEN = 511 "
                    busAlmacenOrigen.Codigo = 511
                End If

            End If

        End If
    End Sub

    Private Sub cboLocalDestino_Actualizado(ByVal Valor As String) Handles cboLocalDestino.Actualizado
        ' Cleared first so a previous local's address never remains after a change or when the new
        ' local has none.
        txtDirLocalDestino.Text = String.Empty

        If cboLocalDestino.Codigo <> Nothing Then
            Dim tbTienda As New DataTable
            Dim tbLocal As New DataTable

            tbTienda = ReposicionesLocal_BL.traerDireccionEntrega(cboLocalDestino.Codigo)
            tbLocal = ReposicionesLocal_BL.Listar_Todos(" idlocal = " & CInt(cboLocalDestino.Codigo))

            If tbTienda.Rows.Count > 0 Then
                If tbTienda.Rows(0).Item("direccion_entrega").ToString() = String.Empty Then
                    txtDirLocalDestino.Text = String.Empty
                Else
                    txtDirLocalDestino.Text = tbTienda.Rows(0).Item("direccion_entrega")
                End If
            End If

            ' Only when cboTRF is 3 is the destination warehouse taken from the local's idalmacen.
            ' An empty idalmacen leaves the current warehouse in place.
            If cboTRF.EditValue = 3 Then

                If tbLocal.Rows.Count > 0 Then
                    If tbLocal.Rows(0).Item("idalmacen").ToString() = String.Empty Then
                    Else
                        busAlmacenDestino.Codigo = tbLocal.Rows(0).Item("idalmacen")
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub cboClientes_Actualizado(ByVal Valor As String) Handles cboClientes.Actualizado
        txtDirCliente.Text = String.Empty

        If cboClientes.Codigo <> Nothing Then

            ' The address is read from the first row of cboClientes.Tabla, and only for a positive
            ' Codigo. Zero leaves the text cleared.
            If cboClientes.Codigo > 0 Then

                If cboClientes.Tabla.Rows(0).Item("direccion_entrega_cliente").ToString() = String.Empty Then
                    txtDirCliente.Text = String.Empty
                Else
                    txtDirCliente.Text = cboClientes.Tabla.Rows(0).Item("direccion_entrega_cliente").ToString()
                End If
            End If
        End If
    End Sub

    Private Sub cboTRF_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboTRF.EditValueChanged

        ' Only a new record (Id_Registro 0) loses its destination local here. An existing record
        ' keeps the stored one.
        If Me.Id_Registro = 0 Then
            cboLocalDestino.Limpiar()
        End If

        If cboTRF.EditValue = 2 Then

            busAlmacenDestino.Limpiar()

            ' In sale mode this filter is replaced just below by the fixed destination filter, and
            ' the list is searched again.
            cboLocalDestino.Filtro = "flag_cd='S' and local <> 'CD - TORBETOR' and idempresa = " & ConfigurationManager.AppSettings("idempresa")

            cboLocalDestino.Buscar(False, "", 0)

            busAlmacenOrigen.Filtro = "flag_cd = 'S' and almacen like '%TELAS%' and isnull(flag_ajuste,'N')='N' and isnull(flag_transito,'N')='N' "

            busAlmacenDestino.Filtro = "isnull(flag_cd,'N') = 'N' and almacen like '%TELAS%' and isnull(flag_ajuste,'N')='N' and isnull(flag_transito,'N')='N' "

            If rbVenta.Checked = True Then
                cboLocalDestino.Filtro = "LOCAL = 'CD - ATE' and idempresa = " & ConfigurationManager.AppSettings("idempresa")

                cboLocalDestino.Buscar(False, "", 0)

                txtDirLocalDestino.Text = String.Empty
                busAlmacenDestino.Enabled = False
            Else
                busAlmacenDestino.Enabled = True
            End If

        Else
            If rbVenta.Checked = True Then
                cboLocalDestino.Filtro = "LOCAL = 'CD - ATE' and idempresa = " & ConfigurationManager.AppSettings("idempresa")

                cboLocalDestino.Buscar(False, "", 0)

                cboLocalDestino.Enabled = False
            Else
                busAlmacenDestino.Filtro = "isnull(flag_suministro,'N')='N' and isnull(flag_tela,'N') = 'N' and isnull(flag_ajuste,'N')='N' and isnull(flag_transito,'N')='N' "
                cboLocalDestino.Filtro = "isnull(flag_corner,'N')='N' and isnull(flag_cd,'N')='N' and codigo_estado = '01' and local not like '%ITINERANTE%' and idempresa = " & ConfigurationManager.AppSettings("idempresa")
                cboLocalDestino.Enabled = True
            End If
            ' Forces origin warehouse 18, but the cboLocalOrigen_Actualizado call at the end can
            ' override it when an origin is selected. Origin 31 keeps 18, while any other origin
            ' becomes 511.
            busAlmacenOrigen.Codigo = 18
            busAlmacenDestino.Enabled = False

        End If


        cboLocalOrigen_Actualizado(cboLocalOrigen.Codigo)
    End Sub

End Class
