' Opens five screens directly, the way their callers do. Each test fills the screen's members or
' controls through Ctl, presses its buttons, then checks the screen's Tag, its grid and the rows
' read back with Ejecutar. A save the screen accepts must give Tag "1"; one it refuses must give
' Tag "0". Every test except the SUNAT one inserts its own rows first and deletes them in a
' Finally, children before parents, whether the assertions pass or not. The SUNAT test only reads
' rows already in the database.
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>The screens that their callers open and nobody declared (Ajuste, PercepcionesAdd,
''' PuntosChicGaldabex_edit, Man_Familia_SUNAT, ReporteMayorista), opened as their callers open them, on data the test makes.</summary>
Public Class PantallasATests

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so Entorno.Iniciar runs before every test here,
    ''' ahead of any screen or Ejecutar call.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Inserts one sales header dated 10 May 2001 with the given total and returns its
    ''' idtransaccion. That date falls inside the 1–31 May 2001 range both callers search, and
    ''' F001-88 is the document text PercepcionesAdd must hand back; each caller deletes the row in
    ''' its Finally.
    ''' </summary>
    Private Shared Function Documento(importe As Decimal) As Integer
        Return CInt(Ejecutar("INSERT INTO cabecera_documento (idempresa, idsucursal, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, " &
                             "nombre, importe_total, codigo_moneda, tipo_cambio, codigo_estado, flag_pos) VALUES (1, 1, '01', 1, 88, 'F001-88', @f, 'CLIENTE PRUEBA', @i, '01', 3.75, '01', 'N') " &
                             "RETURNING idtransaccion", "@f", New Date(2001, 5, 10), "@i", importe))
    End Function

    <Fact>
    Public Sub AjusteGeneraLasGuiasDeLasDiferenciasUnaSolaVez()
        ' Ticks mod 100000000 plus 100000 gives a count number between 100000 and 100099999, which
        ' fits an Integer and changes from run to run.
        Dim inv = CInt(Now.Ticks Mod 100000000) + 100000
        Ejecutar("INSERT INTO toma_inventario (codigo_inventario, codigo_almacen, fecha) VALUES (@n, '1', @f)", "@n", inv, "@f", Now)
        ' Counted minus system per line: PA-SOBRA 5 − 2 = +3, PA-FALTA 1 − 4 = −3, PA-IGUAL 7 − 7
        ' = 0. Only the two lines with a difference reach the grid, hence the 2 asserted below.
        Ejecutar("INSERT INTO toma_inventario_detalle (codigo_inventario, codigo_almacen, secuencia, codigo_producto, cantidad, cantidad_sistema) VALUES " &
                 "(@n, '1', 1, 'PA-SOBRA', 5, 2), (@n, '1', 2, 'PA-FALTA', 1, 4), (@n, '1', 3, 'PA-IGUAL', 7, 7)", "@n", inv)
        Try
            Using pantalla As New Ajuste
                pantalla.Codigo_Almacen = 1
                pantalla.Id_Registro = inv
                pantalla.Show()
                Assert.Equal(2, DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Count)

                ' Warehouse 90 is the adjustment side of each movement, as the expected string
                ' shows. The first Generar must empty the grid; the identical second call must add
                ' no movements, which would show as repeated pieces in the aggregated string.
                pantalla.Generar(90, True, 5, 6)
                Assert.Equal("1", pantalla.Tag)
                Assert.Equal(0, DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Count)
                pantalla.Generar(90, True, 5, 6)
            End Using
            ' Surplus: entry in the count's warehouse, exit from the adjustment one; shortage the other way round.
            Assert.Equal("1E3,1S3,90E3,90S3", Ejecutar("SELECT STRING_AGG(CAST(k.idalmacen AS varchar) || k.tipo_movimiento || CAST(CAST(d.cantidad AS int) AS varchar), ',' " &
                                                        "ORDER BY k.idalmacen, k.tipo_movimiento) FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.idinventario = @n", "@n", inv))
            ' Sequences 1 and 2, the two differences, must each carry a generated guide; sequence
            ' 3 is left out of this check.
            Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM toma_inventario_detalle WHERE codigo_inventario = @n AND secuencia < 3 AND codigo_guia_almacen IS NULL", "@n", inv)))
        Finally
            ' Detail rows go before their kardex headers, both found through idinventario, the
            ' same key the check above used.
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex IN (SELECT idkardex FROM kardex WHERE idinventario = @n)", "@n", inv)
            Ejecutar("DELETE FROM kardex WHERE idinventario = @n", "@n", inv)
            Ejecutar("DELETE FROM toma_inventario_detalle WHERE codigo_inventario = @n", "@n", inv)
            Ejecutar("DELETE FROM toma_inventario WHERE codigo_inventario = @n", "@n", inv)
        End Try
    End Sub

    <Fact>
    Public Sub PercepcionesAddDevuelveElDocumentoElegido()
        Dim id = Documento(1000)
        Try
            Using pantalla As New PercepcionesAdd
                pantalla.Show()
                Ctl(pantalla, "deFechaInicio").EditValue = New Date(2001, 5, 1)
                Ctl(pantalla, "deFechaFin").EditValue = New Date(2001, 5, 31)
                Ctl(pantalla, "btnBuscar").PerformClick()
                Dim vista = Ctl(pantalla, "GridView1")
                Dim tb = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable)
                ' The DataTable index of the new document is used as the row handle. It points at
                ' the same row only while the view keeps the table's order, with no sort or
                ' filter.
                vista.FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idtransaccion = " & id)(0))
                Ctl(pantalla, "btnGrabar").PerformClick()

                Assert.Equal("1", pantalla.Tag)
                ' Grabar hands the focused row back through fila, and all three of its values must
                ' be those inserted by Documento.
                Assert.Equal(id, CInt(pantalla.fila.Item("idtransaccion")))
                Assert.Equal("F001-88", pantalla.fila.Item("doc"))
                Assert.Equal(1000D, CDec(pantalla.fila.Item("importe_total")))
            End Using
        Finally
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
        End Try
    End Sub

    <Fact>
    Public Sub PuntosChicNuevaTarjetaSeGrabaYNoRepiteNumero()
        ' A "9" followed by nine digits of the ticks gives a ten-character card number that
        ' changes between runs.
        Dim numero = "9" & (Now.Ticks Mod 1000000000).ToString("000000000")
        Try
            ' The same number is saved twice. The first save must succeed ("1") and the second
            ' must be refused ("0"), leaving exactly one card row, which must also have a type
            ' assigned.
            For Each esperado In {"1", "0"}
                Using pantalla As New PuntosChicGaldabex_edit
                    pantalla.Show()
                    Ctl(pantalla, "txtNumeroTarjeta").EditValue = numero
                    Ctl(pantalla, "txtDni").EditValue = "40404040"
                    Ctl(pantalla, "txtNombre").EditValue = "TITULAR PRUEBA"
                    Ctl(pantalla, "btnGrabar").PerformClick()
                    Assert.Equal(esperado, pantalla.Tag)
                End Using
            Next
            Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM puntos_tarjeta WHERE numero_tarjeta = @n AND dni = '40404040' AND idtipotarjeta IS NOT NULL", "@n", numero)))
        Finally
            Ejecutar("DELETE FROM puntos_tarjeta WHERE numero_tarjeta = @n", "@n", numero)
        End Try
    End Sub

    <Fact>
    Public Sub ManFamiliaSunatListaLosTresNivelesConSuSecuencia()
        ' No data is made here: class 531015 at level 3, with family ROPA, segment 53 and a
        ' secuencia_categoria equal to its code as a number, is expected to be in the database
        ' already.
        Using pantalla As New Man_Familia_SUNAT
            pantalla.Show()
            Dim tb = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable)
            Dim clase = tb.Select("nivel = 3 AND codigo = '531015'")(0)
            Assert.Equal("ROPA", clase("familia_sunat"))
            Assert.Equal("53", clase("codigo_segmento"))
            Assert.Equal(531015, clase("secuencia_categoria"))
            ' Segment 53 must appear once at level 1, not once for each class under it.
            Assert.Equal(1, tb.Select("nivel = 1 AND codigo = '53'").Length)
        End Using
    End Sub

    <Fact>
    Public Sub ReporteMayoristaMuestraLosDocumentosConSaldo()
        ' A document of 250 with no movements against it, so its balance must equal its whole
        ' total.
        Dim id = Documento(250)
        Try
            Using pantalla As New ReporteMayorista
                pantalla.Show()
                Ctl(pantalla, "deFechaInicio").EditValue = New Date(2001, 5, 1)
                Ctl(pantalla, "deFechaFin").EditValue = New Date(2001, 5, 31)
                Ctl(pantalla, "btnActualizar").PerformClick()
                Dim fila = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("idtransaccion = " & id)(0)
                Assert.Equal(250D, CDec(fila("saldo")))
            End Using
        Finally
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
        End Try
    End Sub

End Class
