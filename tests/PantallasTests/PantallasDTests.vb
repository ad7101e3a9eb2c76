' Opens point-of-sale dialogs directly and sets the public fields their callers would set before
' Show. It then drives each dialog through its grabar button or update methods and checks the
' fields and tables it hands back. Tests that need data insert a throwaway customer through
' Cliente, plus that customer's vouchers or discounts. A Finally block deletes those rows,
' children before the persona row they point at.
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>Point-of-sale screens that the quick sale opens and nobody declared (VentaRapidaVale,
''' DetalleDescuentoCliente), opened as their callers open them, on a customer the test makes.</summary>
Public Class PantallasDTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Entorno.Iniciar runs before every one of them.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Inserts a persona named CLIENTE VALES with identity type '02' and the given number, and
    ''' returns the idpersona that the INSERT's RETURNING clause gives back. Callers delete that row
    ''' themselves.
    ''' </summary>
    Private Shared Function Cliente(dni As String) As Integer
        Return CInt(Ejecutar("INSERT INTO persona (persona, tipo_identidad, numero_identidad) VALUES ('CLIENTE VALES', '02', @d) RETURNING idpersona", "@d", dni))
    End Function

    <Fact>
    Public Sub VentaRapidaValeAplicaLosValesMarcadosHastaElImporte()
        ' Mod binds tighter than +, so this gives 70000000 to 79999998. For example, Ticks Mod
        ' 9999999 = 1234 gives 70001234, which keeps repeated runs from clashing on the identity
        ' number.
        Dim dni = CStr(70000000 + Now.Ticks Mod 9999999)
        Dim id = Cliente(dni)
        Try
            ' Two automatic vouchers of 30 and 50; a hand-issued one and an expired one are not offered.
            Ejecutar("INSERT INTO vales_consumo (numero_vale, idpersona, importe, flag_automatico, fecha_emision, fecha_caducidad) VALUES " &
                     "('PD1', @p, 30, 'S', @e, @c), ('PD2', @p, 50, 'S', @e, @c), ('PD3', @p, 40, 'N', @e, @c), ('PD4', @p, 40, 'S', @e, @e)",
                     "@p", id, "@e", Today.AddDays(-5), "@c", Today.AddDays(5))
            ' The assertion right after Show expects the offered vouchers already in
            ' TBValesAplicados, so these fields must be set before Show.
            Using pantalla As New VentaRapidaVale
                pantalla.FlagInicio = "S"
                pantalla.idPersona = id
                pantalla.importe_documento = 60
                pantalla.TBValesAplicados = New DataTable
                pantalla.Show()
                Assert.Equal("PD1,PD2", String.Join(",", pantalla.TBValesAplicados.Rows.Cast(Of DataRow).Select(Function(r) r("numero_vale"))))
                ' Ticks every offered voucher in the ok column, as the user would in the grid.
                For Each r As DataRow In pantalla.TBValesAplicados.Rows
                    r("ok") = True
                Next
                Ctl(pantalla, "btnGrabar").PerformClick()

                ' Grabar leaves Tag as "1". The vouchers total 30 + 50 = 80, more than the sale's
                ' 60, so total_vale stops at 60. PD1 applies its full 30 and PD2 only the
                ' remaining 30 of its 50.
                Assert.Equal("1", pantalla.Tag)
                Assert.Equal(60D, pantalla.total_vale)
                Assert.Equal("30,30", String.Join(",", pantalla.TBValesAplicados.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("por_aplicar")).ToString("0"))))
            End Using
            ' The Ecuador sale passes the identity number instead of the code.
            Using pantalla As New VentaRapidaVale With {.FlagInicio = "S", .idPersona = dni, .importe_documento = 10}
                ' The same two vouchers must come back when the customer is found by the identity
                ' number string rather than by the id.
                pantalla.Show()
                Assert.Equal(2, pantalla.TBValesAplicados.Rows.Count)
            End Using
        Finally
            ' Vouchers go first, since they reference the persona deleted next.
            Ejecutar("DELETE FROM vales_consumo WHERE idpersona = @p", "@p", id)
            Ejecutar("DELETE FROM persona WHERE idpersona = @p", "@p", id)
        End Try
    End Sub

    <Fact>
    Public Sub FormaPagoDeLaVentaLocalDevuelveElPagoYElVuelto()
        ' As VentaRapidaRetailEditLocal.Forma_Pago_Venta opens it (that caller now names VentaRapidaRetailFormaPago).
        Using pantalla As New VentaRapidaRetailFormaPago
            pantalla.Cambiar_FPV = False
            pantalla.Flag_Venta_Rapida = False
            pantalla.S_Total = 118
            pantalla.Tipo_Cambio = 3.75D
            pantalla.D_Total = 118 / 3.75D
            pantalla.Codigo_Auxiliar = 3
            pantalla.Estado_Caja = True
            pantalla.Personal_Codigo = 0
            ' Tabla_FPV is the table the screen writes its payment rows into. Here it comes from
            ' the local movements listing, called with zero and minimum-date arguments.
            pantalla.Tabla_FPV = TelviZo.BusinessLogic.DocumentoVenta_BL.Listar_Todos_MovimientosLocal("2", 0, DateTime.MinValue, DateTime.MinValue)
            pantalla.PreImpreso = False
            pantalla.TBTarjeta = New DataTable
            pantalla.Show()
            ' Cash typed and Enter, as txtImporte_KeyDown does.
            pantalla.EfectivoSoles_Actualizar(150)
            ' Registering 150 in cash and then revalidating the panel are the two steps the key
            ' handler runs on Enter.
            pantalla.Validar_Panel_Cobranza()
            Ctl(pantalla, "btnGrabar").PerformClick()

            Assert.True(pantalla.Tag = "1")
            Assert.Equal(150D, pantalla.SPago)
            ' 150 paid on a 118 sale leaves 32 change. The change is written as a second row with
            ' form 000 and -32, so the two rows sum to the 118 sale.
            Assert.Equal(32D, pantalla.SCambio)
            Assert.Equal("001 150|000 -32", String.Join("|", pantalla.Tabla_FPV.Rows.Cast(Of DataRow).Select(Function(r) r("codigo_forma_pagoventa") & " " & CDec(r("importe_total")).ToString("0"))))
        End Using
    End Sub

    <Fact>
    Public Sub DetalleDescuentoClienteMuestraLosDescuentosPorMarcaYLasExcepciones()
        ' The same tick-based scheme gives 80000000 to 89999998, so it cannot collide with the
        ' voucher test's numbers.
        Dim id = Cliente(CStr(80000000 + Now.Ticks Mod 9999999))
        Try
            ' A general 7 percent by store, a 15 percent for brand 1, and one item exclusion. The
            ' assertion expects the brand's 15 to appear instead of the general 7.
            Ejecutar("INSERT INTO descuento_preferencial (idpersona, porc_descuento, flag_por_tienda) VALUES (@p, 7, 'S')", "@p", id)
            Ejecutar("INSERT INTO descuento_preferencial_marca (idpersona, codigo_marca, porc_descuento) VALUES (@p, 1, 15)", "@p", id)
            Ejecutar("INSERT INTO descuento_preferencial_item (idpersona, idcaracteristica, iditem) VALUES (@p, 17, 1)", "@p", id)
            Using pantalla As New DetalleDescuentoCliente
                pantalla.IdPersona = id
                pantalla.Show()
                ' Each grid row is read as its non-null columns joined by spaces, so a missing
                ' category or item simply drops out of the string.
                Dim tb = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable)
                ' By store: the brand's percentage, not the general one.
                Assert.Equal("MARCA TELVIZO 15|EXCLUIDO COLOR AZUL 0", String.Join("|", tb.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ",
                    {r("tipo"), r("marca"), r("categoria"), r("caracteristica"), r("item"), CDec(r("porc_descuento")).ToString("0")}.Where(Function(v) Not IsDBNull(v))))))
            End Using
        Finally
            ' Deletes the item and brand discounts first, then the general discount, and finally
            ' the persona they all reference.
            For Each t In {"descuento_preferencial_item", "descuento_preferencial_marca", "descuento_preferencial", "persona"}
                Ejecutar("DELETE FROM " & t & " WHERE idpersona = @p", "@p", id)
            Next
        End Try
    End Sub

End Class
