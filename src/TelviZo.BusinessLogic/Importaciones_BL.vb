' Keeps import files: a header with customs and shipping data, the purchase orders it covers, its
' lines with FOB values and unit costs, and the expenses charged to it. Reads return DataTables
' for the screen, or, through traerImportacionPoriD, the header entity with its three child lists.
' nuevo and actualizar work inside one Datos.Lote in a fixed order: audit movement, header write,
' then Tablas, which has FilasCompras.Reemplazar delete and reinsert each child table, and finally
' Confirmar. FilasCompras.Id turns the loosely typed ids the screens pass into integers, giving 0
' when one is missing.
Imports System.Collections.Generic

''' <summary>Imports: the header (importaciones), the orders of the exterior it covers (importaciones_compras), its lines with
''' FOB values and resulting unit costs (importaciones_detalle) and the expenses spread over them (importaciones_gastos).
''' The screen edits the three tables traerCompras/traerDetalles/traerDetalleGastos give and hands them back to nuevo/actualizar.
''' States: 01 active, 15 closed, 05 annulled.</summary>
Public Class Importaciones_BL

    ''' <summary>
    ''' The shared list query gives each import with its agent, currency and state, plus totals over
    ''' the orders it covers. moneda_oc is the smallest currency abbreviation among those orders.
    ''' importe_me takes currency 02 amounts as they are and divides the rest by the order's rate; a
    ''' rate of 0 becomes NULL, which SUM ignores. importe_soles takes currency 01 as is and
    ''' multiplies the rest. For example, an order of 3,700 in 01 at 3.70 adds 1,000 to importe_me
    ''' and 3,700 to importe_soles.
    ''' </summary>
    Private Const Lista As String = "SELECT i.idimportacion, i.numero_importacion, i.anio, i.fecha_importacion, i.fecha_embarque, i.fecha_puerto, i.glosa, i.numero_dua, i.agente_aduana, " &
        "ag.persona AS agente_aduanas, i.codigo_moneda, m.moneda, i.codigo_estado, e.estado, i.idauditoria, " &
        "(SELECT MIN(mo.abreviado) FROM importaciones_compras c JOIN compras_orden_cabecera o ON o.idorden = c.idorden JOIN moneda mo ON mo.codigo_moneda = o.codigo_moneda WHERE c.idimportacion = i.idimportacion) AS moneda_oc, " &
        "(SELECT SUM(CASE WHEN o.codigo_moneda = '02' THEN o.importe_total ELSE o.importe_total / NULLIF(o.tipo_cambio, 0) END) FROM importaciones_compras c JOIN compras_orden_cabecera o ON o.idorden = c.idorden WHERE c.idimportacion = i.idimportacion) AS importe_me, " &
        "(SELECT SUM(CASE WHEN o.codigo_moneda = '01' THEN o.importe_total ELSE o.importe_total * o.tipo_cambio END) FROM importaciones_compras c JOIN compras_orden_cabecera o ON o.idorden = c.idorden WHERE c.idimportacion = i.idimportacion) AS importe_soles " &
        "FROM importaciones i LEFT JOIN persona ag ON ag.idpersona = i.agente_aduana LEFT JOIN moneda m ON m.codigo_moneda = i.codigo_moneda LEFT JOIN estado e ON e.codigo_estado = i.codigo_estado"

    ''' <summary>Imports registered between the dates (not annulled).</summary>
    Public Function traerImportaciones(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Appends the text Compra_Orden_BL.Fechas builds for x.fecha_importacion and binds @ini
        ' and @fin from Compra_Orden_BL.Fecha. Annulled imports are excluded and the newest come
        ' first.
        Return Datos.Tabla("SELECT * FROM (" & Lista & ") x WHERE x.codigo_estado <> '05'" & Compra_Orden_BL.Fechas("x.fecha_importacion", FechaIni, FechaFin) &
                           " ORDER BY x.fecha_importacion DESC", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>Closed imports (15) registered between the dates.</summary>
    Public Function traerImportacionesCerradas(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Same as traerImportaciones but limited to state 15, with the oldest first.
        Return Datos.Tabla("SELECT * FROM (" & Lista & ") x WHERE x.codigo_estado = '15'" & Compra_Orden_BL.Fechas("x.fecha_importacion", FechaIni, FechaFin) &
                           " ORDER BY x.fecha_importacion", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>Imports that meet the given filter (over the list's columns).</summary>
    Public Function traerImportacionesSegunFiltro(ByVal Filtro As String) As DataTable
        ' The filter is applied to the derived table x, so it must use the list's output names,
        ' such as agente_aduanas or importe_soles.
        Return Datos.Tabla("SELECT * FROM (" & Lista & ") x WHERE x.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY x.numero_importacion DESC")
    End Function

    ''' <summary>Every line of every import with the import's number and state (general report).</summary>
    Public Function traerDetalleImportaciones() As DataTable
        ' The order and its supplier are LEFT JOINed, so a line whose order is missing still
        ' appears, with an empty order number and supplier.
        Return Datos.Tabla("SELECT i.idimportacion, i.numero_importacion, i.anio, i.fecha_importacion, i.codigo_estado, d.idorden, o.numero_orden, p.persona, d.codigo_producto, d.producto, " &
                           "d.codigo_unimed, d.cantidad, d.cantidad_atendida, d.valor_fob, d.precio_fob_unitario, d.tipo_cambio, d.total_valorizado, d.costo_unitario_soles, " &
                           "d.costo_unitario_dolares, d.costo_unitario_resultado FROM importaciones i JOIN importaciones_detalle d ON d.idimportacion = i.idimportacion " &
                           "LEFT JOIN compras_orden_cabecera o ON o.idorden = d.idorden LEFT JOIN persona p ON p.idpersona = o.idpersona WHERE i.codigo_estado <> '05' " &
                           "ORDER BY i.numero_importacion, d.idorden, d.codigo_producto")
    End Function

    Public Function traerImportacionPoriD(ByVal IdImportacion As Object) As Importaciones_BE
        Dim BE = Datos.Obtener(Of Importaciones_BE)("SELECT * FROM importaciones WHERE idimportacion = @id", "@id", FilasCompras.Id(IdImportacion))
        ' An unknown or missing id returns a new empty entity rather than Nothing. The child lists
        ' are then loaded with the id read back from the stored row.
        If BE Is Nothing Then Return New Importaciones_BE
        BE.Compras = Datos.Lista(Of Importaciones_BE.ComprasBE)("SELECT * FROM importaciones_compras WHERE idimportacion = @id", "@id", BE.Idimportacion)
        BE.Detalles = Datos.Lista(Of Importaciones_BE.DetalleBE)("SELECT * FROM importaciones_detalle WHERE idimportacion = @id ORDER BY idimportacion_detalle", "@id", BE.Idimportacion)
        ' The expense's prorating flag is stored S/N as the screen's radio group gives it; the entity holds it as 1/0.
        BE.Gastos = Datos.Lista(Of Importaciones_BE.AsignacionGastosBE)("SELECT idgasto, idimportacion, idimportacion_concepto, codigo_moneda, idpersona, CASE WHEN flag_automatico = 'S' THEN 1 ELSE 0 END AS flag_automatico, " &
            "importe_total_mn, importe_total_me, importe_total, tipo_cambio, fecha, glosa, idprovision, idauditoria, codigo_estado FROM importaciones_gastos WHERE idimportacion = @id ORDER BY idgasto", "@id", BE.Idimportacion)
        Return BE
    End Function

    ''' <summary>The orders of the import with their amounts and what was received of them (id 0: the empty table to fill).</summary>
    Public Function traerCompras(ByVal IdImportacion As Object) As DataTable
        ' Joins the import's order rows to Compra_Orden_BL.Lista for the order's date, supplier,
        ' amounts and currency, and casts the order number to varchar(10) as documento. With id 0
        ' no row matches, but the empty result still has every column the screen fills and passes
        ' back to nuevo or actualizar.
        Return Datos.Tabla("SELECT c.idimportacion, c.idorden, o.fecha_emision, o.idpersona, o.persona, o.importe_soles, o.importe_dolares, o.moneda, CAST(o.numero_orden AS varchar(10)) AS documento, o.tipo_documento, o.codigo_moneda, " &
                           "o.flag_complementaria, o.NroOrdenOrigen, c.porcentaje, c.total_soles_recepcionado, c.total_dolares_recepcionado, c.unidad_solicitada, c.unidad_recepcionada, c.tipo_cambio, " &
                           "c.tipo_cambio_dolares, c.tipo_cambio_sistema, c.factura_comercial, c.fecha_factura_comercial FROM importaciones_compras c JOIN (" & Compra_Orden_BL.Lista & ") o " &
                           "ON o.idorden = c.idorden WHERE c.idimportacion = @id ORDER BY c.idorden", "@id", FilasCompras.Id(IdImportacion))
    End Function

    ''' <summary>The import's lines (id 0: the empty table to fill); the screen adds and computes the unit costs and the document.</summary>
    Public Function traerDetalles(ByVal IdImportacion As Object) As DataTable
        ' Reemplazar writes only the listed columns the table has. importe_fob_dolares,
        ' costo_unitario_soles and costo_unitario_dolares are not selected here, so they are
        ' written only if the screen adds those columns.
        Return Datos.Tabla("SELECT d.idimportacion_detalle, d.idimportacion, d.idorden, o.numero_orden, d.codigo_producto, d.producto, d.codigo_unimed, d.cantidad, d.cantidad_atendida, " &
                           "d.valor_fob, d.precio_fob_unitario, d.tipo_cambio, d.tipo_cambio_sistema, d.tipo_cambio_dolares, d.valor_fob_total_me, d.valor_fob_total_mn, d.factor_valor_fob_mn, " &
                           "d.factor_cantidad, d.factor_fob_unitario, d.total_valorizado, d.costo_unitario_resultado, d.totalcostounitariosoles, d.totalcostounitariodolares, d.idkardex " &
                           "FROM importaciones_detalle d " &
                           "LEFT JOIN compras_orden_cabecera o ON o.idorden = d.idorden WHERE d.idimportacion = @id ORDER BY d.idimportacion_detalle", "@id", FilasCompras.Id(IdImportacion))
    End Function

    ''' <summary>The expenses of the import (id 0: the empty table to fill).</summary>
    Public Function traerDetalleGastos(ByVal IdImportacion As Object) As DataTable
        ' g.* returns flag_automatico as stored (S/N), unlike traerImportacionPoriD, which maps it
        ' to 1/0. concepto and persona are for display only and are not in the columns Tablas
        ' writes back.
        Return Datos.Tabla("SELECT g.*, c.concepto, p.persona FROM importaciones_gastos g LEFT JOIN importaciones_concepto c ON c.idimportacion_concepto = g.idimportacion_concepto " &
                           "LEFT JOIN persona p ON p.idpersona = g.idpersona WHERE g.idimportacion = @id ORDER BY g.idgasto", "@id", FilasCompras.Id(IdImportacion))
    End Function

    ''' <summary>The active concepts of import expenses.</summary>
    Public Function traerConceptos() As DataTable
        Return Datos.Tabla("SELECT idimportacion_concepto, concepto, abreviado FROM importaciones_concepto WHERE codigo_estado = '01' ORDER BY concepto")
    End Function

    ''' <summary>Inserts the import (next number of the year) with the orders, lines and expenses of the tables.</summary>
    Public Sub nuevo(ByVal BE As Importaciones_BE, ByVal TBCompras As DataTable, ByVal TBDet As DataTable, ByVal TBGastos As DataTable, Optional ByVal TBOtros As DataTable = Nothing)
        Using l As New Datos.Lote()
            ' The audit movement is recorded first inside the batch so its id can be written with
            ' the header. The entity keeps that id as text.
            BE.idauditoria = CStr(l.Auditar(0, "CREACION"))
            If BE.anio = 0 Then BE.anio = Today.Year
            ' The number is the year's highest plus 1, read inside the same batch. The first
            ' import of a year gets 1; after number 14, the next is 15.
            BE.Numero_importacion = CInt(l.Escalar("SELECT COALESCE(MAX(numero_importacion), 0) + 1 FROM importaciones WHERE anio = @a", "@a", BE.anio))
            ' Campos is used twice: once as the column list, and once as parameters by putting @
            ' after each ", " separator, so the list must keep that exact spacing. Datos.DeBE
            ' gives the entity's values plus @e, the company from Datos.IdEmpresa. A null state
            ' becomes 01, and the text audit id is cast back to int.
            BE.Idimportacion = l.Insertar("INSERT INTO importaciones (numero_importacion, anio, " & Campos & ", codigo_estado, idempresa, idauditoria) VALUES (@Numero_importacion, @anio, " &
                                          "@" & Campos.Replace(", ", ", @") & ", COALESCE(@Codigo_estado, '01'), @e, CAST(@idauditoria AS int))", Datos.DeBE(BE, "@e", Datos.IdEmpresa()))
            ' The child tables are written with the new header id before Confirmar. A table passed
            ' as Nothing is skipped by Reemplazar.
            Tablas(l, BE.Idimportacion, TBCompras, TBDet, TBGastos)
            l.Confirmar()
        End Using
    End Sub

    Public Sub actualizar(ByVal BE As Importaciones_BE, ByVal TBCompras As DataTable, ByVal TBDet As DataTable, ByVal TBGastos As DataTable)
        Using l As New Datos.Lote()
            ' The stored audit id is text, so Val reads it before the MODIFICACION movement;
            ' non-numeric text gives 0.
            BE.idauditoria = CStr(l.Auditar(CInt(Val(BE.idauditoria)), "MODIFICACION"))
            Dim sets As New List(Of String)
            ' Builds "column = @column" for each field of Campos. numero_importacion and anio are
            ' not in the list, so an update never renumbers an import.
            For Each c In Campos.Split(","c)
                sets.Add(c.Trim() & " = @" & c.Trim())
            Next
            ' A null Codigo_estado keeps the stored state; any other value replaces it.
            l.Ejecutar("UPDATE importaciones SET " & String.Join(", ", sets) & ", codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = CAST(@idauditoria AS int) " &
                       "WHERE idimportacion = @Idimportacion", Datos.DeBE(BE))
            Tablas(l, BE.Idimportacion, TBCompras, TBDet, TBGastos)
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>
    ''' Header fields shared by the insert and the update. Each trimmed name is also its parameter
    ''' name, so it must match a value that Datos.DeBE gives for the entity.
    ''' </summary>
    Private Const Campos As String = "fecha_embarque, fecha_puerto, fecha_vencimiento_almacenaje, numero_hbl, numero_contenedor, importe_fob_dua, tc_dua, glosa, numero_dua, " &
        "fecha_numeracion, fecha_cancelacion, agente_aduana, codigo_moneda"

    Private Shared Sub Tablas(ByVal l As Datos.Lote, ByVal Id As Integer, ByVal TBCompras As DataTable, ByVal TBDet As DataTable, ByVal TBGastos As DataTable)
        ' Each child table is rewritten for this import inside the caller's batch l, before that
        ' batch's Confirmar. Only the columns listed for each table, and present in its DataTable,
        ' are written.
        FilasCompras.Reemplazar(l, "importaciones_compras", "idimportacion", Id, TBCompras, "idorden, factura_comercial, fecha_factura_comercial, tipo_cambio, tipo_cambio_dolares, " &
                                "tipo_cambio_sistema, porcentaje, unidad_solicitada, unidad_recepcionada, total_soles_recepcionado, total_dolares_recepcionado")
        FilasCompras.Reemplazar(l, "importaciones_detalle", "idimportacion", Id, TBDet, "idorden, codigo_producto, producto, codigo_unimed, cantidad, cantidad_atendida, valor_fob, " &
                                "precio_fob_unitario, tipo_cambio, tipo_cambio_sistema, tipo_cambio_dolares, valor_fob_total_me, valor_fob_total_mn, importe_fob_dolares, factor_valor_fob_mn, " &
                                "factor_cantidad, factor_fob_unitario, total_valorizado, costo_unitario_soles, costo_unitario_dolares, costo_unitario_resultado, totalcostounitariosoles, " &
                                "totalcostounitariodolares, idkardex")
        FilasCompras.Reemplazar(l, "importaciones_gastos", "idimportacion", Id, TBGastos, "idimportacion_concepto, codigo_moneda, idpersona, flag_automatico, importe_total_mn, " &
                                "importe_total_me, importe_total, tipo_cambio, fecha, glosa, idprovision, idauditoria, codigo_estado")
    End Sub

    ''' <summary>Changes the import's state (01 active again, 15 closed) with a movement in its audit trail.</summary>
    Public Function cambiarEstado(ByVal IdImportacion As Object, ByVal IdAuditoria As Object, ByVal Codigo_Estado As String, ByVal Glosa As String) As Boolean
        Using l As New Datos.Lote()
            ' The current audit id, Left(Glosa, 50) and the full Glosa are handed to Auditar, and
            ' the id it returns is stored on the import.
            Dim aud = l.Auditar(FilasCompras.Id(IdAuditoria), Left(Glosa, 50), Glosa)
            ' When no row matches the id, the function returns False before Confirmar, so the
            ' batch is never confirmed.
            If l.Ejecutar("UPDATE importaciones SET codigo_estado = @e, idauditoria = @a WHERE idimportacion = @id", "@e", Codigo_Estado, "@a", aud, "@id", FilasCompras.Id(IdImportacion)) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

End Class

''' <summary>Purchasing's child tables kept from the DataTables the screens edit: every row (not deleted) of the table is
''' written, taking the listed columns the DataTable has.</summary>
Friend NotInheritable Class FilasCompras

    ''' <summary>Deletes the parent's rows of Tabla and inserts the rows of TB.</summary>
    Public Shared Sub Reemplazar(ByVal l As Datos.Lote, ByVal Tabla As String, ByVal Padre As String, ByVal Id As Integer, ByVal TB As DataTable, ByVal Columnas As String)
        ' A table passed as Nothing leaves the stored rows untouched, while an empty table deletes
        ' them all.
        If TB Is Nothing Then Return
        l.Ejecutar("DELETE FROM " & Tabla & " WHERE " & Padre & " = @id", "@id", Id)
        ' Listed columns the DataTable lacks are dropped. If none remain, the insert writes only
        ' the parent key, as in INSERT INTO t (idimportacion) VALUES (@id).
        Dim cols = Columnas.Split(","c).Select(Function(c) c.Trim()).Where(Function(c) TB.Columns.Contains(c)).ToList()
        Dim sql = "INSERT INTO " & Tabla & " (" & Padre & If(cols.Count > 0, ", " & String.Join(", ", cols), "") & ") VALUES (@id" &
                  If(cols.Count > 0, ", @" & String.Join(", @", cols), "") & ")"
        For Each r As DataRow In TB.Rows
            ' The parent's rows were already deleted above, so skipping the rows deleted in the
            ' grid is what removes them from the database.
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim p As New List(Of Object) From {"@id", Id}
            For Each c In cols
                ' DBNull is passed as Nothing. Parameters go to Ejecutar as one flat array of
                ' alternating names and values.
                p.Add("@" & c) : p.Add(If(IsDBNull(r(c)), Nothing, r(c)))
            Next
            l.Ejecutar(sql, p.ToArray())
        Next
    End Sub

    Public Shared Function Id(ByVal v As Object) As Integer
        ' Nothing or DBNull gives 0. Otherwise Val reads the leading number of the text, so
        ' "12abc" gives 12 and "abc" gives 0.
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CInt(Val(v.ToString()))
    End Function

End Class
