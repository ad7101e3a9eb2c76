' Partial form code that fills the lookup editors for bulk generation of sales documents from
' orders, loads orders for a date range into the main grid, and generates the documents after user
' confirmation. inicio clears init, binds every lookup and sets defaults, then sets init back to
' True even if loading failed. actualizar starts the hiloDatos worker. actualizar_inicio puts the
' query result in TB or the error text in msg_error. actualizar_fin either reports and clears that
' error or binds TB to gcPrincipal.
Imports TelviZo
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Pedido

Partial Public Class GeneraDocMasivos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub inicio()
        init = False
        Try
            ' ISNULL treats a missing flag_venta as 'N', so only document types explicitly flagged
            ' 'S' pass.
            busDocumento.Filtro = "ISNULL(flag_venta,'N')='S'"
            busAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            Dim DR As System.Data.DataRow
            ' Sets the IGV field from the "tasa_igv" parameter for the current year and month.
            Tasa_IGV(Now.Year, Now.Month)


            TBFormaPago = FormaPagoBL.listarTodos()
            cbFormaPago.Properties.DataSource = TBFormaPago

            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)

            deFechaEmision.EditValue = Now

            Dim dt_empresa As New DataTable
            dt_empresa = Empresa_BL.Lista_CB("")

            cboEmpresas.Properties.DataSource = dt_empresa
            ' The same DataTable instance feeds both company editors.
            cbEmpresa.DataSource = dt_empresa

            Dim dt_oferta As New DataTable

            ' Fixed two-row list: 1 is "SIN OFERTA" and 2 is "OFERTA". AcceptChanges leaves both
            ' rows unchanged.
            dt_oferta.Columns.Add("idoferta", GetType(System.Int32))
            dt_oferta.Columns.Add("oferta", GetType(System.String))

            DR = dt_oferta.NewRow
            DR.Item("idoferta") = 1
            DR.Item("oferta") = "SIN OFERTA"

            dt_oferta.Rows.Add(DR)

            DR = dt_oferta.NewRow
            DR.Item("idoferta") = 2
            DR.Item("oferta") = "OFERTA"

            dt_oferta.Rows.Add(DR)

            dt_oferta.AcceptChanges()

            cboOferta.DataSource = dt_oferta

            Percepciones()

            deFechaInicio.EditValue = Now
            deFechaFin.EditValue = Now

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        init = True
    End Sub
    Public Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        btnNuevo.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = BarItemVisibility.Always
        ' RunWorkerAsync throws while the worker is busy, so a repeated click returns here
        ' instead.
        If (hiloDatos.IsBusy) Then
            Return
        End If
        hiloDatos.RunWorkerAsync()
    End Sub
    Sub actualizar_inicio()
        Try
            ' Only orders in states '25' or '37' are listed. If a client is chosen, its quotes are
            ' doubled before it goes into the SQL literal, so O'Neil becomes O''Neil.
            TB = BL.traerPedidos(deFechaInicio.EditValue, deFechaFin.EditValue, " a.codigo_estado in ('25','37')  " & IIf(busCliente2.Codigo = Nothing, "", " and a.idpersona='" & Replace(busCliente2.Codigo, "'", "''") & "'"))
        Catch ex As Exception
            ' The error is kept for actualizar_fin to show.
            msg_error = ex.Message
        End Try

    End Sub
    Sub actualizar_fin()
        btnNuevo.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = BarItemVisibility.Never
        ' On failure the grid keeps its previous data. msg_error is cleared so the next run starts
        ' clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        'agregando al control desarrollado
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' Moving focus and calling UpdateCommitRow commits any pending edit in gvDetalle before
        ' the documents are generated.
        Me.deFechaInicio.Focus()
        gvDetalle.UpdateCurrentRow()

        Me.deFechaInicio.Focus()
        If Util.confirmacion("Pregunta", "¿Esta seguro de Generar los documentos?") = True Then
            Grabar_Venta()
        End If
    End Sub



End Class
