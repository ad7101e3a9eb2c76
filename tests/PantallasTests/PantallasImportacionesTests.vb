Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>Compras > Importaciones: a new import (ImportacionesEdit) takes an order of the exterior from its list
''' (ListaOrdenCabecera) with the order's lines, and Guardar writes the import.</summary>
Public Class PantallasImportacionesTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Importacion_nueva_con_una_orden_se_guarda()
        ' An order of the exterior with no observation and no origin order (NULL in the table), one line.
        Dim orden = CInt(Ejecutar("INSERT INTO compras_orden_cabecera (numero_orden, fecha_emision, idpersona, codigo_moneda, tipo_cambio, importe_total, codigo_estado, local_exterior) " &
                                  "VALUES (97032, @f, 2, '01', 3.5, 100, '03', 'E') RETURNING idorden", "@f", Now.Date))
        Ejecutar("INSERT INTO compras_orden_detalle (idorden, secuencia, codigo_producto, descripcion_articulo, cantidad, cantidad_atendida, precio_unitario, importe_total, codigo_unimed, codigo_estado) " &
                 "VALUES (@id, 1, '1000100001', 'TELA', 10, 0, 10, 100, '01', '03')", "@id", orden)
        Dim glosa = "IMPORTACION " & Now.Ticks
        ' ListaOrdenCabecera is a dialog: once its worker has listed the order, the order is chosen as a user does (a timer looks, as an idle
        ' moment may not come again after the list is bound).
        Dim reloj As New Timer With {.Interval = 200}
        Dim elegir As EventHandler = Sub(s, e)
                                         Dim lista = Application.OpenForms.OfType(Of ListaOrdenCabecera)().FirstOrDefault()
                                         If lista Is Nothing OrElse Not lista.Visible Then Exit Sub
                                         Dim tb = TryCast(Ctl(lista, "gcOrden").DataSource, DataTable)
                                         If tb Is Nothing OrElse tb.Select("idorden = " & orden).Length = 0 Then Exit Sub
                                         reloj.Stop()
                                         Ctl(lista, "gvOrden").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idorden = " & orden)(0))
                                         Ctl(lista, "btnAceptar").PerformClick()
                                     End Sub
        Try
            Using pantalla As New ImportacionesEdit
                pantalla.Show()
                Ctl(pantalla, "txtGlosa").EditValue = glosa
                AddHandler reloj.Tick, elegir
                reloj.Start()
                Ctl(pantalla, "btnAgregarOrden").PerformClick()
                ' Clicking the order's row gives its number to the invoice fields (ClickOrden reads it as a number).
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(pantalla, "gcOrden"), {EventArgs.Empty})
                Assert.Equal("97032", CStr(Ctl(pantalla, "txtNroOrden").EditValue))
                Dim linea = DirectCast(Ctl(pantalla, "gcProductos").DataSource, DataTable).Rows(0)
                Assert.Equal(3.5D, CDec(linea("tipo_cambio")))
                Ctl(pantalla, "btnGuardar").PerformClick()
            End Using
            Dim id = CInt(Ejecutar("SELECT idimportacion FROM importaciones WHERE glosa = @g", "@g", glosa))
            Assert.Equal(orden, CInt(Ejecutar("SELECT idorden FROM importaciones_compras WHERE idimportacion = @id", "@id", id)))
            Assert.Equal(100D, CDec(Ejecutar("SELECT valor_fob FROM importaciones_detalle WHERE idimportacion = @id AND codigo_producto = '1000100001'", "@id", id)))
            ' Editar on the saved import (Importaciones.editar) shows it again with its order and an expense prorated automatically.
            Ejecutar("INSERT INTO importaciones_gastos (idimportacion, idimportacion_concepto, codigo_moneda, flag_automatico, importe_total_mn, importe_total, tipo_cambio, codigo_estado) " &
                     "VALUES (@id, 1, '01', 'S', 30, 30, 3.75, '01')", "@id", id)
            Using pantalla As New ImportacionesEdit With {.Id = id}
                pantalla.Show()
                Assert.Equal(glosa, CStr(Ctl(pantalla, "txtGlosa").EditValue))
                Assert.Equal(orden, CInt(DirectCast(Ctl(pantalla, "gcOrden").DataSource, DataTable).Rows(0)("idorden")))
            End Using
        Finally
            reloj.Dispose()
            For Each t In {"importaciones_compras", "importaciones_detalle", "importaciones_gastos", "importaciones"}
                Ejecutar("DELETE FROM " & t & " WHERE idimportacion IN (SELECT idimportacion FROM importaciones WHERE glosa = @g)", "@g", glosa)
            Next
            Ejecutar("DELETE FROM compras_orden_detalle WHERE idorden = @id", "@id", orden)
            Ejecutar("DELETE FROM compras_orden_cabecera WHERE idorden = @id", "@id", orden)
        End Try
    End Sub

    <Fact>
    Public Sub Factor_de_importacion_anulado_es_el_de_la_fila_elegida()
        ' A factor of the demo supplier on the port CALLAO (idpuerto 1), with an id of its own: Anular voids that factor.
        Dim id = CInt(Now.Ticks Mod 1000000) + 970000000
        Ejecutar("INSERT INTO factor_importacion_proveedor (idfactor_importacion_proveedor, idpersona, idtipo_embarque, idpuerto, codigo_estado) VALUES (@id, 2, 2, 1, '01')", "@id", id)
        Try
            Using pantalla As New FactorImportacionProveedor
                pantalla.Show()
                Dim vista = Ctl(pantalla, "gvPrincipal")
                Esperar(Function() Enumerable.Range(0, vista.RowCount).Any(Function(i) CInt(vista.GetRowCellValue(i, "idfactor_importacion_proveedor")) = id))
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idfactor_importacion_proveedor")) = id)
                Confirmando(AddressOf pantalla.anular)
                Terminado(Ctl(pantalla, "hiloDatos"))
            End Using
            Assert.Equal("05", CStr(Ejecutar("SELECT codigo_estado FROM factor_importacion_proveedor WHERE idfactor_importacion_proveedor = @id", "@id", id)))
        Finally
            Ejecutar("DELETE FROM factor_importacion_proveedor WHERE idfactor_importacion_proveedor = @id", "@id", id)
        End Try
    End Sub

    ''' <summary>Importar of two rows of the demo supplier, by air and by sea to CALLAO, keeps a factor for each shipment type.</summary>
    <Fact>
    Public Sub Factores_importados_de_un_proveedor_quedan_uno_por_embarque()
        Dim filas As New DataTable
        filas.Columns.Add("idproveedor", GetType(Integer)) : filas.Columns.Add("proveedor") : filas.Columns.Add("idEmbarque", GetType(Integer))
        filas.Columns.Add("idpuerto", GetType(Integer)) : filas.Columns.Add("factor", GetType(Decimal))
        filas.Rows.Add(2, "PROVEEDOR DEMO S.A.C.", 1, 1, 7.4311D) : filas.Rows.Add(2, "PROVEEDOR DEMO S.A.C.", 2, 1, 7.4322D)
        Try
            Using pantalla As New FactorImportacionProveedor, t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of importarFactorImportacionProveedor).ToList()
                                           f.Tabla = filas
                                           Ctl(f, "btnAceptar").Enabled = True
                                           f.Aceptar()
                                       Next
                                   End Sub
                pantalla.Show()
                Terminado(Ctl(pantalla, "hiloDatos"))
                t.Start()
                Ctl(pantalla, "btnImportar").PerformClick()
                Terminado(Ctl(pantalla, "hiloDatos"))
            End Using
            Assert.Equal("1:7.4311 2:7.4322", CStr(Ejecutar("SELECT string_agg(idtipo_embarque || ':' || factorchico, ' ' ORDER BY idtipo_embarque) FROM factor_importacion_proveedor " &
                                                            "WHERE idpersona = 2 AND factorchico IN (7.4311, 7.4322)")))
        Finally
            Ejecutar("DELETE FROM factor_importacion_proveedor WHERE idpersona = 2 AND factorchico IN (7.4311, 7.4322)")
        End Try
    End Sub

    ''' <summary>Compras > Packing List: Activar on a packing list in status 02 moves that packing list to status 01.</summary>
    <Fact>
    Public Sub Packing_list_inactivo_se_activa()
        Dim BL As New TelviZo.BusinessLogic.PackingList_BL
        Dim BE As New TelviZo.BusinessEntities.PackingList_BE With {.IdPersona = 2, .Fecha_Emision = Today, .glosa = "PACKING ACTIVAR " & Now.Ticks, .Codigo_estado = "02"}
        BL.nuevo(BE, BL.traerComprasPackingOrden(0), BL.traerComprasPackingDetalle(0), BL.traerComprasPackingBultos(0))
        Try
            Using pantalla As New PackingList
                pantalla.Show()
                Terminado(Ctl(pantalla, "hiloDatos"))
                Dim vista = Ctl(pantalla, "gvPrincipal")
                Dim fila = Enumerable.Range(0, vista.RowCount).First(Function(h) CInt(vista.GetRowCellValue(h, "idpacking")) = BE.IdPacking)
                vista.FocusedRowHandle = fila
                Confirmando(Sub() Ctl(pantalla, "btnActivar").PerformClick())
                Terminado(Ctl(pantalla, "hiloDatos"))
            End Using
            Assert.Equal("01", CStr(Ejecutar("SELECT codigo_estado FROM compras_packing WHERE idpacking = @id", "@id", BE.IdPacking)))
        Finally
            Ejecutar("DELETE FROM compras_packing WHERE idpacking = @id", "@id", BE.IdPacking)
        End Try
    End Sub

    ''' <summary>Compras > Packing List: Grabar on a new packing list with no supplier chosen warns and writes no packing list.</summary>
    <Fact>
    Public Sub Packing_list_sin_proveedor_no_se_graba()
        Dim ultimo = CInt(Ejecutar("SELECT COALESCE(MAX(idpacking), 0) FROM compras_packing"))
        Try
            Using pantalla As New PackingListEdit
                pantalla.Show()
                Ctl(pantalla, "txtGlosa").EditValue = "PACKING SIN PROVEEDOR"
                Ctl(pantalla, "btnNuevo").PerformClick()
            End Using
            Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM compras_packing WHERE idpacking > @u AND COALESCE(idpersona, 0) = 0", "@u", ultimo)))
        Finally
            Ejecutar("DELETE FROM compras_packing WHERE idpacking > @u AND COALESCE(idpersona, 0) = 0", "@u", ultimo)
        End Try
    End Sub

End Class
