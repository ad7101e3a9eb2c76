' Drives three edit screens and one list the way their callers do. Members are set before Show,
' values are put into controls through Ctl, buttons are pressed, then the screen's Tag, its
' returned members and the rows read with Ejecutar are checked. Where a test tries a save both
' ways, the accepted one must give Tag "1" and the refused one "0" with nothing written. Rows the
' tests make are deleted in Finally; the product ProductosVarios uses is read from data already in
' the database. The list reads on its hiloDatos worker, so Terminado runs before each check of its
' grid.
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>The screens that their callers open and nobody declared (ProductosVarios, LiquidacionesEdit,
''' Tran_Documento_Cancelacion), opened as their callers open them, on data the test makes.</summary>
Public Class PantallasBTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>ParteEdit's "Agregar Varios" on an entry (document 007: no stock check): the product found, with the
    ''' columns ParteEdit copies, and the quantity come back; Salir ends the caller's loop.</summary>
    <Fact>
    Public Sub ProductosVariosDevuelveLosProductosYLaCantidadComoLosLeeParteEdit()
        ' An empty TBdet: none of the caller's lines exist yet.
        Dim tb As New DataTable
        Using pantalla As New ProductosVarios
            pantalla.AgregarVarios = True
            pantalla.idalmacen = 1
            pantalla.NoValidaStock = True
            pantalla.flag_cantidad_cero = "N"
            pantalla.TBdet = tb
            pantalla.Show()
            ' The code is set straight on the search control. 1000100001 must already exist in the
            ' database, with the name asserted below.
            Ctl(pantalla, "busGeneral").Codigo = "1000100001"
            Ctl(pantalla, "txtCantidad").EditValue = 3
            Ctl(pantalla, "btnGrabar").PerformClick()

            Assert.Equal("1", pantalla.Tag)
            Assert.True(pantalla.AgregarVarios)
            ' The quantity typed comes back through cantidad, and Filas must hold exactly one row
            ' for the one product chosen.
            Assert.Equal(3D, pantalla.cantidad)
            Dim fila = Assert.Single(pantalla.Filas)
            Assert.Equal("JEAN CLASICO AZUL 30", fila("producto"))
            For Each c In {"codigo_producto_conversion", "codigo_unimed", "codigo_barras", "flag_inafecto", "idmaquinaria", "cuenta_consumo", "cuenta_costo", "flag_no_kardex"}
                ' Only the presence of each column is checked, not its value; the column name is
                ' the assertion's message when it fails.
                Assert.True(fila.Table.Columns.Contains(c), c)
            Next
        End Using
        ' A fresh screen with nothing chosen: Salir alone must give Tag "0" and clear
        ' AgregarVarios.
        Using pantalla As New ProductosVarios
            pantalla.AgregarVarios = True
            pantalla.Show()
            Ctl(pantalla, "btnSalir").PerformClick()
            Assert.Equal("0", pantalla.Tag)
            Assert.False(pantalla.AgregarVarios)
        End Using
    End Sub

    ''' <summary>An exit (stock checked, flag_salidaSinStock "N") of a product without stock in the warehouse is refused.</summary>
    <Fact>
    Public Sub ProductosVariosRechazaUnaSalidaSinStock()
        Using pantalla As New ProductosVarios
            pantalla.AgregarVarios = True
            ' NoValidaStock is left unset, so stock is checked, and no quantity is typed. The test
            ' expects product 1000100001 to have no stock in warehouse 987654.
            pantalla.idalmacen = 987654
            pantalla.flag_cantidad_cero = "N"
            pantalla.Show()
            Ctl(pantalla, "busGeneral").Codigo = "1000100001"
            Ctl(pantalla, "btnGrabar").PerformClick()
            Assert.Equal("0", pantalla.Tag)
            ' A refused save leaves Filas as Nothing, so no rows go back to the caller at all.
            Assert.Null(pantalla.Filas)
        End Using
    End Sub

    ''' <summary>Liquidaciones' Nuevo then Editar: the period is saved, numbered, and read back for editing; the list shows it for the dates of its month only.</summary>
    <Fact>
    Public Sub LiquidacionesEditGrabaYLuegoEditaElPeriodo()
        ' Stays 0 until the first save returns the new id; the Finally deletes by whatever it
        ' holds.
        Dim id As Integer
        Try
            Using pantalla As New LiquidacionesEdit
                pantalla.Show()
                Ctl(pantalla, "txtDescripcion").EditValue = "LIQ PRUEBA"
                Ctl(pantalla, "txtAbreviado").EditValue = "LP"
                Ctl(pantalla, "deFechaInicio").EditValue = New Date(2001, 5, 1)
                Ctl(pantalla, "deFechaFin").EditValue = New Date(2001, 5, 31)
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
                ' Id is read after the save, and the period must by then have a numero greater
                ' than 0.
                id = pantalla.Id
            End Using
            Assert.True(CInt(Ejecutar("SELECT numero FROM liquidacion_consignacion WHERE idliquidacion = @id", "@id", id)) > 0)
            Using pantalla As New LiquidacionesEdit
                ' Setting Id before Show makes the screen load that period, which the description
                ' read back proves.
                pantalla.Id = id
                pantalla.Show()
                Assert.Equal("LIQ PRUEBA", Ctl(pantalla, "txtDescripcion").EditValue)
                Ctl(pantalla, "txtDescripcion").EditValue = "LIQ MAYO"
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            Assert.Equal("LIQ MAYO", Ejecutar("SELECT descripcion FROM liquidacion_consignacion WHERE idliquidacion = @id", "@id", id))
            Using lista As New Liquidaciones
                lista.Show()
                ' Waits for the load started by Show before the dates change, so each check below
                ' reads the result of the range set just before it.
                Terminado(Ctl(lista, "hiloDatos"))
                For Each mes In {5, 6}
                    Ctl(lista, "deFechaInicio").EditValue = New Date(2001, mes, 1)
                    Ctl(lista, "deFechaFin").EditValue = New Date(2001, mes, 30)
                    lista.actualizar()
                    Terminado(Ctl(lista, "hiloDatos"))
                    ' With May 1–30 the list must hold the period exactly once. With June 1–30 it
                    ' must not, since the period runs 1–31 May.
                    Assert.Equal(mes = 5, DirectCast(Ctl(lista, "gcPrincipal").DataSource, DataTable).Select("idliquidacion = " & id).Length = 1)
                Next
            End Using
        Finally
            Ejecutar("DELETE FROM liquidacion_consignacion WHERE idliquidacion = @id", "@id", id)
        End Try
    End Sub

    <Fact>
    Public Sub LiquidacionesEditNoModificaUnaLiquidacionFacturada()
        ' A period inserted with flag_facturado 'S'. Saving an edit of it must be refused and
        ' leave the description as inserted.
        Dim id = CInt(Ejecutar("INSERT INTO liquidacion_consignacion (descripcion, fecha_inicio, fecha_fin, flag_facturado) VALUES ('FACTURADA', @f, @f, 'S') RETURNING idliquidacion",
                               "@f", New Date(2001, 5, 1)))
        Try
            Using pantalla As New LiquidacionesEdit
                pantalla.Id = id
                pantalla.Show()
                Ctl(pantalla, "txtDescripcion").EditValue = "OTRA"
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("0", pantalla.Tag)
            End Using
            Assert.Equal("FACTURADA", Ejecutar("SELECT descripcion FROM liquidacion_consignacion WHERE idliquidacion = @id", "@id", id))
        Finally
            Ejecutar("DELETE FROM liquidacion_consignacion WHERE idliquidacion = @id", "@id", id)
        End Try
    End Sub

    ''' <summary>Cancelación of a document of 1000 from the receivables: 400 is collected and leaves 600; 700 more is refused.</summary>
    <Fact>
    Public Sub TranDocumentoCancelacionCobraHastaElSaldo()
        ' A total of 1000 with no movements yet, so the balance shown starts at the whole total.
        Dim id = CInt(Ejecutar("INSERT INTO cabecera_documento (idempresa, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, nombre, importe_total, " &
                               "codigo_moneda, tipo_cambio, codigo_estado, flag_pos) VALUES (1, '01', 1, 89, 'F001-89', @f, 'CLIENTE PRUEBA', 1000, '01', 3.5, '01', 'N') RETURNING idtransaccion",
                               "@f", New Date(2001, 5, 10)))
        Try
            Using pantalla As New Tran_Documento_Cancelacion
                pantalla.IdRegistro = id
                pantalla.Show()
                Assert.Equal(1000D, CDec(Ctl(pantalla, "txtSaldo").EditValue))
                ' 400 fits within 1000 and is accepted, leaving 1000 − 400 = 600. Then 700 is more
                ' than 600 and must be refused.
                Ctl(pantalla, "txtImporte").EditValue = 400
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal(600D, CDec(Ctl(pantalla, "txtSaldo").EditValue))
                Ctl(pantalla, "txtImporte").EditValue = 700
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            ' Movements in state '05' are left out of the sum, which must equal the 400 accepted;
            ' the refused 700 must have added nothing.
            Assert.Equal(400D, CDec(Ejecutar("SELECT SUM(importe_mn) FROM movimiento_documento WHERE idtransaccion = @id AND codigo_estado <> '05'", "@id", id)))
        Finally
            Ejecutar("DELETE FROM movimiento_documento WHERE idtransaccion = @id", "@id", id)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
        End Try
    End Sub

End Class
