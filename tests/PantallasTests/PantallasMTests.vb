' Inserts one sale header and one cash payment line straight into the database, opens the customer
' statement inside an MDI parent, and reads the grid's table back by reflection to check that
' sale's row. The rows are written before Show, so the grid read after Show can hold them. The
' Finally block deletes both rows even when an assertion fails.
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>The customer's statement (EStaCuentaCliente) opened as the menu opens it, on a sale the test makes.</summary>
Public Class PantallasMTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub EstadoCuentaMuestraLaVentaConSuPagoEnEfectivo()
        ' Dated Today, the sale falls inside the window the screen opens on, which starts on the
        ' 1st of the month.
        Dim id = CInt(Ejecutar("INSERT INTO cabecera_documento (idempresa, idsucursal, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, nombre, " &
                               "importe_total, codigo_moneda, tipo_cambio, codigo_estado, codigo_banco, cuenta_banco) VALUES (1, 1, '03', 1, 77, 'B001-77', @f, 'CLIENTE ESTADO', 42.5, '01', 3.75, '12', " &
                               "'01', '0001') RETURNING idtransaccion", "@f", Today))
        Try
            Ejecutar("UPDATE cabecera_documento SET codigo_movimiento_caja = idtransaccion WHERE idtransaccion = @id", "@id", id)
            ' Payment form '001' for the full 42.5 is what column 001_S must show.
            Ejecutar("INSERT INTO movimiento_caja_venta (idtransaccion, secuencia_movimiento, fecha, codigo_forma_pagoventa, codigo_moneda, importe_total) " &
                     "VALUES (@id, 1, @f, '001', '01', 42.5)", "@id", id, "@f", Now)
            Using mdi As New Form With {.IsMdiContainer = True}, pantalla As New EStaCuentaCliente
                mdi.Show()
                pantalla.MdiParent = mdi
                pantalla.Show()
                ' It opens on the month so far.
                Assert.Equal(New Date(Today.Year, Today.Month, 1), CDate(Ctl(pantalla, "deFechaInicio").EditValue))
                ' GridControl1 is a non-public property, so it is reached by reflection.
                ' Select(...)(0) throws if the sale is missing, which fails the test.
                Dim fila = DirectCast(pantalla.GetType().GetProperty("GridControl1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla).DataSource,
                                      DataTable).Select("codigo_movimiento_caja = " & id)(0)
                Assert.Equal(42.5D, CDec(fila("Total")))
                Assert.Equal(42.5D, CDec(fila("001_S")))
            End Using
        Finally
            ' The payment line is removed before its header.
            Ejecutar("DELETE FROM movimiento_caja_venta WHERE idtransaccion = @id", "@id", id)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
        End Try
    End Sub

End Class
