''' <summary>Spreadsheets the import screens read: the order file of Importar Pedido Tortevex, an Excel 97 .xls as its file dialog offers.</summary>
Public Class ExcelTests

    <Fact>
    Public Sub Pedido_xls_se_lee_con_sus_columnas_y_filas()
        Dim TB = Excel_BL.pedidosTortevex(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos", "pedido_tortevex.xls"))
        Assert.Equal(2, TB.Rows.Count)
        Assert.Equal("SKU002", TB.Rows(1)("sku"))
        Assert.Equal("MIRAFLORES", TB.Rows(0)("sucursal_tortevex"))
    End Sub

End Class
