''' <summary>The document archive's list (RegistroDocumentos) and the B2B data marts (DMTXD_B2B, DMVentasTXD_B2B): the columns their grids bind.</summary>
Public Class ArchivoYVentasBITests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Entorno.Iniciar runs before every test's
    ''' database calls.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    Private Shared Function Valor(ByVal Sql As String, ParamArray Valores() As Object) As Object
        Using cn As New SqlClient.SqlConnection(General.Conexion()), cmd As New SqlClient.SqlCommand(Sql, cn)
            ' Step 2 walks the pairs: item i is the parameter name and i + 1 its value. {"@id", 5}
            ' gives one pass, and Valores must hold an even count.
            For i = 0 To Valores.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(Valores(i)), Valores(i + 1))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub Archivo_lista_los_nombres_de_su_ubicacion()
        ' Now.Ticks Mod 100000000 gives at most eight digits after "T". Every location name ends
        ' in this mark, so the cleanup finds this run's rows and no others.
        Dim marca = "T" & (Now.Ticks Mod 100000000)
        ' Each of the five location ids is the one returned by inserting a single named row into
        ' its own archive location table. The document then points at all five.
        Dim BE As New RegistroDocumentos_BE With {.IdArea = 0, .Usuario_Registro = "ADMIN", .Usuario_Responsable = "ADMIN", .Fecha_Registro = Now, .Fecha_Vencimiento = Now.AddYears(5), .glosa = marca,
            .IdUbicacion_Almacen = CInt(Valor("INSERT INTO archivo_ubicacion_almacen (ubicacion_almacen) VALUES (@n) RETURNING idubicacion_almacen", "@n", "ALMACEN " & marca)),
            .IdUbicacion_Zona = CInt(Valor("INSERT INTO archivo_ubicacion_zona (ubicacion_zona) VALUES (@n) RETURNING idubicacion_zona", "@n", "ZONA " & marca)),
            .IdUbicacion_Area = CInt(Valor("INSERT INTO archivo_ubicacion_area (ubicacion_area) VALUES (@n) RETURNING idubicacion_area", "@n", "AREA " & marca)),
            .IdUbicacion_fila = CInt(Valor("INSERT INTO archivo_ubicacion_fila (ubicacion_fila) VALUES (@n) RETURNING idubicacion_fila", "@n", "FILA " & marca)),
            .IdUbicacion = CInt(Valor("INSERT INTO archivo_ubicacion (ubicacion) VALUES (@n) RETURNING idubicacion", "@n", "UBICACION " & marca))}
        Dim BL As New RegistroDocumentos_BL
        ' nuevo is expected to fill BE.IdArchivo, which both the lookup and the cleanup below
        ' filter on.
        BL.nuevo(BE, Nothing)
        Try
            ' DataTable.Select filters the full list in memory. (0) throws if the new document is
            ' missing, which fails the test.
            Dim fila = BL.traerTodoDocumentoRegistro().Select("idarchivo = " & BE.IdArchivo)(0)
            ' Both sequences are compared in order, so each id must come back resolved to the name
            ' from its own table, for example ZONA plus the mark in ubicacion_zona.
            Assert.Equal({"ALMACEN ", "ZONA ", "AREA ", "FILA ", "UBICACION "}.Select(Function(n) n & marca),
                         {"ubicacion_almacen", "ubicacion_zona", "ubicacion_area", "ubicacion_fila", "ubicacion"}.Select(Function(c) CStr(fila(c))))
        Finally
            ' Runs whether or not the asserts pass: first the document, then the location rows it
            ' pointed at.
            Valor("DELETE FROM registro_documentos WHERE idarchivo = @id", "@id", BE.IdArchivo)
            For Each t In {"almacen", "zona", "area", "fila"}
                ' The table and column names come from the fixed list. The pattern "% " & marca
                ' matches names ending in a space and this run's mark, for example "FILA T1234".
                Valor("DELETE FROM archivo_ubicacion_" & t & " WHERE ubicacion_" & t & " LIKE @m", "@m", "% " & marca)
            Next
            Valor("DELETE FROM archivo_ubicacion WHERE ubicacion LIKE @m", "@m", "% " & marca)
        End Try
    End Sub

    <Fact>
    Public Sub DataMart_de_movimientos_cuenta_los_ingresos_con_su_movimiento()
        ' A product code unique to this run, so the data mart's rows for it are only the ones this
        ' test makes.
        Dim p = "M" & (Now.Ticks Mod 100000000)
        Dim id = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 1, .Codigo_Documento = "007", .Fecha = Now.AddMinutes(-1), .Codigo_Moneda = "01",
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = 7}})}, Nothing, Nothing, Nothing, Nothing)
        ' Today to today, with a raw SQL condition appended that limits the mart to product p.
        Dim fila = VentasBI_BL.DMMovimiento(Today, Today, " AND a.codigo_producto = '" & p & "'").Rows(0)
        ' A single entry of 7 units on movement 1 is expected as 7 ingresos, named COMPRA
        ' NACIONAL.
        Assert.Equal(7D, CDec(fila("ingresos")))
        Assert.Equal("COMPRA NACIONAL", fila("movimiento_almacen"))
    End Sub

    ''' <summary>A sale's movement and a return's (DEV-VTA) give their document; a transformation's, whose idtransaccion is the transformation's id, none.</summary>
    <Fact>
    Public Sub DataMart_de_movimientos_da_el_documento_de_venta_solo_a_la_venta()
        Dim p = "V" & (Now.Ticks Mod 100000000)
        ' A sale header for document B001-8 dated now; its idtransaccion links the kardex entries
        ' below.
        Dim id = CInt(Valor("INSERT INTO cabecera_documento (idempresa, idsucursal, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, codigo_estado) " &
                            "VALUES (1, 1, '03', 1, 8, 'B001-8', @f, '12') RETURNING idtransaccion", "@f", Now))
        Try
            ' Three one-unit kardex entries for the same product, on movements 2, 9 and 10, all
            ' carrying that same Idtransaccion.
            For Each m In {2, 9, 10}
                Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = m, .Codigo_Documento = "005", .Fecha = Now.AddMinutes(-1), .Codigo_Moneda = "01", .Idtransaccion = id,
                    .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = 1}})}, Nothing, Nothing, Nothing, Nothing)
            Next
            Dim filas = VentasBI_BL.DMMovimiento(Today, Today, " AND a.codigo_producto = '" & p & "'").Rows.Cast(Of DataRow)
            ' Each row becomes "movimiento:doc_vta", with a null doc_vta turned into "". The third
            ' row therefore must have no sale document, even though it shares the header's
            ' idtransaccion.
            Assert.Equal({"VENTA:B001-8", "INGRESO POR DEVOLUCION DE VENTA:B001-8", "TRANSFORMACION (SALIDA):"}, filas.Select(Function(r) r("movimiento_almacen") & ":" & If(IsDBNull(r("doc_vta")), "", r("doc_vta"))))
        Finally
            Valor("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
        End Try
    End Sub

    <Fact>
    Public Sub DataMart_B2B_trae_fecha_venta_neta_y_costo()
        ' A fixed past day, used as both ends of the mart's range and checked back as FECHA.
        Dim dia = New Date(2001, 2, 3)
        Dim id = CInt(Valor("INSERT INTO cabecera_documento (idempresa, idsucursal, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, importe_total, " &
                            "codigo_moneda, tipo_cambio, codigo_estado, idpersona) VALUES (1, 1, '03', 1, 7, 'B001-7', @f, 59, '01', 3.75, '12', 15) RETURNING idtransaccion", "@f", dia))
        Try
            ' One line: 2 units at 29.5, subtotal 50, tax 9, total 59, unit cost 20.
            Valor("INSERT INTO detalle_documento (idtransaccion, secuencia, codigo_producto, producto, cantidad, precio_unitario, importe_subtotal, importe_impuesto, importe_total, " &
                  "costo_unitario) VALUES (@id, 1, 'B2B-1', 'PRODUCTO B2B', 2, 29.5, 50, 9, 59, 20)", "@id", id)
            ' As DMVentasTXD_B2B asks: the department store (the customer) ticked in its list, over the row T1 (3-argument form).
            Dim txd = CStr(VentasBI_BL.DMVentas_TXDCliente().Select("idpersona = 15")(0)("TXD"))
            ' The TXD name goes into the SQL filter with its single quotes doubled, so A'B is sent
            ' as 'A''B'.
            Dim fila = VentasBI_BL.DMVentasTXD(dia, dia, " AND T1.TXD ='" & txd.Replace("'", "''") & "' and T1.idtransaccion = " & id).Rows(0)
            Assert.Equal({txd, "SEDE PRINCIPAL", "B2B-1"}, {CStr(fila("departamental")), CStr(fila("sucursal_txd")), CStr(fila("CODIGO_HIJO_SB"))})
            Assert.Equal(dia, CDate(fila("FECHA")))
            ' Net sale is the line subtotal, 50, which leaves out the tax of 9 and is not the 59
            ' total.
            Assert.Equal(50D, CDec(fila("venta_neta_actual")))
            ' 40 = cantidad 2 × costo_unitario 20.
            Assert.Equal(40D, CDec(fila("costo_venta_txd")))
        Finally
            ' The detail row goes before its header.
            Valor("DELETE FROM detalle_documento WHERE idtransaccion = @id", "@id", id)
            Valor("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
        End Try
    End Sub

End Class
