Imports System.Collections.Generic

''' <summary>Replenishment of a store: its suggested quantity from its parameters and stock, kept as a transfer from the distribution centre.</summary>
Public Class ReposicionesTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    Private Shared Function Sugerido(ByVal IdLocal As Integer) As DataRow
        Return Reposiciones_SOQ_BL.Listar_Todos("idlocal = " & IdLocal & " and sku = '1000100002'").Rows(0)
    End Function

    <Fact>
    Public Sub Tienda_repone_hasta_su_maximo_y_lo_guarda()
        Dim tienda = ReposicionesLocal_BL.Obtener_LocalxCodigo("001")
        Dim cd = ReposicionesLocal_BL.Obtener_LocalxCodigo("999")
        Dim p As New ParametroMaximo_BE With {.IdLocal = tienda.IdLocal, .Codigo_Producto = "1000100002"}
        If ParametroMaximo_BL.Obtener(tienda.IdLocal, "1000100002") Is Nothing Then Assert.True(ParametroMaximo_BL.Nuevo(p))
        ' The store's stock (kardex) plus what is on its way to it, whatever other tests left there.
        Dim enTienda = CDec(Sugerido(tienda.IdLocal)("stock_tienda")) + CDec(Sugerido(tienda.IdLocal)("transito_tienda"))
        p.ParametroMinimo = enTienda : p.ParametroMaximo = enTienda + 7
        Assert.True(ParametroMaximo_BL.Actualiza(p))

        Dim r = Sugerido(tienda.IdLocal)
        Assert.Equal(7D, CDec(r("soq")))
        Assert.Equal(Math.Min(7D, Math.Max(CDec(r("disponible_cd")), 0)), CDec(r("pedido")))

        Dim cab As New ReposicionesCabecera_BE With {.IdAlmacen_Origen = cd.IdAlmacen, .IdAlmacen_Destino = tienda.IdAlmacen, .IdLocal = tienda.IdLocal, .IdTipo = 1,
            .IdEmpresa = tienda.IdEmpresa, .Fecha_Emision = Today, .Fecha_Vence = Today.AddDays(7), .Glosa = tienda.Abreviado}
        Dim id = Reposiciones_BL.Nuevo_Cabecera(cab)
        Assert.True(id > 0)
        Assert.True(Reposiciones_BL.Nuevo_Detalle(New List(Of ReposicionesDetalle_BE) From {
            New ReposicionesDetalle_BE With {.IdReposicion = id, .Codigo_Producto = "1000100002", .Cantidad = CDec(r("soq")), .Cantidad_Atendida = CDec(r("soq"))}}))
        Assert.Equal(CDec(r("soq")), CDec(Reposiciones_BL.Listar_Todos_Detalle(id).Rows(0)("cantidad")))

        ' What is on its way counts as in the store: nothing more is suggested until it drops to the minimum again.
        Assert.Equal(0D, CDec(Sugerido(tienda.IdLocal)("soq")))
        Dim rep = Reposiciones_BL.traerReposicionesCabeceraPorID(id)
        Assert.Equal(tienda.IdAlmacen, rep.IdAlmacen_Destino)
        Assert.True(Reposiciones_BL.anular(id, 0))
        Assert.Equal(CDec(r("soq")), CDec(Sugerido(tienda.IdLocal)("soq")))
    End Sub

    ''' <summary>Local and Tipo save through ReposicionesLocal_BL with the audit parts their screens declare as Char from "" (ChrW(0)).</summary>
    <Fact>
    Public Sub Local_se_graba_con_las_partes_de_auditoria_vacias_de_su_pantalla()
        Dim tienda = ReposicionesLocal_BL.Obtener_LocalxCodigo("001")
        Dim nada As Char = ""
        Assert.True(ReposicionesLocal_BL.Actualiza(tienda, nada, nada, nada, nada, nada, nada, nada))
        Assert.Equal(tienda.Local, ReposicionesLocal_BL.Obtener_LocalxCodigo("001").Local)
    End Sub

End Class
