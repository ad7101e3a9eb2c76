''' <summary>Spreadsheets the import screens read: the order file of Importar Pedido Tortevex, an Excel 97 .xls as its file dialog offers.</summary>
Public Class ExcelTests

    <Fact>
    Public Sub Pedido_xls_se_lee_con_sus_columnas_y_filas()
        Dim TB = Excel_BL.pedidosTortevex(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos", "pedido_tortevex.xls"))
        Assert.Equal(2, TB.Rows.Count)
        Assert.Equal("SKU002", TB.Rows(1)("sku"))
        Assert.Equal("MIRAFLORES", TB.Rows(0)("sucursal_tortevex"))
    End Sub

    ''' <summary>A workbook whose cells leave out their reference (r), as the grids' .xlsx export writes them: each cell takes the next column.</summary>
    <Fact>
    Public Sub Libro_sin_referencias_de_celda_se_lee_en_orden()
        Dim TB = Excel_BL.DetalleProductos(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos", "sin_referencias.xlsx"))
        Assert.Equal(New Object() {"SKU001", "POLO AZUL", "12"}, TB.Rows(0).ItemArray)
        Assert.Equal(New Object() {"SKU002", DBNull.Value, "3"}, TB.Rows(1).ItemArray)
    End Sub

End Class
