''' <summary>BA planning as PlanLista and Planeamiento_BA keep it: a plan, its first phase's buy lines, the phase passed on
''' (its lines copied into the next) and returned, lines ticked ("ok") and cloned.</summary>
Public Class PlaneamientoTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Plan_pasa_de_fase_vuelve_y_clona_lineas_marcadas()
        Dim BL As New Planeamiento_BL
        Dim plan = BL.NuevoPlan(New Planeamiento_BE With {.TITULO = "PLAN " & Now.Ticks, .CODIGO_MARCA = 1, .FECHA_INICIO = Today, .FECHA_FIN = Today.AddMonths(3), .TIPO_PLAN = "R"})
        BL.CambiarEstadoFase("01", plan.ToString(), "1", Nothing)
        Dim lineas = BL.TraerPlanBA(plan, 1, 0)
        For Each estilo In {"EST-1", "EST-2"}
            Dim r = lineas.NewRow()
            r("idplan") = plan : r("fase") = 1 : r("codigo_padre") = estilo : r("unidades") = 100 : r("costo_unit_local_plan") = 10 : r("ok") = False
            lineas.Rows.Add(r)
        Next
        Assert.True(BL.CrearBA(lineas, plan, 0))

        ' Marcar and Clonar: the ticked line comes again as a new line, which Grabar adds.
        Dim fase1 = BL.TraerPlanBA(plan, 1, 0)
        fase1.Select("codigo_padre = 'EST-1'")(0)("ok") = True
        Dim marcada = Assert.Single(fase1.Select("ok = true"))
        Dim copia = fase1.NewRow() : copia.ItemArray = marcada.ItemArray : copia("idplan_ba") = 0 : fase1.Rows.Add(copia)
        Assert.True(BL.ActualizarPlanBA(fase1, Nothing, ""))
        Assert.Equal(3, BL.TraerPlanBA(plan, 1, 0).Rows.Count)
        Assert.Equal(3000D, CDec(BL.TraerPlanBAResumen(plan, 1).Rows(0)("costoplanificado")))

        ' Cambiar fase: approved (07), its lines into phase 2, which opens; Retornar: phase 2 dropped and 1 open again.
        BL.CambiarEstadoFase("07", plan.ToString(), "1", Nothing)
        Dim siguiente = BL.TraerPlanBA(plan, 1, 0)
        For Each r As DataRow In siguiente.Rows : r("fase") = 2 : Next
        Assert.True(BL.CrearBA(siguiente, plan, 0))
        BL.CambiarEstadoFase("01", plan.ToString(), "2", Nothing)
        Assert.Equal(2, CInt(Assert.Single(BL.TraerPlan("", Today, Today).Select("idplan = " & plan))("idfase")))
        For Each r As DataRow In BL.TraerPlanBA(plan, 2, 0).Rows
            BL.Eliminar(plan.ToString(), r("idplan_ba").ToString())
        Next
        BL.CambiarEstadoFase("03", plan.ToString(), "2", Nothing)
        BL.CambiarEstadoFase("01", plan.ToString(), "1", Nothing)
        Assert.Empty(BL.TraerPlanBA(plan, 2, 0).Rows)
        Assert.Equal(1, CInt(Assert.Single(BL.TraerPlan("", Today, Today).Select("idplan = " & plan))("idfase")))
    End Sub

    ''' <summary>Nueva Fase on a plan of type 1 (no lines yet, as PlanLista hands it on) opens the plan's phase, which the phase
    ''' grid lists with the columns it binds (Editar Fase reads descripcion_ba); its lines carry what Planeamiento_BA's origenBA reads.</summary>
    <Fact>
    Public Sub Nueva_fase_de_plan_tipo_1_se_lista_para_editar()
        Dim BL As New Planeamiento_BL
        Dim plan = BL.NuevoPlan(New Planeamiento_BE With {.TITULO = "PLAN " & Now.Ticks, .CODIGO_MARCA = 1, .FECHA_INICIO = Today, .FECHA_FIN = Today.AddMonths(3), .TIPO_PLAN = "1"})
        Assert.True(BL.CrearBA(BL.TraerPlanBA(plan, 0, 0).Clone(), plan, 0))
        Dim fase = Assert.Single(BL.TraerPlanBAResumen(plan, 1).Rows.Cast(Of DataRow))
        Assert.Equal("FASE 1", fase("descripcion_ba"))
        For Each c In {"coleccion", "nrocodigo_padre", "costoajustado", "costoreal", "unidadereales", "numero_orden", "flag_orden_compra"}
            Assert.True(fase.Table.Columns.Contains(c), c)
        Next
        For Each c In {"temporada", "categoria", "linea"}
            Assert.True(BL.TraerPlanBA(plan, 1, 0).Columns.Contains(c), c)
        Next
    End Sub

End Class
