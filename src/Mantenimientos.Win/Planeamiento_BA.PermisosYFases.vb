Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
' The steps of inicio: buttons by access, the lists of the size and month
' editors, the phase button's caption and which bands each role may edit (shown coloured).
Partial Public Class Planeamiento_BA

    Sub validar_usuario()
        Try
            Dim fase As Boolean = UsuarioBL.EsAccesible(ePrograma.PlanBrandManager, eTipoAcceso.NewFase) Or UsuarioBL.EsAccesible(ePrograma.PlanCosto, eTipoAcceso.NewFase) Or UsuarioBL.EsAccesible(ePrograma.PlanPlanner, eTipoAcceso.NewFase)
            Dim producto As Boolean = UsuarioBL.EsAccesible(ePrograma.PlanBrandManager, eTipoAcceso.NewProd) Or UsuarioBL.EsAccesible(ePrograma.PlanCosto, eTipoAcceso.NewProd) Or UsuarioBL.EsAccesible(ePrograma.PlanPlanner, eTipoAcceso.NewProd)
            btnNuevo.Visibility = IIf(producto, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnCambiarFase.Visibility = IIf(fase, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnRetornarFase.Visibility = btnCambiarFase.Visibility
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanBrandManager, eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>The size runs ("S-M-L" ...) already in the plan, for the sizes editor.</summary>
    Sub LLenarTallas()
        Dim tb As New DataTable
        tb.Columns.Add("tallas", GetType(String))
        If TBDetalle IsNot Nothing AndAlso TBDetalle.Columns.Contains("tallas") Then
            For Each t As String In (From r As DataRow In TBDetalle.Rows Where Not IsDBNull(r("tallas")) Select s = r("tallas").ToString Distinct)
                tb.Rows.Add(t)
            Next
        End If
        cbTallas.DataSource = tb
    End Sub

    ''' <summary>The twelve months (1 to 12) for the activation month editor.</summary>
    Sub LLenarMesActivacion()
        Dim tb As New DataTable
        tb.Columns.Add("idmes_activacion", GetType(Integer))
        tb.Columns.Add("mes_activacion", GetType(String))
        For m As Integer = 1 To 12
            tb.Rows.Add(m, New Globalization.CultureInfo("es-PE").DateTimeFormat.GetMonthName(m).ToUpper)
        Next
        cbMesActivacion.DataSource = tb
    End Sub

    ''' <summary>Phases 1 to 3 move on to the next one; the third moves on to the final phase.</summary>
    Sub etiquetarbtnCambiarFase()
        If NroFase >= 3 Then
            btnCambiarFase.Caption = "Pasar a Fase Final"
        Else
            btnCambiarFase.Caption = "Pasar a Fase " & (NroFase + 1).ToString
        End If
    End Sub

    ''' <summary>
    ''' Product and plan bands are edited by the brand manager, negotiated, adjusted and supplier
    ''' costs by costing, curves and distribution by the planner; calculated bands by nobody.
    ''' </summary>
    Sub visualizacionColumnasXRol()
        Dim r As String = IIf(Roles Is Nothing, "", Roles)
        PermitirBandas(r.Contains("BRAND MANAGER"), gbProducto, gbPlan)
        PermitirBandas(r.Contains("COSTO BA"), gbNegociado, gbAjustado, gbPrveedor)
        PermitirBandas(r.Contains("PLANNER BA"), gbCantidadCurva, gbCantCurvaCluster, gbCantCurvaTRadicional, gbCantCurvaTXD, gbDistribucion, gbDistrCluster, gbDistrTradicional, gbDistrTXD)
        PermitirBandas(False, gbCalculados)
    End Sub

    Private Sub PermitirBandas(ByVal permitir As Boolean, ByVal ParamArray bandas() As DevExpress.XtraGrid.Views.BandedGrid.GridBand)
        For Each b In bandas
            For Each c In b.Columns
                c.OptionsColumn.AllowEdit = permitir
            Next
        Next
    End Sub

    ''' <summary>Columns the user may edit get a light background.</summary>
    Sub colorfondocolumna()
        For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvDetalle.Columns
            If c.OptionsColumn.AllowEdit Then c.AppearanceCell.BackColor = System.Drawing.Color.LightYellow
        Next
    End Sub

    ''' <summary>Marcar Todos ticks every line ("ok"); pressed again it clears them.</summary>
    Private Sub btnMarcar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcar.ItemClick
        If TBDetalle Is Nothing OrElse Not TBDetalle.Columns.Contains("ok") Then Exit Sub
        Dim marcar As Boolean = TBDetalle.Select("ok = true").Length < TBDetalle.Select().Length
        For Each r As DataRow In TBDetalle.Select()
            r("ok") = marcar
        Next
    End Sub

    ''' <summary>Clonar copies the ticked lines as new lines of the plan; Grabar saves them.</summary>
    Private Sub btnClonar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonar.ItemClick
        If TBDetalle Is Nothing OrElse Not TBDetalle.Columns.Contains("ok") Then Exit Sub
        For Each r As DataRow In TBDetalle.Select("ok = true")
            Dim nueva As DataRow = TBDetalle.NewRow()
            nueva.ItemArray = r.ItemArray
            nueva("idplan_ba") = 0
            nueva("ok") = False
            TBDetalle.Rows.Add(nueva)
        Next
    End Sub

    ''' <summary>The phase is approved (07) and its lines are copied into the next phase, which opens (01) and is shown.</summary>
    Private Sub btnCambiarFase_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambiarFase.ItemClick
        If TBDetalle Is Nothing OrElse NroFase >= 4 Then Exit Sub
        Dim copia As DataTable = TBDetalle.Copy()
        For Each r As DataRow In copia.Select()
            r("fase") = NroFase + 1
        Next
        BL.CambiarEstadoFase("07", IdPlan.ToString, NroFase.ToString, Nothing)
        BL.CrearBA(copia, IdPlan, 0)
        BL.CambiarEstadoFase("01", IdPlan.ToString, (NroFase + 1).ToString, Nothing)
        MostrarFase(NroFase + 1)
    End Sub

    ''' <summary>The phase is returned (03), its lines dropped, and the previous phase opens again (01) and is shown.</summary>
    Private Sub btnRetornarFase_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornarFase.ItemClick
        If TBDetalle Is Nothing OrElse NroFase <= 1 Then Exit Sub
        For Each r As DataRow In TBDetalle.Select()
            BL.Eliminar(IdPlan.ToString, r("idplan_ba").ToString)
        Next
        BL.CambiarEstadoFase("03", IdPlan.ToString, NroFase.ToString, Nothing)
        BL.CambiarEstadoFase("01", IdPlan.ToString, (NroFase - 1).ToString, Nothing)
        MostrarFase(NroFase - 1)
    End Sub

    Private Sub MostrarFase(ByVal fase As Integer)
        NroFase = fase
        TBDetalle = BL.TraerPlanBA(IdPlan, NroFase, 0)
        gcDetalle.DataSource = TBDetalle.DefaultView
        gvDetalle.BestFitColumns()
        etiquetarbtnCambiarFase()
        AlertControl1.Show(Me, "Actualizacion de Registro", "El plan esta en la fase " & NroFase, "Ok", My.Resources.ok)
    End Sub

    Private Sub gvDetalle_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles gvDetalle.DoubleClick
        editar()
    End Sub

End Class
