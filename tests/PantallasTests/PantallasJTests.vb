' Opens two point-of-sale screens in a shown form and checks their state. One test checks the
' quick sale's payment option after startup. The other ticks the first cell of a voucher grid and
' commits it the way a user edit would, then reads back the applied amount in the bound table and
' the screen's total.
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>The POS quick sale opens (its designer's settings raise no change events) and the voucher screen's Aplicar
''' column is a checkbox the user ticks.</summary>
Public Class PantallasJTests

    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so Entorno.Iniciar runs before each test.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub VentaRapidaRetailAbrePagandoConPuntos()
        Using pantalla As New VentaRapidaRetail
            pantalla.Show()
            Application.DoEvents()
            Assert.True(pantalla.Visible)
            Assert.Equal("P", Ctl(pantalla, "rgPagaCon").EditValue)
        End Using
    End Sub

    <Fact>
    Public Sub VentaRapidaValeMarcarAplicarGastaElVale()
        Dim vales As New DataTable
        vales.Columns.Add("numero_vale", GetType(String))
        vales.Columns.Add("fecha_caducidad", GetType(Date))
        vales.Columns.Add("importe", GetType(Decimal))
        vales.Columns.Add("porc_vale", GetType(Decimal))
        vales.Columns.Add("ok", GetType(Boolean))
        vales.Columns.Add("por_aplicar", GetType(Decimal))
        vales.Rows.Add("V-1", Now.Date.AddDays(30), 80D, 0D, False, 0D)
        ' The initializer sets FlagInicio, importe_documento and TBValesAplicados before Show, so
        ' they are already in place when the form loads.
        Using pantalla As New VentaRapidaVale With {.FlagInicio = "N", .importe_documento = 50D, .TBValesAplicados = vales}
            pantalla.Show()
            Application.DoEvents()
            Dim tabla = DirectCast(Ctl(pantalla, "GridControl1"), Control).Controls.OfType(Of DataGridView)().Single()
            Dim celda = DirectCast(tabla.Rows(0).Cells(0), DataGridViewCheckBoxCell)
            ' The user ticks the checkbox and leaves the cell.
            tabla.CurrentCell = celda
            tabla.BeginEdit(True)
            celda.EditingCellFormattedValue = True
            tabla.EndEdit()
            Assert.True(vales.Rows(0)("ok"))
            ' The voucher holds 80 but the document comes to 50, so only 50 of it is applied, and
            ' that 50 also becomes the screen's total.
            Assert.Equal(50D, vales.Rows(0)("por_aplicar"))
            Assert.Equal(50D, pantalla.total_vale)
        End Using
    End Sub

End Class
