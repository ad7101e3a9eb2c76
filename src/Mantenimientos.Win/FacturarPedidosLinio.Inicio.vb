' Sets up the order-billing screen and loads its order list. inicio fills the warehouse, payment,
' currency, company and offer lookups and reads the IGV rate and the sale exchange rate. init is
' False while inicio runs and is set True at the end, even after an error. actualizar disables
' Nuevo and starts hiloDatos when it is idle. actualizar_inicio loads the orders into TB and keeps
' any error in msg_error instead of showing it; actualizar_fin reads both, so it must come after
' it.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraSplashScreen
Imports SPM.Datos
Imports SPM.Negocios
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Methods this screen calls, as its twin FacturarPedidos has them.
Partial Public Class FacturarPedidosLinio

    Sub inicio()
        init = False

        Try

            Dim dt As DataTable
            ' Takes warehouses whose name contains " on web" and whose branch has type 9.
            ' cbAlmacen gets this list only when it has rows, while busAlmacen below always gets
            ' the result of the same query.
            dt = Almacen_BL.Lista_CB_Externo(False, " a.almacen like '% on web%' AND A.IDALMACEN IN ( SELECT X1.IDALMACEN FROM M_SUCURSALES X1 WITH (NOLOCK) WHERE X1.IDTIPO_SUCURSAL = 9 ) ", 0)
            If dt.Rows.Count > 0 Then
                Me.cbAlmacen.Properties.DataSource = dt

            End If


            ' The list is loaded only when it is empty, so calling inicio again keeps the rows
            ' already there.
            If TBFormaPagoVenta.Rows.Count = 0 Then
                TBFormaPagoVenta = BLFormaPagoComercial.Listar_Todos_Tarjetas_Credito("", "")

            End If

            busDocumento.Filtro = "ISNULL(flag_venta,'N')='S'"

            busAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, " a.almacen like '% on web%' AND A.IDALMACEN IN ( SELECT X1.IDALMACEN FROM M_SUCURSALES X1 WITH (NOLOCK) WHERE X1.IDTIPO_SUCURSAL = 9 ) ", 0)

            TBMonedas = Varios_BL.ListaCBMonedas("", "")

            Tasa_IGV(Now.Year, Now.Month)

            TBFormaPago = FormaPagoBL.listarTodos()
            cbFormaPago.Properties.DataSource = TBFormaPago
            cbMoneda.Properties.DataSource = TBMonedas

            ' The sale rate of currency "02" at the current moment becomes the default exchange
            ' rate.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
            deFechaEmision.EditValue = Now
            Dim tbEmpresas As New DataTable
            tbEmpresas = Empresa_BL.Lista_CB("")
            cboEmpresas.Properties.DataSource = tbEmpresas
            cbEmpresa.DataSource = tbEmpresas
            cboEmpresas.Enabled = False


            Tabla_FPV = Documento_Transaccion_BL.Listar_Todos_Movimientos(0)

            Dim dr As DataRow

            Dim TB_Ofertas As New DataTable


            TB_Ofertas.Columns.Add("idoferta", GetType(Integer))
            TB_Ofertas.Columns.Add("oferta", GetType(String))

            dr = TB_Ofertas.NewRow
            dr("idoferta") = 1
            dr("oferta") = "SIN OFERTA"
            TB_Ofertas.Rows.Add(dr)

            dr = TB_Ofertas.NewRow
            dr("idoferta") = 2
            dr("oferta") = "OFERTA"
            TB_Ofertas.Rows.Add(dr)
            TB_Ofertas.AcceptChanges()

            Me.cboOferta.DataSource = TB_Ofertas


            Percepciones()
            ' The range runs from day 1 of the current month up to now.
            Me.deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
            Me.deFechaFin.EditValue = Now
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        init = True
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        btnNuevo.Enabled = False
        beProgreso.Visibility = BarItemVisibility.Always
        ' When the worker is already busy nothing more happens, and Nuevo stays disabled with the
        ' bar shown until actualizar_fin runs.
        If Not hiloDatos.IsBusy Then
            hiloDatos.RunWorkerAsync()
        Else

        End If

    End Sub

    Sub actualizar_inicio()


        Try

            ' cbAlmacen's value may be a comma-separated list, and each id is quoted, so "3, 5"
            ' becomes '3','5'. Orders must be in state 25 or 37. When busCliente2 has a code, only
            ' that person's orders are kept.
            Dim idalmacen As String = cbAlmacen.EditValue
            TB = BL.TRAERPEDIDOS_Online(deFechaInicio.EditValue, deFechaFin.EditValue, " a.codigo_estado in ('25','37') and a.idalmacen in (" & ListaLiteralesSql(idalmacen) & ")  " & IIf(busCliente2.Codigo = Nothing, "", " and a.idpersona=" & LiteralSql(Convert.ToString(busCliente2.Codigo))))


            ' Every order starts with ok set to False. AcceptChanges leaves the rows unchanged, so
            ' only later ticks show up as edits.
            TB.Columns.Add("ok", GetType(Boolean))

            For Each DR As DataRow In TB.Rows
                DR("ok") = False
            Next
            TB.AcceptChanges()
        Catch ex As Exception
            msg_error = ex.Message
            Exit Sub
        End Try
    End Sub

    Sub actualizar_fin()
        btnNuevo.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = BarItemVisibility.Never

        ' An error kept by actualizar_inicio is shown with its text as the detail and then
        ' cleared, so the next refresh shows the grid. When there is an error, TB is not bound.
        If msg_error <> "" Then

            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)

            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            ' On failure IGV keeps whatever value it had before.
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Doubles each single quote and wraps the value in quotes, so ab'c becomes 'ab''c', and
    ''' Nothing becomes ''.
    ''' </summary>
    Private Shared Function LiteralSql(ByVal valor As String) As String
        If valor Is Nothing Then valor = ""
        Return "'" & valor.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Empty or Nothing gives an empty string; otherwise each comma-separated part is trimmed and
    ''' quoted.
    ''' </summary>
    Private Shared Function ListaLiteralesSql(ByVal valores As String) As String
        If String.IsNullOrEmpty(valores) Then Return ""
        Dim partes As String() = valores.Split(","c)
        For i As Integer = 0 To partes.Length - 1
            partes(i) = LiteralSql(partes(i).Trim())
        Next
        Return String.Join(",", partes)
    End Function

End Class
