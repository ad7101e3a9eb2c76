Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class MenuPrincipalTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub ElMenuTieneCadaModuloYAbreUnaPantallaPorSuFormulario()
        Dim filas As List(Of Menu_BE) = Menu_BL.Listar()
        Using principal As New Principal
            Dim modulos = filas.Where(Function(m) m.IdPadre = 0).Select(Function(m) m.Menu).ToList()
            Assert.Equal(modulos, principal.MenuPrincipal.Items.Cast(Of ToolStripMenuItem).Select(Function(i) i.Text).ToList())
            principal.Show()
            For Each formulario In {"Clientes", "Tran_Orden_Compra", "AnalisisVentas"}
                Dim pantalla As Form = principal.Abrir(filas.First(Function(m) m.Formulario = formulario))
                Assert.Equal(formulario, pantalla.GetType().Name)
                Assert.Same(principal, pantalla.MdiParent)
                Assert.Contains(pantalla, principal.MdiChildren)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UnaFilaDaALaPantallaLoQueSuLlamadorLeDaria()
        Dim filas As List(Of Menu_BE) = Menu_BL.Listar()
        Using principal As New Principal
            principal.Show()
            Dim cambio As TipoCambioEdit = principal.Abrir(filas.First(Function(m) m.Formulario = "TipoCambioEdit"))
            Assert.True(cambio.Nuevo)
            Dim vendedor As Form = principal.Abrir(filas.First(Function(m) m.Formulario = "VendedorEdit"))
            ' Its zones are loaded: the list a new salesperson's zone is chosen from.
            Dim zona As Object = vendedor.Controls.Find("cbZona", True).Single()
            Assert.NotNull(zona.Properties.DataSource)
        End Using
    End Sub

    <Fact>
    Public Sub UnaTomaDeInventarioSeEligeDeLaListaYLaPantallaLaCarga()
        Ejecutar("INSERT INTO toma_inventario (codigo_inventario, codigo_almacen, fecha, glosa, codigo_estado) VALUES (9901, '7', @f, 'CONTEO MENU', '01')", "@f", Now.Date)
        Try
            Using principal As New Principal
                principal.Show()
                Dim toma As InventarioEdit = AbrirEligiendo(principal, "InventarioEdit", "Aceptar",
                    Sub(vista)
                        For i = 0 To vista.RowCount - 1
                            If CInt(vista.GetDataRow(i)("id_registro")) = 9901 Then vista.FocusedRowHandle = i
                        Next
                    End Sub)
                Assert.Equal(9901, toma.Id_Registro)
                Assert.Equal(7, toma.Codigo_Almacen)
            End Using
        Finally
            Ejecutar("DELETE FROM toma_inventario WHERE codigo_inventario = 9901")
        End Try
    End Sub

    ''' <summary>The replenishment local that the menu's row opens (ReposicionesTipoEdit) is a new one, which Grabar saves.</summary>
    <Fact>
    Public Sub UnLocalDeReposicionDelMenuSeGrabaComoNuevo()
        Dim local = "LOCAL MENU " & Now.Ticks
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As ReposicionesTipoEdit = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "ReposicionesTipoEdit"))
                CObj(pantalla.Controls.Find("txtLocal", True).Single()).EditValue = local
                CObj(pantalla.Controls.Find("cboAlmacen", True).Single()).Codigo = "1"
                CObj(pantalla.Controls.Find("txtPrioridad", True).Single()).EditValue = 3
                pantalla.Grabar()
            End Using
            ' its notice is closed, as the user would, so that it is not left over the next screen
            For Each aviso In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Nuevo Registro").ToList()
                aviso.Close()
            Next
            Assert.Equal(1, ReposicionesLocal_BL.Listar_Todos("a.local = '" & local & "' AND a.prioridad = 3 AND a.idalmacen = 1").Rows.Count)
        Finally
            Ejecutar("DELETE FROM reposicion_local WHERE local = @l", "@l", local)
        End Try
    End Sub

    ''' <summary>Saldo Inicial del Producto (220) asks for a saved balance or a new one (Nuevo), opens beside Saldos Iniciales (219), and a new one
    ''' has its warehouses to choose.</summary>
    <Fact>
    Public Sub UnSaldoInicialNuevoSeAbreJuntoALaAperturaConSusAlmacenes()
        Using principal As New Principal
            principal.Show()
            principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "AperturarSaldosIniciales"))
            Dim saldo As Form = AbrirEligiendo(principal, "SaldosInicialesEdit", "Nuevo")
            Assert.Contains(saldo, principal.MdiChildren)
            Assert.NotNull(CObj(saldo.Controls.Find("cbAlmacen", True).Single()).Properties.DataSource)
        End Using
    End Sub

    ''' <summary>Parámetros Tributarios (412): Nuevo opens the period's editor (SysParametrosEdit), not another copy of the list.</summary>
    <Fact>
    Public Sub NuevoDeParametrosTributariosAbreSuEditor()
        Dim abiertos As New List(Of String)
        Using principal As New Principal, reloj As New Timer With {.Interval = 300}
            principal.Show()
            Dim lista As Form = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "SysParametros"))
            AddHandler reloj.Tick,
                Sub()
                    Dim dialogo = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                    If dialogo Is Nothing Then Return
                    abiertos.Add(dialogo.GetType().Name)
                    dialogo.Close()
                End Sub
            Dim limite = Now.AddSeconds(60)
            Do Until Boton(lista, "btnNuevo").Enabled OrElse Now > limite   ' the list has loaded
                Application.DoEvents()
            Loop
            reloj.Start()
            Boton(lista, "btnNuevo").PerformClick()
            reloj.Stop()
            Assert.Equal({"SysParametrosEdit"}, abiertos)
        End Using
    End Sub

    ''' <summary>Tipo Despacho (224) from its menu row, where no screen is handed to it: Aceptar on the option chosen opens nothing and does not fail.</summary>
    <Fact>
    Public Sub TipoDespachoSinPantallaElegidaNoFallaAlAceptar()
        Using principal As New Principal
            principal.Show()
            Dim tipo As Form = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "TipoDespacho"))
            Boton(tipo, "btnAceptar").PerformClick()
            Assert.False(tipo.IsDisposed)
        End Using
    End Sub

    ''' <summary>The screen's bar button of the name.</summary>
    Private Function Boton(pantalla As Form, nombre As String) As Object
        Return pantalla.GetType().GetProperty(nombre, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(pantalla)
    End Function

    ''' <summary>Opens the screen of the menu row of the form, answering the list it asks for (Principal.Elegir): the action on the list's
    ''' grid view, then the button.</summary>
    Private Function AbrirEligiendo(principal As Principal, formulario As String, boton As String, Optional elegir As Action(Of Object) = Nothing) As Form
        Using reloj As New Timer With {.Interval = 300}
            AddHandler reloj.Tick,
                Sub()
                    Dim lista = Application.OpenForms.OfType(Of DevExpress.XtraEditors.XtraForm).FirstOrDefault(Function(f) f.Modal)
                    If lista Is Nothing Then Return
                    reloj.Stop()
                    elegir?.Invoke(lista.Controls.OfType(Of DevExpress.XtraGrid.GridControl).Single().MainView)
                    lista.Controls.OfType(Of FlowLayoutPanel).Single().Controls.OfType(Of DevExpress.XtraEditors.SimpleButton).Single(Function(b) b.Text = boton).PerformClick()
                End Sub
            reloj.Start()
            Return principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
        End Using
    End Function

    ''' <summary>Runs the statement on the program's connection; values come in name/value pairs.</summary>
    Private Sub Ejecutar(sql As String, ParamArray valores() As Object)
        Using cn As New SqlConnection(General.Conexion()), cmd As New SqlCommand(sql, cn)
            For i = 0 To valores.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(valores(i)), valores(i + 1))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub CadaFilaDelMenuSeAlcanzaEnLaPantalla()
        Dim filas As List(Of Menu_BE) = Menu_BL.Listar()
        Dim pantalla As Rectangle = Screen.PrimaryScreen.Bounds
        Dim alcanzadas As New List(Of Menu_BE)
        Using principal As New Principal
            principal.Show()
            Application.DoEvents()
            Assert.True(pantalla.Contains(principal.RectangleToScreen(principal.MenuPrincipal.Bounds)))
            For Each modulo As ToolStripMenuItem In principal.MenuPrincipal.Items
                Assert.True(principal.MenuPrincipal.ClientRectangle.Contains(modulo.Bounds) AndAlso modulo.Placement = ToolStripItemPlacement.Main, modulo.Text)
                Desplegar(modulo, pantalla, alcanzadas)
            Next
        End Using
        Assert.Equal(filas.Where(Function(m) m.IdPadre <> 0).Select(Function(m) m.IdMenu).OrderBy(Function(i) i), alcanzadas.Select(Function(m) m.IdMenu).OrderBy(Function(i) i))
    End Sub

    ''' <summary>Opens the item's drop-down, which must lie on the screen, and gathers its rows and those of its "Más ..." entries.</summary>
    Private Sub Desplegar(item As ToolStripMenuItem, pantalla As Rectangle, alcanzadas As List(Of Menu_BE))
        item.ShowDropDown()
        Application.DoEvents()
        Assert.True(pantalla.Contains(item.DropDown.Bounds), item.Text & " " & item.DropDown.Bounds.ToString())
        For Each hijo As ToolStripMenuItem In item.DropDownItems
            If hijo.Tag Is Nothing Then Desplegar(hijo, pantalla, alcanzadas) Else alcanzadas.Add(CType(hijo.Tag, Menu_BE))
        Next
        item.HideDropDown()
    End Sub

    <Fact>
    Public Sub UnErrorQueUnaPantallaDejaPasarSeMuestraYElProgramaSigue()
        Dim pasos As New List(Of String)
        Dim reloj As New Timer With {.Interval = 300}
        AddHandler reloj.Tick,
            Sub()
                Dim principal = Application.OpenForms.OfType(Of Principal).Single()
                Dim aviso = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not TypeOf f Is Principal)
                Select Case pasos.Count
                    Case 0
                        ' A screen whose handler throws while the window's messages are dispatched.
                        pasos.Add("error")
                        Dim falla As New Panel With {.Dock = DockStyle.Fill}
                        AddHandler falla.Paint, Sub() Throw New InvalidOperationException("Falla de prueba")
                        principal.Controls.Add(falla)
                    Case 1
                        pasos.Add(If(aviso Is Nothing, "sin aviso", Textos(aviso)))
                        For Each falla In principal.Controls.OfType(Of Panel).ToList()
                            principal.Controls.Remove(falla)
                        Next
                        aviso?.Close()
                    Case Else
                        reloj.Stop()
                        pasos.Add(If(principal.IsDisposed, "cerrado", "sigue"))
                        principal.Close()
                End Select
            End Sub
        reloj.Start()
        Arranque.Main()
        reloj.Dispose()
        Assert.Equal(3, pasos.Count)
        Assert.Contains("Error Falla de prueba", pasos(1))
        Assert.Equal("sigue", pasos(2))
    End Sub

    ''' <summary>The message box's texts: its title and the strings it holds (it paints its message).</summary>
    Private Function Textos(aviso As Form) As String
        Return aviso.Text & " " & String.Join(" ", aviso.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).
                                                   Where(Function(c) c.FieldType Is GetType(String)).Select(Function(c) c.GetValue(aviso)))
    End Function

    ''' <summary>A dialog that fails while it is being shown (here a disposed one: Mono has disabled the other windows and
    ''' enables them only when the dialog's loop ends) leaves the main window enabled once the program is idle.</summary>
    <Fact>
    Public Sub UnDialogoQueFallaAlMostrarseNoDejaLaVentanaDesactivada()
        Using principal As New Principal
            principal.Show()
            ' On a thread of its own: Mono leaves the message loop of the thread whose dialog failed broken.
            Dim hilo As New Threading.Thread(Sub()
                                                 Dim dialogo As New Form
                                                 dialogo.Dispose()
                                                 Assert.Throws(Of ObjectDisposedException)(Sub() dialogo.ShowDialog())
                                             End Sub)
            hilo.SetApartmentState(Threading.ApartmentState.STA)
            hilo.Start()
            hilo.Join()
            Assert.False(principal.Enabled)
            ' What Application.Idle, to which Main joins it, calls.
            Arranque.Reactivar(Nothing, EventArgs.Empty)
            Assert.True(principal.Enabled)
        End Using
    End Sub

End Class
