Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
' The steps of inicio that were missing: buttons by access, the lists of the size and month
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

End Class
