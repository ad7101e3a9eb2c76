Imports System.Configuration
Imports System.Reflection
Imports System.Threading
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>
''' Start of the program: takes the credential from the settings, loads the states and the user's
''' accesses, and runs the main window.
''' </summary>
Public Module Arranque
    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        AjustesEscribibles.Instalar()
        General.CredencialSistema = [Enum].Parse(GetType(General.eCredencial), ConfigurationManager.AppSettings("CredencialSistema"))
        General.TB_Estados = Estado_BL.Listar_Todos()
        General.TB_Acceso = UsuarioBL.Listar_Accesos(ConfigurationManager.AppSettings("usuario_id"))
        AddHandler Application.ThreadException, AddressOf MostrarError
        AddHandler Application.Idle, AddressOf Reactivar
        Application.Run(New Principal)
        RemoveHandler Application.Idle, AddressOf Reactivar
    End Sub

    ''' <summary>
    ''' Mono disables the other windows before it shows a modal dialog and enables them only when the dialog's loop ends,
    ''' so a dialog that fails while it is shown (ShowDialog throws) leaves them disabled; .NET Framework enables them
    ''' again in any case. Once no modal dialog is open, the windows are enabled again.
    ''' </summary>
    Public Sub Reactivar(sender As Object, e As EventArgs)
        Dim ventanas = Application.OpenForms.Cast(Of Form)().ToList()
        If ventanas.All(Function(f) f.Enabled) OrElse ventanas.Any(Function(f) f.Modal AndAlso f.Visible) Then Return
        For Each ventana In ventanas.Where(Function(f) f.TopLevel)
            ventana.Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' An exception that a screen's handler lets through: the user sees its message and the program goes on,
    ''' as .NET Framework's own dialog lets him (Mono would end the program).
    ''' </summary>
    Public Sub MostrarError(sender As Object, e As ThreadExceptionEventArgs)
        XtraMessageBox.Show(e.Exception.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Module

''' <summary>
''' Main MDI window. Its menu is the Menu table: rows with IdPadre 0 are the modules, the others open
''' the screen named in Formulario as a child of this window.
''' </summary>
Public Class Principal
    Inherits DevExpress.XtraEditors.XtraForm

    Public ReadOnly MenuPrincipal As New MenuStrip

    Public Sub New()
        Text = "TelviZo ERP"
        IsMdiContainer = True
        ' The whole screen: with no window manager (Xvfb) Maximized alone leaves the window at its size.
        StartPosition = FormStartPosition.Manual
        Bounds = Screen.PrimaryScreen.WorkingArea
        WindowState = FormWindowState.Maximized
        MainMenuStrip = MenuPrincipal
        ' The modules that don't fit the window's width go on further rows of the bar.
        MenuPrincipal.LayoutStyle = ToolStripLayoutStyle.Flow
        Controls.Add(MenuPrincipal)
        Dim opciones As List(Of Menu_BE) = Menu_BL.Listar()
        For Each modulo As Menu_BE In opciones.Where(Function(m) m.IdPadre = 0)
            Dim item As New ToolStripMenuItem(modulo.Menu)
            Agregar(item, opciones.Where(Function(m) m.IdPadre = modulo.IdMenu).ToList())
            MenuPrincipal.Items.Add(item)
        Next
    End Sub

    ''' <summary>
    ''' Adds a module's screens to its drop-down. A drop-down doesn't scroll under Mono, so the rows beyond the
    ''' screen's height go into a last entry "Más ..." that opens the rest beside it.
    ''' </summary>
    Private Sub Agregar(item As ToolStripMenuItem, opciones As List(Of Menu_BE))
        For Each opcion As Menu_BE In opciones
            Dim hijo As New ToolStripMenuItem(opcion.Menu) With {.Tag = opcion}
            AddHandler hijo.Click, Sub(s, e) Abrir(CType(CType(s, ToolStripMenuItem).Tag, Menu_BE))
            item.DropDownItems.Add(hijo)
            ' Six rows are kept for the window's title and the bar's rows.
            If (item.DropDownItems.Count + 6) * hijo.GetPreferredSize(Size.Empty).Height > Screen.PrimaryScreen.WorkingArea.Height AndAlso opcion IsNot opciones.Last() Then
                Dim mas As New ToolStripMenuItem("Más ...")
                Agregar(mas, opciones.Skip(item.DropDownItems.Count).ToList())
                item.DropDownItems.Add(mas)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Creates the screen named in the row's Formulario (through its Instance() where it has one),
    ''' gives it the row's module when it serves several, and opens it through LlamarForm.
    ''' Returns the screen, or Nothing when the program does not hold it.
    ''' </summary>
    Public Function Abrir(opcion As Menu_BE) As Form
        Dim tipo As Type = GetType(Principal).Assembly.GetType("Mantenimientos.Win." & opcion.Formulario)
        If tipo Is Nothing OrElse Not GetType(Form).IsAssignableFrom(tipo) Then
            XtraMessageBox.Show("La opción " & opcion.Menu & " no está disponible.", Text)
            Return Nothing
        End If
        Dim instancia As MethodInfo = tipo.GetMethod("Instance", BindingFlags.Public Or BindingFlags.Static, Nothing, Type.EmptyTypes, Nothing)
        Dim pantalla As Form = If(instancia Is Nothing, Activator.CreateInstance(tipo), instancia.Invoke(Nothing, Nothing))
        Dim modulo As PropertyInfo = tipo.GetProperty("Idmodulo", BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        If modulo IsNot Nothing AndAlso modulo.CanWrite Then
            modulo.SetValue(pantalla, If(modulo.PropertyType.IsEnum, [Enum].ToObject(modulo.PropertyType, opcion.IdModulo), CInt(opcion.IdModulo)))
        End If
        If Not Preparar(pantalla) Then
            If instancia Is Nothing Then pantalla.Dispose()
            Return Nothing
        End If
        Abrir_Formulario.LlamarForm(pantalla, Me, False, Nothing)
        Return pantalla
    End Function

    ''' <summary>
    ''' Gives a screen that no other screen opens what its callers would set before showing it: a new record
    ''' where it edits one, the tables the sale screens are handed, the sale, document or count it works on
    ''' (chosen from a list). False when the user closes the list without a choice.
    ''' </summary>
    Private Function Preparar(pantalla As Object) As Boolean
        ' A screen that edits one record starts on a new one (0), as its callers set it: setting it loads some of them.
        Dim registro As PropertyInfo = pantalla.GetType().GetProperty("Id_Registro")
        If registro IsNot Nothing AndAlso registro.CanWrite AndAlso registro.PropertyType Is GetType(Integer) Then registro.SetValue(pantalla, 0)
        Select Case pantalla.GetType().Name
            Case "TipoCambioEdit"
                pantalla.Nuevo = True
            Case "ReposicionesTipoEdit"
                pantalla.flag_nuevo = True
            Case "SaldosInicialesEdit"
                ' A new balance (an empty product) unless one of the saved ones is chosen; its year and warehouse are set before the product.
                pantalla.Anio = Now.Year
                pantalla.Codigo_Producto = ""
                Return Elegir(pantalla, Busqueda.SaldosIniciales, True)
            Case "Usuario_Edit"
                pantalla.IDRegistro = Nothing
            Case "Man_Producto"
                pantalla.ManProductos = True
            Case "CriteriosExteriorAdd"
                pantalla.filtro = "1 = 1"
            Case "Man_Centro_Costo_Contable_Edit"
                pantalla.IdPlanContable = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
                pantalla.Anio = Now.Year
                Return Elegir(pantalla, Busqueda.CentrosCosto, False)
            Case "Tran_Cuenta_Partida_Concepto"
                pantalla.Anio = Now.Year
            Case "Tran_Documento_Recepcion_Compra_No_Registrado"
                pantalla.IGV = Parametro_BL.Obtener_Variable(Now.Year, Now.Month, "tasa_igv")
            Case "VentaTortevexDet"
                pantalla.fecha = Now.ToShortDateString()
                pantalla.idsucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))
            Case "VentaRapidaRetail", "VentaRapidaRetailEC", "VentaRapidaRetailEditLocal"
                pantalla.TBTarjeta = New FormaPagoComercial_BL().Listar_Todos_Tarjetas_Credito()
                If TypeOf pantalla Is VentaRapidaRetailEditLocal Then Return Elegir(pantalla, Busqueda.VentasYNotas, False)
                pantalla.TBValesAutomaticos = New ValeAutomatico_BL().ValesAutomaticosVigentes(CInt(ConfigurationManager.AppSettings("idsucursal")))
                pantalla.TBValesXAplicar = New DataTable
                pantalla.TBValesXAplicarCategoria = New DataTable
                pantalla.TBValesXAplicarTemporada = New DataTable
                pantalla.BEParametrosPuntos = New ParametrosPuntos_BL().traerParametros()
                pantalla.TBFormaPagoVenta = New FormaPagoComercial_BL().Listar_Todos()
                pantalla.TBLiquidaciones = New Liquidaciones_BL().traerProductosVigentes(ConfigurationManager.AppSettings("idsucursal"))
                pantalla.TBPromociones = New MotorPromociones_BL().TraerCampaniasVigentes()
            Case "CierreCaja"
                ' As the tray's Editar gives it a listed closing: here the settings' register and today (the user may pick another day and Buscar).
                pantalla.origenForm = 4
                pantalla.fechaIni = Today
                pantalla.IdEmpresa = ConfigurationManager.AppSettings("codigo_empresa")
                pantalla.IdSucursal = ConfigurationManager.AppSettings("idsucursal")
                pantalla.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
                pantalla.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
            Case "Periodo"
                ' As its callers give it: the current period and today's date.
                pantalla.Anio_Contable = Today.Year
                pantalla.Mes_Contable = Today.Month
                pantalla.Fecha = Today
            Case "InventarioEdit"
                Return Elegir(pantalla, Busqueda.TomasInventario, True)
            Case "Tran_Cuentas_x_Cobrar_DetalleDoc"
                Return Elegir(pantalla, Busqueda.DocumentosPorCobrar, False)
            Case "VentaRapidaNuevaNCLocal", "VentaRapidaNuevaNCRemoto"
                Return Elegir(pantalla, Busqueda.Ventas, False)
        End Select
        Return True
    End Function

    ''' <summary>The lists of Elegir: kinds of search (busqueda_nuevo, db/95_menu.sql) whose columns are named as the properties they set.</summary>
    Private Enum Busqueda
        TomasInventario = 9501
        DocumentosPorCobrar = 9502
        Ventas = 9503
        CentrosCosto = 9504
        SaldosIniciales = 9505
        VentasYNotas = 9506
    End Enum

    ''' <summary>
    ''' Lists the rows of the kind of search for the user to choose the record the screen works on (Aceptar or a
    ''' double click), or a new one (Nuevo, where the screen makes them). The chosen row's columns set the
    ''' screen's properties of the same name. False when the list is closed without a choice.
    ''' </summary>
    Private Function Elegir(pantalla As Form, tipo As Busqueda, nuevo As Boolean) As Boolean
        Dim elegida As DataRow = Nothing
        Using lista As New XtraForm With {.Text = pantalla.Text, .Size = New Size(900, 500), .StartPosition = FormStartPosition.CenterParent}
            Dim grilla As New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill}
            Dim vista As New DevExpress.XtraGrid.Views.Grid.GridView(grilla)
            vista.OptionsBehavior.Editable = False
            grilla.DataSource = Busqueda_Nuevo_BL.Listar("", "", tipo, False, True)
            vista.BestFitColumns()
            Dim botones As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True, .FlowDirection = FlowDirection.RightToLeft}
            Dim aceptar As New SimpleButton With {.Text = "Aceptar"}
            AddHandler aceptar.Click, Sub()
                                          elegida = vista.GetFocusedDataRow()
                                          If elegida IsNot Nothing Then lista.DialogResult = DialogResult.OK
                                      End Sub
            AddHandler vista.DoubleClick, Sub() aceptar.PerformClick()
            botones.Controls.Add(aceptar)
            If nuevo Then
                botones.Controls.Add(New SimpleButton With {.Text = "Nuevo", .DialogResult = DialogResult.OK})
            End If
            lista.Controls.Add(grilla)
            lista.Controls.Add(botones)
            If lista.ShowDialog(Me) <> DialogResult.OK Then Return False
        End Using
        If elegida IsNot Nothing Then
            For Each columna As DataColumn In elegida.Table.Columns
                Dim propiedad As PropertyInfo = pantalla.GetType().GetProperty(columna.ColumnName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                If propiedad IsNot Nothing AndAlso propiedad.CanWrite AndAlso Not IsDBNull(elegida(columna)) Then
                    propiedad.SetValue(pantalla, Convert.ChangeType(elegida(columna), propiedad.PropertyType))
                End If
            Next
        End If
        Return True
    End Function
End Class
