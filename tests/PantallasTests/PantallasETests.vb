' Opens the POS search dialogs and the gift card list the way their callers do, then checks what
' they return. Each dialog test seeds its own rows with random numbers and passes the dialog to
' Elegir. Elegir shows the dialog modally and uses a UI timer to run the search, collect the
' listed values, focus the target row and accept. The assertions then read the dialog's Tag and
' the properties its caller uses. The GiftCard test reads the grid's DataTable directly and
' removes its cards in a Finally block.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>The credit-note searches and the gift-card search of the POS, opened as their callers open them
''' (FacturaBoletaNotaCreditoLocal/Remoto, VentaRapidaGiftCardRemoto), a row picked as the cashier does; the list of gift cards (GiftCard).</summary>
Public Class PantallasETests

    Public Sub New()
        ' xUnit builds a new instance for every Fact, so the environment is set up again before
        ' each test.
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub NotaCreditoLocal_lista_notas_de_credito_y_devuelve_la_elegida()
        Dim numero = NuevoDocumento("003")
        Dim frm As New NotaCreditoLocal
        Dim codigos As New List(Of String)
        ' Elegir returns only after the dialog has closed, so every assertion below sees the
        ' dialog's final state.
        Elegir(frm, "GridControl1", "codigo_documento", "numero_documento", numero, codigos, Sub() frm.Buscar(), Sub() frm.Aceptar())
        ' The tests treat a Tag of "1" as the mark of an accepted choice.
        Assert.Equal("1", frm.Tag)
        ' Assert.All also passes on an empty list; the lines after it catch a search that listed
        ' nothing.
        Assert.All(codigos, Sub(c) Assert.Equal("003", c))
        Assert.Equal("003", frm.Codigo_Documento)
        Assert.Equal(CStr(numero), frm.Documento)
        Assert.Equal("S", frm.FlagDocManual)
    End Sub

    <Fact>
    Public Sub NotaCreditoRemoto_lista_notas_de_credito_de_la_central_y_devuelve_la_elegida()
        Dim numero = NuevoDocumento("003")
        Dim frm As New NotaCreditoRemoto
        ' The remote dialog reads from the central connection named in appSettings, not from the
        ' local database.
        frm.Con = ConfigurationManager.AppSettings("conexion_central")
        Dim codigos As New List(Of String)
        Elegir(frm, "GridControl1", "codigo_documento", "numero_documento", numero, codigos, Sub() frm.Buscar(), Sub() frm.Aceptar())
        Assert.Equal("1", frm.Tag)
        Assert.All(codigos, Sub(c) Assert.Equal("003", c))
        ' Series 7 is the one NuevoDocumento writes.
        Assert.Equal(7, frm.Numero_Serie)
        Assert.Equal(numero, frm.Numero_Documento)
        Assert.Equal("003", frm.Codigo_Documento)
        Assert.Equal("S", frm.FlagDocManual)
    End Sub

    <Fact>
    Public Sub GiftCardRemotoEdit_busca_solo_tarjetas_con_saldo_y_devuelve_la_elegida()
        ' Random.Next excludes its upper bound, so the suffix has exactly 8 digits, for example
        ' "GC12345678".
        Dim tarjeta = "GC" & New Random().Next(10000000, 99999999).ToString()
        ' Both cards start with tarjeta, so a text search for tarjeta matches both, and only the
        ' balance can tell them apart.
        For Each t In {tarjeta, tarjeta & "X"}
            Assert.True(Gift_Pos_BL.Nuevo(New Gift_Pos_BE With {.Gift_Card = t, .Nombre = "BENEFICIARIO", .Importe = 50, .Codigo_Moneda = "01"}, 0, Nothing))
        Next
        ' A movement of 50 with factor -1 offsets the X card's 50, so only the plain card should
        ' still carry a balance.
        Gift_Card_Sede_Central_BL.Nuevo_Detalle(New Gift_Card_Sede_Central_BE With {.Gift_Card = tarjeta & "X", .Detalles = New List(Of Gift_Card_Sede_Central_BE.DetalleBE) From {
            New Gift_Card_Sede_Central_BE.DetalleBE With {.Importe = 50, .Factor = -1}}}, True)
        Dim frm As New VentaRapidaGiftCardRemotoEdit
        Dim listadas As New List(Of String)
        Elegir(frm, "gcPrincipal", "gift_card", "gift_card", tarjeta, listadas,
               Sub()
                   CType(frm.Controls.Find("txtBuscar", True)(0), DevExpress.XtraEditors.TextEdit).EditValue = tarjeta
                   frm.Buscar()
               End Sub, Sub() frm.Aceptar())
        ' Exactly one value listed: the card with a balance, and not its spent twin.
        Assert.Equal({tarjeta}, listadas)
        Assert.Equal("1", frm.Tag)
        Assert.Equal(tarjeta, frm.Gift_Card)
    End Sub

    ''' <summary>Gift Card: Buscar lists the cards created between the dates chosen (it listed every card, whatever the dates).</summary>
    <Fact>
    Public Sub GiftCardListaLasTarjetasDeLasFechasElegidas()
        Dim tarjeta = "GC" & New Random().Next(10000000, 99999999).ToString()
        For Each t In {tarjeta, tarjeta & "X"}   ' created in January, and in March
            Ejecutar("INSERT INTO gift_card (gift_card, nombre, fecha_creacion) VALUES (@g, 'BENEFICIARIO', @f)", "@g", t, "@f", New Date(2020, If(t = tarjeta, 1, 3), 15, 10, 0, 0))
        Next
        Try
            Using pantalla As New GiftCard
                pantalla.Show()
                ' Wait for the first load to finish, so it cannot overwrite the rows of the search
                ' made below.
                Terminado(Ctl(pantalla, "hiloDatos"))
                Ctl(pantalla, "deFechaInicio").EditValue = New Date(2020, 1, 1)
                Ctl(pantalla, "deFechaFin").EditValue = New Date(2020, 1, 31)
                Ctl(pantalla, "btnBuscar").PerformClick()
                Terminado(Ctl(pantalla, "hiloDatos"))
                Dim filas = CType(Ctl(pantalla, "gcPrincipal").DataSource, DataTable).Rows.Cast(Of DataRow)
                ' The table may hold cards from other runs; only those with this run's prefix are
                ' compared, and the March card must not appear.
                Assert.Equal({tarjeta}, filas.Select(Function(f) CStr(f("gift_card"))).Where(Function(g) g.StartsWith(tarjeta)))
            End Using
        Finally
            Ejecutar("DELETE FROM gift_card WHERE gift_card IN (@g, @x)", "@g", tarjeta, "@x", tarjeta & "X")
        End Try
    End Sub

    ''' <summary>A manual document of the type, series 7, dated now, with balance; its number.</summary>
    Private Shared Function NuevoDocumento(codigo As String) As Integer
        ' A six-digit number, padded to seven in the document text, for example 123456 gives
        ' "007-0123456".
        Dim numero = New Random().Next(100000, 999999)
        Ejecutar("INSERT INTO cabecera_documento (codigo_documento, numero_serie, numero_documento, documento, " &
                 "fecha_documento, importe_total, tipo_cambio, codigo_estado, flag_docmanual) VALUES (@c, 7, @n, @d, CURRENT_TIMESTAMP, 50, 3.75, '09', 'S')",
                 "@c", codigo, "@n", numero, "@d", "007-" & numero.ToString("0000000"))
        Return numero
    End Function

    ''' <summary>Shows the dialog modally; once it is up runs buscar, waits for the grid's rows, keeps their values of
    ''' listar, focuses the row whose campo is valor and runs aceptar (the dialog is closed after 30 s regardless).</summary>
    Private Shared Sub Elegir(frm As Form, grid As String, listar As String, campo As String, valor As Object, listados As List(Of String), buscar As Action, aceptar As Action)
        ' paso 0 means buscar has not run yet; 1 means the test is waiting for the grid's rows.
        Dim paso = 0
        Dim hasta = Now.AddSeconds(30)
        ' A Windows Forms timer ticks on the UI thread, so its handler runs while ShowDialog is
        ' pumping messages.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                ' The first ticks can come before the dialog is shown.
                If Not frm.Visible Then Return
                Dim v = CType(CType(frm.Controls.Find(grid, True)(0), GridControl).MainView, GridView)
                If paso = 0 Then
                    paso = 1
                    buscar()
                ElseIf v.GridControl.DataSource IsNot Nothing Then
                    ' The timer stops first so that no tick can run again while aceptar is
                    ' working.
                    t.Stop()
                    For h = 0 To v.RowCount - 1
                        listados.Add(CStr(v.GetRowCellValue(h, listar)))
                        ' Both sides are compared as strings because valor may be an Integer.
                        If CStr(v.GetRowCellValue(h, campo)) = CStr(valor) Then v.FocusedRowHandle = h
                    Next
                    aceptar()
                    ' If aceptar left the dialog open, closing it lets ShowDialog return.
                    If frm.Visible Then frm.Close()
                ElseIf Now > hasta Then
                    t.Stop()
                    frm.Close()
                End If
            End Sub
        t.Start()
        frm.ShowDialog()
        ' Stops the timer in case the dialog closed some other way.
        t.Stop()
    End Sub

End Class
