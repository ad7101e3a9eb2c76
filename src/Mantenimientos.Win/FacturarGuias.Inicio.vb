' Loads a form that lists a customer's sales dispatch notes still waiting to be invoiced. inicio
' fills the lookups and defaults once. actualizar checks for a customer, locks btnNuevo, shows
' progress and starts the hiloDatos worker. actualizar_inicio builds the query, fills TB and the
' customer's price list, and stores any failure in msg_error. actualizar_fin then reads TB and
' msg_error, so it must run after actualizar_inicio.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports DevExpress.XtraBars


Partial Public Class FacturarGuias
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub inicio()
        init = False
        Try
            'Al inicio ponemos en blanco la presentacion
            busDocumento.Filtro = "ISNULL(flag_venta,'N')='S'"
            busAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            Call Tasa_IGV(Now.Year, Now.Month)
            TBFormaPago = FormaPagoBL.listarTodos()
            cbFormaPago.Properties.DataSource = TBFormaPago

            cbMoneda.Properties.DataSource = (Varios_BL.ListaCBMonedas("", ""))
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
            deFechaEmision.EditValue = Now
            Dim dtsEmpresas As New DataTable
            dtsEmpresas = Empresa_BL.Lista_CB("")
            cboEmpresas.Properties.DataSource = dtsEmpresas
            cbEmpresa.DataSource = dtsEmpresas
            ' The configured company is only a fallback; the loop below replaces it with any row
            ' flagged as default, and if several rows are flagged the last one wins.
            cboEmpresas.EditValue = ConfigurationManager.AppSettings("idempresa")
            'jalamos la empresa por defecto
            For Each ie As DataRow In dtsEmpresas.Select("flag_default='S'")
                cboEmpresas.EditValue = ie("idempresa")
            Next
            Tabla_FPV = Documento_Transaccion_BL.Listar_Todos_Movimientos(0)
            idmovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_venta", "S", "S")

            deFechaInicio.EditValue = Now
            deFechaFin.EditValue = Now


            If idmovimiento = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe configurar el movimiento por Venta.", "", My.Resources.problema)
                Exit Sub
            End If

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

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()

        If busCliente2.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe selecionar un Cliente", "", My.Resources.problema)
            Exit Sub
        End If

        btnNuevo.Enabled = False
        beProgreso.Visibility = BarItemVisibility.Always
        ' RunWorkerAsync throws if the worker is already running, so a busy worker makes this call
        ' return without starting a second query.
        If hiloDatos.IsBusy Then Exit Sub

        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio()

        Try
            Dim idCliente As Long = CLng(busCliente2.Codigo)
            ' Both dates use invariant yyyyMMdd text, so the filter does not depend on regional
            ' settings; it also limits rows to the selected customer, the sales movement and fixed
            ' document and state codes.
            TB = Kardex_BL.salidasPorFacturar(0, " fecha between '" & CDate(deFechaInicio.EditValue).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' and '" & CDate(deFechaFin.EditValue).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' and a.codigo_documento='005' and a.codigo_estado not in ('05') and a.idpersona=" & idCliente.ToString(Globalization.CultureInfo.InvariantCulture) & " and a.idmovimiento=" & CLng(idmovimiento).ToString(Globalization.CultureInfo.InvariantCulture) & "")
            ' The Boolean ok column starts False on every row; AcceptChanges keeps those initial
            ' values from counting as pending edits.
            TB.Columns.Add("ok", GetType(Boolean))
            For Each dr As DataRow In TB.Rows
                dr("ok") = False
            Next
            TB.AcceptChanges()


            ' Prices come from the first row of the customer table; a null idlista leaves
            ' TBListaPrecios as it was.
            If Not IsDBNull(busCliente2.Tabla.Rows(0).Item("idlista")) Then
                TBListaPrecios = ListaPrecio_BL.traerListaPreciosDetalleItem(CInt(busCliente2.Tabla.Rows(0).Item("idlista")), CInt(busCliente2.Tabla.Rows(0).Item("idprecio")), "")
            End If
        Catch ex As Exception
            ' The message is only stored here; actualizar_fin shows it.
            msg_error = ex.Message
        End Try

    End Sub

    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        beProgreso.Visibility = BarItemVisibility.Never
        ' An empty msg_error means success; the message is cleared after being shown so the next
        ' query starts clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

End Class
