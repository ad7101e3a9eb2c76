' Drives the commercial and administration screens end to end: each test seeds rows through the
' business classes or raw SQL, opens a screen, sets its controls by name, runs its save, load or
' action method, and checks the result in the database or in the screen's private fields. Private
' fields are read through reflection with Campo. Two tests answer modal dialogs with a timer that
' closes the open forms. Every test that writes rows removes them in a Finally block, child tables
' first, so a failed assertion still leaves the database as it was.
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Commercial and administration screens through their main action: sellers, customers' zone and
''' delivery places, orders by type, the wholesale analysis by zone, dispatch guides' series, the interfaces and users lists.</summary>
Public Class ComercialTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so Entorno.Iniciar runs before every
    ''' test.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Only fields declared on the screen's own class are found, because Instance plus NonPublic
    ''' does not reach private fields of base classes. GetField returns Nothing for an unknown name,
    ''' so a misspelled name fails here with a NullReferenceException rather than an assertion
    ''' message.
    ''' </summary>
    Private Shared Function Campo(pantalla As Form, nombre As String) As Object
        Return pantalla.GetType().GetField(nombre, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla)
    End Function

    <Fact>
    Public Sub VendedorSinMayoristaGuardaNYConMayoristaGuardaSuZonaAreaYModulo()
        ' Random.Next excludes its upper bound, so dni falls in 10000000..99999998 and dni2, one
        ' higher, is still eight digits. The second save switches to dni2, and cleanup deletes
        ' both numbers.
        Dim dni = CStr(New Random().Next(10000000, 99999999)), dni2 = CStr(CLng(dni) + 1)
        Try
            Using pantalla As New VendedorEdit
                pantalla.Id_Registro = 0
                pantalla.Show()
                Ctl(pantalla, "txtDesc").EditValue = "VENDEDOR HC " & dni
                Ctl(pantalla, "txtNroDoc").EditValue = dni
                ' Non-wholesale seller: zone, area and module are left unset, and only the flag is
                ' checked afterwards.
                Ctl(pantalla, "chkMayorista").EditValue = "N"
                pantalla.Grabar()
            End Using
            ' Grabar returns no key, so the new seller is looked up by its unique random document.
            Dim id = CInt(Ejecutar("SELECT codigo_vendedor FROM vendedor WHERE documento_identidad = @d", "@d", dni))
            Assert.Equal("N", Ejecutar("SELECT flag_mayorista FROM vendedor WHERE codigo_vendedor = @id", "@id", id))

            Using pantalla As New VendedorEdit
                pantalla.Id_Registro = id
                pantalla.Show()
                ' This edit changes the document and sets the wholesale flag plus zone, area and
                ' module ids all to 2.
                Ctl(pantalla, "txtNroDoc").EditValue = dni2
                Ctl(pantalla, "chkMayorista").EditValue = "S"
                Ctl(pantalla, "cbZona").EditValue = 2
                Ctl(pantalla, "cbArea").EditValue = 2
                Ctl(pantalla, "cbModulo").EditValue = 2
                pantalla.Grabar()
            End Using
            ' All four columns are concatenated into one value, so "S 2 2 2" proves them together.
            ' A NULL in any column makes the whole expression NULL and the assertion fails.
            Assert.Equal("S 2 2 2", Ejecutar("SELECT flag_mayorista || ' ' || idzona || ' ' || idarea || ' ' || idmodulo FROM vendedor WHERE codigo_vendedor = @id", "@id", id))

            Using pantalla As New VendedorEdit
                pantalla.Id_Registro = id
                pantalla.Show()
                ' A reopened seller must show zone id 2 by its name in the combo, not just keep
                ' the id.
                Assert.Equal("LIMA SUR", Ctl(pantalla, "cbZona").Text)
            End Using
        Finally
            Ejecutar("DELETE FROM vendedor WHERE documento_identidad IN (@d, @d2)", "@d", dni, "@d2", dni2)
        End Try
    End Sub

    <Fact>
    Public Sub VendedorEditadoConSuMismoDocumentoSeGrabaYConservaSuTelefono()
        ' Same random eight-digit document scheme as the test above.
        Dim dni = CStr(New Random().Next(10000000, 99999999))
        Try
            Using pantalla As New VendedorEdit
                pantalla.Id_Registro = 0
                pantalla.Show()
                Ctl(pantalla, "txtDesc").EditValue = "VENDEDOR HC " & dni
                Ctl(pantalla, "txtNroDoc").EditValue = dni
                Ctl(pantalla, "txtTelefono").EditValue = "987654321"
                Ctl(pantalla, "chkMayorista").EditValue = "N"
                pantalla.Grabar()
            End Using
            Dim id = CInt(Ejecutar("SELECT codigo_vendedor FROM vendedor WHERE documento_identidad = @d", "@d", dni))
            Using pantalla As New VendedorEdit
                pantalla.Id_Registro = id
                pantalla.Show()
                ' Only the description changes while the document stays the same. This is the case
                ' where saving a seller with its own document must succeed.
                Ctl(pantalla, "txtDesc").EditValue = "VENDEDOR HC2 " & dni
                pantalla.Grabar()
            End Using
            ' Expected "VENDEDOR HC2 <dni> 987654321": the new name plus the untouched phone.
            Assert.Equal("VENDEDOR HC2 " & dni & " 987654321", Ejecutar("SELECT vendedor || ' ' || telefono FROM vendedor WHERE codigo_vendedor = @id", "@id", id))
        Finally
            Ejecutar("DELETE FROM vendedor WHERE documento_identidad = @d", "@d", dni)
        End Try
    End Sub

    <Fact>
    Public Sub ClienteGuardaSuZonaYSusLocalesYLaPantallaLosMuestra()
        Dim dni = CStr(New Random().Next(10000000, 99999999))
        ' The customer carries zone, area and module 2 and one delivery place in zone 2. The
        ' screen must show all of these on load.
        Dim BE As New Persona_BE With {.Persona = "CLIENTE HC " & dni, .Tipo_Identidad = "02", .Numero_Identidad = dni, .Flag_PNatural = "S", .Codigo_Estado = "01",
                                       .idzona = "2", .idarea = "2", .idmodulo = "2", .Ubigeo = "150122",
                                       .Locales = New List(Of Persona_BE.LocalesBE)({New Persona_BE.LocalesBE With {.SECUENCIA = "1", .AGENCIA = "AGENCIA SUR",
                                           .DIRECCION = "AV. SUR 1", .DEPARTAMENTO = "LIMA", .PROVINCIA = "LIMA", .DISTRITO = "CHORRILLOS", .ZONA = "LIMA SUR",
                                           .IDAGENCIA = "1", .IDZONA = "2", .UBIGEO = "150108"}})}
        ' Created outside the Try, so a failure here leaves nothing to clean and never reaches the
        ' Finally.
        Dim id = Persona_BL.Nuevo(BE, 1)
        Try
            ' Checks the business layer stored the place before any screen is involved.
            Assert.Equal("AV. SUR 1", Persona_BL.traerLocales(id).Rows(0)("direccion"))
            Using pantalla As New ClienteEdit
                pantalla.Id_Registro = id
                pantalla.Show()
                Assert.Equal("LIMA SUR", Ctl(pantalla, "cbZona").Text)
                ' Area id 2 is shown by its name in the seeded data.
                Assert.Equal("CHORRILLOS", Ctl(pantalla, "cbArea").Text)
                ' The place grid must show exactly the one place saved above.
                Assert.Equal(1, Ctl(pantalla, "gvPrincipal").RowCount)
                Assert.Equal("MIRAFLORES", Ctl(pantalla, "cboDistrito").Descripcion)   ' its saved district, so Grabar needs no new pick
                ' The second zone combo, used for places, must offer exactly two zones.
                Assert.Equal(2, CType(Ctl(pantalla, "cbZona2").Properties.DataSource, DataTable).Rows.Count)
            End Using
        Finally
            ' Place, type and contact rows are deleted before the persona row they belong to.
            Ejecutar("DELETE FROM persona_local WHERE idpersona = @p", "@p", id)
            Ejecutar("DELETE FROM persona_tipo WHERE idpersona = @p", "@p", id)
            Ejecutar("DELETE FROM persona_contacto WHERE idpersona = @p", "@p", id)
            Ejecutar("DELETE FROM persona WHERE idpersona = @p", "@p", id)
        End Try
    End Sub

    <Fact>
    Public Sub ClienteEditGrabaTelefonoCorreoYCiudadDeUnaEmpresaSinSexoNiCumpleanosYLaEdicionLosConserva()
        ' A valid, random company RUC lets the screen's document check pass.
        Dim ruc = RucNuevo()
        ' Joins the persona with its contact row. The fax is expected in the contact's telefono2,
        ' and flag_fecha_nac is expected "N" because no birthday is entered.
        Dim fila = "SELECT p.telefono || ' ' || p.email1 || ' ' || p.ciudad || ' ' || p.flag_fecha_nac || ' ' || c.telefono2 FROM persona p " &
                   "JOIN persona_contacto c ON c.idpersona = p.idpersona WHERE p.numero_identidad = @n"
        Try
            Using pantalla As New ClienteEdit With {.Id_Registro = 0}
                pantalla.Show()
                Ctl(pantalla, "cbTipoDoc").EditValue = "01"
                Ctl(pantalla, "txtNroDoc").EditValue = ruc
                ' One text fills the name and all three address fields, so no required field is
                ' left blank.
                For Each t In {"txtRazonSocial", "txtNombreComercial", "txtDireccion", "txtDireccionEntrega", "txtDireccion2"}
                    Ctl(pantalla, t).EditValue = "EMPRESA HC " & ruc
                Next
                Ctl(pantalla, "txtTelefono").EditValue = "014445555"
                Ctl(pantalla, "txtFax").EditValue = "014446666"
                Ctl(pantalla, "txtEmail").EditValue = "compras@hc.example"
                Ctl(pantalla, "txtCiudad").EditValue = "LIMA"
                ' The pass with n = "" fills the main location pickers and zone. The pass with n =
                ' "2" fills the same set suffixed "2".
                For Each n In {"", "2"}
                    ' Each entry is "control:code"; splitting on the colon gives the control name
                    ' and the code assigned to its Codigo.
                    For Each c In {"cboPais:167", "cboDepartamento:1150", "cboProvincia:2501", "cboDistrito:350122"}
                        Ctl(pantalla, c.Split(":"c)(0) & n).Codigo = c.Split(":"c)(1)
                    Next
                    Ctl(pantalla, "cbZona" & n).EditValue = 2
                Next
                Ctl(pantalla, "cboAgencia2").Codigo = "1"
                Ctl(pantalla, "cboClienteCanalCliente").Codigo = 2   ' TIENDAS asks for a seller
                Ctl(pantalla, "cboVendedores").Codigo = 1
                ' The tab holding the place controls is selected before Agregar is clicked, and
                ' the click comes before Grabar.
                Ctl(pantalla, "xtabPrincipal").SelectedTabPage = Ctl(pantalla, "XtraTabPage1")
                Ctl(pantalla, "btnAgregar").PerformClick()
                pantalla.Grabar()
            End Using
            ' Expected order: phone, e-mail, city, birthday flag "N", then the contact's fax.
            Assert.Equal("014445555 compras@hc.example LIMA N 014446666", Ejecutar(fila, "@n", ruc))
            ' The new customer's id is found by its RUC to reopen it for editing.
            Using pantalla As New ClienteEdit With {.Id_Registro = CInt(Ejecutar("SELECT idpersona FROM persona WHERE numero_identidad = @n", "@n", ruc))}
                pantalla.Show()
                Assert.Equal("LIMA", Ctl(pantalla, "txtCiudad").EditValue)
                ' The seller must come back on load. Otherwise the second Grabar stops on its
                ' required-seller check.
                Assert.Equal("1", CStr(Ctl(pantalla, "cboVendedores").Codigo))   ' its seller, or the save stopped on "Ingrese Vendedores"
                pantalla.Grabar()
                ' The test treats Tag "1" as the sign that the save went through.
                Assert.Equal("1", pantalla.Tag)
            End Using
            ' An identical row after the edit shows that saving unchanged data kept every value.
            Assert.Equal("014445555 compras@hc.example LIMA N 014446666", Ejecutar(fila, "@n", ruc))
        Finally
            ' Cleanup goes by RUC because the id may never have been read if the save failed.
            BorrarCliente(ruc)
        End Try
    End Sub

    <Fact>
    Public Sub ManClienteEditGrabaTelefonoYCiudadDeUnaEmpresaSinPedirleSexoNiDistrito()
        Dim ruc = RucNuevo()
        Try
            Using pantalla As New Man_Cliente_Edit With {.Id_Registro = 0}
                pantalla.Show()
                ' The legal-person option is chosen first, so the screen handles a company and
                ' asks for neither sex nor district.
                Ctl(pantalla, "btnPerJuridica").Checked = True
                Ctl(pantalla, "cbTipoDoc").EditValue = "01"
                Ctl(pantalla, "txtNroDoc").EditValue = ruc
                Ctl(pantalla, "txtRazonSocial").EditValue = "EMPRESA HC " & ruc
                Ctl(pantalla, "txtDireccion").EditValue = "AV. HC 1"
                Ctl(pantalla, "txtTelefono").EditValue = "014445555"
                Ctl(pantalla, "txtEmail").EditValue = "compras@hc.example"
                Ctl(pantalla, "txtCiudad").EditValue = "LIMA"
                pantalla.Grabar()
            End Using
            ' Reads back phone and city from the persona row as "014445555 LIMA".
            Assert.Equal("014445555 LIMA", Ejecutar("SELECT telefono || ' ' || ciudad FROM persona WHERE numero_identidad = @n", "@n", ruc))
        Finally
            BorrarCliente(ruc)
        End Try
    End Sub

    ''' <summary>A company saved with "No desea mailing" ticked and no birthday: neither an e-mail nor a birthday is stored (they were
    ''' "N" for the customer and its contact, and "0000").</summary>
    <Fact>
    Public Sub ManClienteEditSinMailingNiCumpleanosNoGrabaCorreoNiCumpleanos()
        ' The e-mail is typed, but the no-mailing box is ticked after it, so the save must drop
        ' it.
        Dim ruc = RucNuevo()
        Try
            Using pantalla As New Man_Cliente_Edit With {.Id_Registro = 0}
                pantalla.Show()
                Ctl(pantalla, "btnPerJuridica").Checked = True
                Ctl(pantalla, "cbTipoDoc").EditValue = "01"
                Ctl(pantalla, "txtNroDoc").EditValue = ruc
                Ctl(pantalla, "txtRazonSocial").EditValue = "EMPRESA HC " & ruc
                Ctl(pantalla, "txtDireccion").EditValue = "AV. HC 1"
                Ctl(pantalla, "txtEmail").EditValue = "compras@hc.example"
                Ctl(pantalla, "chkNoMailing").Checked = True
                pantalla.Grabar()
            End Using
            ' COALESCE turns each missing value into an empty string. "N///" means flag_mailing
            ' "N" and no e-mail on the persona or contact and no birthday.
            Assert.Equal("N///", Ejecutar("SELECT p.flag_mailing || '/' || COALESCE(p.email1, '') || '/' || COALESCE(c.email1, '') || '/' || COALESCE(p.cumpleanio, '') " &
                                          "FROM persona p JOIN persona_contacto c ON c.idpersona = p.idpersona WHERE p.numero_identidad = @n", "@n", ruc))
        Finally
            BorrarCliente(ruc)
        End Try
    End Sub

    <Fact>
    Public Sub HDClienteEditMuestraYConservaLaCiudadYElFaxDelCliente()
        Dim ruc = RucNuevo()
        Try
            ' The contact has a city and a fax but no phone. Both edit screens below must load
            ' past that missing value.
            Dim id = Persona_BL.Nuevo(New Persona_BE With {.Persona = "EMPRESA HD " & ruc, .Flag_PNatural = "N", .Tipo_Identidad = "01", .Numero_Identidad = ruc,
                .Contactos = New List(Of Persona_BE.ContactoBE) From {New Persona_BE.ContactoBE With {.Secuencia = 1, .Ciudad = "AREQUIPA", .Telefono2 = "054223344"}}}, 1)
            Using pantalla As New Man_Cliente_Edit With {.Id_Registro = id}   ' its contact has no phone (null): the load goes on past it
                pantalla.Show()
                ' City and fax are read into one string "AREQUIPA 054223344". A value the screen
                ' fails to load breaks the match.
                Assert.Equal("AREQUIPA 054223344", Ctl(pantalla, "txtCiudad").EditValue & " " & Ctl(pantalla, "txtFax").EditValue)
            End Using
            Using pantalla As New HD_ClienteEdit With {.Id_Registro = id}
                pantalla.Show()
                Assert.Equal("AREQUIPA 054223344", Ctl(pantalla, "txtCiudad").EditValue & " " & Ctl(pantalla, "txtFax").EditValue)
                ' This screen saves through its button, and Tag "1" is then checked as the
                ' completed-save mark.
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            ' The contact row itself must still hold the city and fax after that save.
            Assert.Equal("AREQUIPA 054223344", Ejecutar("SELECT ciudad || ' ' || telefono2 FROM persona_contacto WHERE idpersona = @i", "@i", id))
        Finally
            BorrarCliente(ruc)
        End Try
    End Sub

    ''' <summary>A well-formed company RUC (prefix 20, check digit as Persona_BL.Verifica_RUC computes it) that no customer has.</summary>
    Private Shared Function RucNuevo() As String
        ' Builds "20" plus eight random digits, giving the first ten digits of an eleven-digit
        ' RUC.
        Dim ruc = "20" & CStr(New Random().Next(10000000, 99999999)), suma = 0
        For i = 0 To 9
            ' Weights 5,4,3,2,7,6,5,4,3,2 apply to digits 0..9, and Val turns each character into
            ' its digit. For "2010000000" the sum is 2×5 + 1×3 = 13.
            suma += {5, 4, 3, 2, 7, 6, 5, 4, 3, 2}(i) * CInt(Val(ruc(i)))
        Next
        ' Mod binds tighter than minus, so the check digit is (11 − sum Mod 11) Mod 10. For sum
        ' 13: 13 Mod 11 = 2, 11 − 2 = 9, giving "20100000009". A remainder of 0 gives 11 Mod 10 =
        ' 1, and a remainder of 1 gives 0.
        Return ruc & CStr((11 - suma Mod 11) Mod 10)
    End Function

    Private Shared Sub BorrarCliente(ruc As String)
        ' Each delete finds the id through a subquery on persona, so persona must come last.
        ' Deleting it earlier would leave the child deletes matching nothing.
        For Each t In {"persona_tipo", "persona_contacto", "persona_canal", "persona_vendedor", "persona_local", "persona"}
            Ejecutar("DELETE FROM " & t & " WHERE idpersona IN (SELECT idpersona FROM persona WHERE numero_identidad = @n)", "@n", ruc)
        Next
    End Sub

    <Fact>
    Public Sub PedidosListaElPedidoMayoristaGrabadoConElTipoDeLaPantalla()
        ' The wholesale order type's id is looked up by name. If no type is named MAYORISTA, the
        ' (0) index throws before any order is created.
        Dim tipo = CInt(New Pedidos_BL().listarTodosTipo().Select("tipo = 'MAYORISTA'")(0)("idpedido_tipo"))
        ' One line of 2 × 59 = 118 matches the header total. Customer 3 and product 1000100001 are
        ' the rows every order test here relies on.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 3, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .IDPEDIDO_TIPO = tipo, .IMPORTE_TOTAL = 118,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 118}})}
        ' nuevo reports success and fills BE.IDPEDIDO, which the search and the cleanup below use.
        Assert.True(New Pedidos_BL().nuevo(BE))
        Try
            Using pantalla As New Pedidos
                pantalla.Show()
                Ctl(pantalla, "cbPedidoTipo").EditValue = tipo
                ' The screen's load routine is called directly after the type filter is set. The
                ' order must then appear exactly once in the private table it fills.
                pantalla.hilo_inicio()
                Assert.Single(CType(Campo(pantalla, "TB"), DataTable).Select("idpedido = " & BE.IDPEDIDO))
            End Using
        Finally
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    ''' <summary>Pedidos Comerciales' Clonar (answered Yes): the copy of an order already served is a new active order with nothing served
    ''' (its line carried the 2 units served of the original).</summary>
    <Fact>
    Public Sub PedidoComercialClonadoNoTraeLoAtendidoDelOriginal()
        ' Loads the state table into General.TB_Estados before the screen opens.
        General.TB_Estados = Estado_BL.Listar_Todos()
        Dim BE As New Pedidos_BE With {.IDPERSONA = 3, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .IDPEDIDO_TIPO = 3, .IMPORTE_TOTAL = 118,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .CANTIDAD_ATENDIDA = 2, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 118}})}
        Assert.True(New Pedidos_BL().nuevo(BE))
        ' clon starts as the original id, so the cleanup's IN list stays valid even if cloning
        ' fails before the new id is read.
        Dim clon = BE.IDPEDIDO
        Try
            ' A Windows Forms timer ticks on the UI thread every 200 ms. It keeps firing while the
            ' confirmation's modal loop pumps messages. Setting DialogResult on the open message
            ' box closes it as a Yes answer.
            Using pantalla As New PedidosComercial, t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       ' Sí to the confirmation (Util.confirmacion).
                                       For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                           f.DialogResult = DialogResult.Yes
                                       Next
                                   End Sub
                pantalla.Show()
                ' The grid is bound to just this order, so clonar acts on it.
                Ctl(pantalla, "gcPedidos").DataSource = New Pedidos_BL().traerPedidos(Nothing, Nothing, "a.idpedido = " & BE.IDPEDIDO)
                t.Start()
                pantalla.clonar()
                ' The clone's id is taken from General.ListaDetMQ_Pedido once clonar returns.
                clon = General.ListaDetMQ_Pedido.IDPEDIDO
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
            End Using
            Assert.NotEqual(BE.IDPEDIDO, clon)
            ' Reads the clone's single line and expects 0 served units.
            Assert.Equal(0D, CDec(Ejecutar("SELECT cantidad_atendida FROM pedido_detalle WHERE idpedido = @p", "@p", clon)))
        Finally
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido IN (@p, @c)", "@p", BE.IDPEDIDO, "@c", clon)
            Ejecutar("DELETE FROM pedido WHERE idpedido IN (@p, @c)", "@p", BE.IDPEDIDO, "@c", clon)
        End Try
    End Sub

    ''' <summary>Pedidos' Anular (answered Sí) on an approved order (25) with one document not sent and one sent and not complete (15): it is
    ''' refused and the order stays approved (the unsent document voided it before the other one refused it).</summary>
    <Fact>
    Public Sub PedidoConUnDocumentoEnviadoSinCompletarNoSeAnula()
        General.TB_Estados = Estado_BL.Listar_Todos()
        ' The order is created already in state "25". The assertion after Anular expects it
        ' unchanged.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 3, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .IDPEDIDO_TIPO = 1, .IMPORTE_TOTAL = 118, .CODIGO_ESTADO = "25",
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 118}})}
        Assert.True(New Pedidos_BL().nuevo(BE))
        ' Adds two document headers for the order, one with flag_enviado 'N' and one with 'S',
        ' both in state '12'.
        Ejecutar("INSERT INTO cabecera_documento (idpedido, flag_enviado, codigo_estado) VALUES (@p, 'N', '12'), (@p, 'S', '12')", "@p", BE.IDPEDIDO)
        Try
            Using pantalla As New Pedidos
                pantalla.Show()
                ' Same single-order binding as in the clone test, so Anular targets this order.
                Ctl(pantalla, "gcPedidos").DataSource = New Pedidos_BL().traerPedidos(Nothing, Nothing, "a.idpedido = " & BE.IDPEDIDO)
                Confirmando(Sub() Ctl(pantalla, "btnAnular").PerformClick())
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
            End Using
            ' The refused annulment must leave the order's state at "25".
            Assert.Equal("25", Ejecutar("SELECT codigo_estado FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO))
        Finally
            ' Document headers go first, then lines, then the order itself.
            Ejecutar("DELETE FROM cabecera_documento WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    <Fact>
    Public Sub PedidoAbiertoCalculaElStockDisponibleDeSusLineas()
        Dim BE As New Pedidos_BE With {.IDPERSONA = 3, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .IDPEDIDO_TIPO = 1, .IMPORTE_TOTAL = 118,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 118}})}
        Assert.True(New Pedidos_BL().nuevo(BE))
        Try
            Using pantalla As New PedidosEdit
                Dim lineas = New Pedidos_BL().traerDetallePorId(BE.IDPEDIDO)
                ' The order's lines are injected into the private TB field, so recalcular_stock
                ' works on them without showing or loading the screen.
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, lineas)
                pantalla.recalcular_stock(0)
                ' The last warehouse row of the product's stock, plus the line's own 2 units.
                Dim stock = New Kardex_BL().StockActual("", 0).Select("codigo_producto = '1000100001'").Last()("cantidad")
                ' If the product's last stock row shows 10, the line's StockDisponible must be 12:
                ' the order's own 2 units count as available to it.
                Assert.Equal(CDec(stock) + 2D, CDec(lineas.Rows(0)("StockDisponible")))
                ' After recalculation, each line's unidad_medida must equal its codigo_unimed.
                Assert.Equal(lineas.Rows(0)("unidad_medida"), lineas.Rows(0)("codigo_unimed"))
            End Using
        Finally
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    <Fact>
    Public Sub PedidoTomaUbigeoYAgenciaDelLocalDelCliente()
        ' The document number comes from the clock's ticks modulo 100000000, so it has at most
        ' eight digits.
        Dim BE As New Persona_BE With {.Persona = "CLIENTE HC LOCAL", .Tipo_Identidad = "00", .Numero_Identidad = CStr(Now.Ticks Mod 100000000), .Flag_PNatural = "N",
            .Codigo_Estado = "01", .Locales = New List(Of Persona_BE.LocalesBE)({New Persona_BE.LocalesBE With {.SECUENCIA = "1", .AGENCIA = "AGENCIA",
            .DIRECCION = "AV. LOCAL 1", .DEPARTAMENTO = "LIMA", .PROVINCIA = "LIMA", .DISTRITO = "LIMA", .ZONA = "LIMA SUR", .IDAGENCIA = "1", .IDZONA = "2", .UBIGEO = "150101"}})}
        Dim id = Persona_BL.Nuevo(BE, 1)
        Try
            Using pantalla As New PedidosEdit
                ' BuscarValores gets the sequence of the customer's first place, read back through
                ' Pedidos_BL.TraerLocales. It must copy that place's ubigeo and agency into the
                ' screen's private fields.
                pantalla.BuscarValores(New Pedidos_BL().TraerLocales(id).Rows(0)("SECUENCIA"))
                Assert.Equal("150101", Campo(pantalla, "Ubigeo"))
                Assert.Equal("1", CStr(Campo(pantalla, "Agencia")))
            End Using
        Finally
            Ejecutar("DELETE FROM persona_local WHERE idpersona = @p", "@p", id)
            Ejecutar("DELETE FROM persona_tipo WHERE idpersona = @p", "@p", id)
            Ejecutar("DELETE FROM persona_contacto WHERE idpersona = @p", "@p", id)
            Ejecutar("DELETE FROM persona WHERE idpersona = @p", "@p", id)
        End Try
    End Sub

    <Fact>
    Public Sub AnalisisMayoristaFiltraPorLaZonaDelVendedor()
        ' Creates a sale document for customer 3 by seller 1, with one 2 × 59 = 118 line. The id
        ' it returns identifies the transaction in the screen's results.
        Dim id = Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today,
            .Fecha_Vencimiento = Today.AddDays(30), .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .IdVendedor = 1, .Importe_Total = 118,
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 2,
            .Precio_Unitario = 59, .Importe_Total = 118}})}, Nothing, Nothing, Nothing, Nothing, Nothing)
        Try
            Using pantalla As New AnalisisMayorista
                pantalla.Show()
                ' The same document is searched under zone 1 and zone 2. msg_error staying Nothing
                ' shows the load itself did not fail.
                For Each zona In {1, 2}
                    Ctl(pantalla, "cbZona").EditValue = zona
                    pantalla.actualizar_inicio()
                    Assert.Null(Campo(pantalla, "msg_error"))
                    ' Seller 1 is of zone 1.
                    Assert.Equal(If(zona = 1, 1, 0), CType(Campo(pantalla, "TB"), DataTable).Select("idtransaccion = " & id).Length)
                Next
            End Using
        Finally
            Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @t", "@t", id)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @t", "@t", id)
            ' The queue row is matched on IDORDER as text, so the id is converted with CStr.
            Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue = 'DOCUMENTO_VENTA' AND IDORDER = @t", "@t", CStr(id))
        End Try
    End Sub

    <Fact>
    Public Sub GuiasPedidosProponeElNumeroSiguienteDeLaSerieYConfiguraElMovimiento()
        Using pantalla As New GuiasPedidos
            pantalla.Show()
            ' The proposed series must arrive as an Integer, because it is passed straight to
            ' maximoNroDocumento below.
            Dim serie = Ctl(pantalla, "cboSeries").EditValue
            Assert.IsType(Of Integer)(serie)
            ' If the highest number stored for document "005" in that series is 41, the screen
            ' must propose 42.
            Assert.Equal(Kardex_BL.maximoNroDocumento("005", serie, 1) + 1, CInt(Ctl(pantalla, "txtNumero_documento").EditValue))
            ' The sale movement (2) asks for neither branch nor establishment.
            Ctl(pantalla, "busMovimiento").Codigo = "2"
            pantalla.configuraMovimiento()
            Assert.False(Ctl(pantalla, "cboSucursal").Enabled)
            ' Choosing the company filters the order's lines by their company's column.
            Ctl(pantalla, "cboEmpresas").EditValue = 1
            ' Setting the company must leave the detail grid's idempresa column with the filter
            ' string "[idempresa]=1".
            Assert.Equal("[idempresa]=1", Ctl(pantalla, "gvDetalle").Columns("idempresa").FilterInfo.FilterString)
            ' A click on the orders' grid before any search (no order in it) leaves Generar usable.
            pantalla.verDetalle()
            Assert.True(Ctl(pantalla, "btnGenerar").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BandejaDeAprobacionMuestraLasLineasDelPedidoConSuStock()
        ' A product of its own, with no stock.
        Dim sinStock = "BA" & Now.Ticks
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_estado) VALUES (@p, @p, '01', '01')", "@p", sinStock)
        ' Two lines: 2 × 59 = 118 of a stocked product and 3 × 59 = 177 of the new one, so the
        ' header total is 295.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 3, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .IMPORTE_TOTAL = 295,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 118},
            New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = sinStock, .CANTIDAD = 3, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 177}})}
        Assert.True(New Pedidos_BL().nuevo(BE))
        Try
            Using pantalla As New BandejaAprobacionPedidos
                pantalla.Show()
                Ctl(pantalla, "gcCabecera").DataSource = New Pedidos_BL().traerPedidos(Nothing, Nothing, "a.idpedido = " & BE.IDPEDIDO)
                ' Loads the focused order's lines into the private TBDet. msg_error staying
                ' Nothing shows that load succeeded.
                pantalla.verDetalleInicio()
                Assert.Null(Campo(pantalla, "msg_error"))
                Dim linea = CType(Campo(pantalla, "TBDet"), DataTable).Rows(0)
                ' Single assumes exactly one stock row for this product, unlike the Last used in
                ' the open-order test. As there, the order's own 2 units are added to the expected
                ' value.
                Dim stock = New Kardex_BL().StockActual("", 0).Select("codigo_producto = '1000100001'").Single()("cantidad")
                Assert.Equal(CInt(stock) + 2, linea("stock"))
                ' The 3 units asked of the product with no stock exceed it: the order cannot be approved.
                Assert.Equal(-3, CType(Campo(pantalla, "TBDet"), DataTable).Rows(1)("diferencia"))
                ' validarStock must leave flag_aprobar False because one line's difference is
                ' negative.
                pantalla.validarStock()
                Assert.False(CBool(Campo(pantalla, "flag_aprobar")))
            End Using
        Finally
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            ' The product is deleted after the order lines that reference it.
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @p", "@p", sinStock)
        End Try
    End Sub

    <Fact>
    Public Sub InterfacesMuestraElNombreDeCadaInterface()
        Using pantalla As New Man_Interfaces
            pantalla.Show()
            ' The first grid row's id is fetched through the business layer, so the name shown can
            ' be compared with the stored one.
            Dim primera = New Interfaces_BL().traerInterfacesPorId(Ctl(pantalla, "gvInterfaces").GetRowCellValue(0, "idinterfaces"))
            Assert.Equal(primera.Interfaces, Ctl(pantalla, "gvInterfaces").GetRowCellValue(0, "interface"))
        End Using
    End Sub

    ''' <summary>Interfaces > Anular, confirmed, annuls the interface focused (05): it annulled a machine by a column the list lacks.</summary>
    <Fact>
    Public Sub InterfacesAnulaLaInterfaceSeleccionada()
        ' RETURNING hands back the new interface's id as the query's single value.
        Dim id = CInt(Ejecutar("INSERT INTO interfaces (interfaces, abreviado) VALUES ('T ANULAR', 'TA') RETURNING idinterfaces"))
        Try
            Using pantalla As New Man_Interfaces
                pantalla.Show()
                Dim vista = Ctl(pantalla, "gvInterfaces")
                ' Focuses the row of the new interface. First throws if the list does not contain
                ' it.
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idinterfaces")) = id)
                Confirmando(AddressOf pantalla.anular)
            End Using
            ' After the confirmed Anular, the interface's state must be "05".
            Assert.Equal("05", Ejecutar("SELECT codigo_estado FROM interfaces WHERE idinterfaces = @i", "@i", id))
        Finally
            Ejecutar("DELETE FROM interfaces WHERE idinterfaces = @i", "@i", id)
        End Try
    End Sub

    <Fact>
    Public Sub UsuariosListaLosUsuarios()
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the list colours its rows by them
        Using pantalla As New Man_Usuario
            pantalla.Show()
            Dim vista = Ctl(pantalla, "GridView2")
            ' Collects every user code shown. ADMIN and VENTAS must both be in the seeded list.
            Dim usuarios = Enumerable.Range(0, vista.RowCount).Select(Function(i) CStr(vista.GetRowCellValue(i, "codigo_usuario"))).ToList()
            Assert.Contains("ADMIN", usuarios)
            Assert.Contains("VENTAS", usuarios)
        End Using
    End Sub

    ''' <summary>Usuarios' Activo check (ValueChecked 1) is ticked for an active user: the list gave no codigo_estado.</summary>
    <Fact>
    Public Sub UsuariosMarcaActivoAlUsuarioActivo()
        General.TB_Estados = Estado_BL.Listar_Todos()
        Using pantalla As New Man_Usuario
            pantalla.Show()
            Dim vista = Ctl(pantalla, "GridView2")
            Dim admin = Enumerable.Range(0, vista.RowCount).First(Function(i) CStr(vista.GetRowCellValue(i, "codigo_usuario")) = "ADMIN")
            ' The state column's display text reads "True" when its check is ticked for an active
            ' user.
            Assert.Equal("True", vista.GetRowCellDisplayText(admin, "codigo_estado"))
        End Using
    End Sub

    ''' <summary>Usuarios lists an inactive user too, a row per group, with its state 2 and audit: the list gave active users only, without grupo nor idauditoria.</summary>
    <Fact>
    Public Sub UsuariosListaAlUsuarioInactivoConSuGrupo()
        General.TB_Estados = Estado_BL.Listar_Todos()
        ' Creates an inactive user ("02") in group 2. The list must show it even though it is not
        ' active.
        Usuario_BL.Nuevo(New Usuario_BE With {.Codigo_Usuario = "T_INACTIVO", .Clave = "x", .Nombre = "T", .Codigo_Estado = "02"}, New List(Of Erp_Grupo_BE) From {New Erp_Grupo_BE With {.IdGrupo = 2}})
        Try
            Using pantalla As New Man_Usuario
                pantalla.Show()
                Dim vista = Ctl(pantalla, "GridView2")
                ' Single requires exactly one row for the user, matching its one group.
                Dim fila = Enumerable.Range(0, vista.RowCount).Single(Function(i) CStr(vista.GetRowCellValue(i, "codigo_usuario")) = "T_INACTIVO")
                Assert.Equal("False", vista.GetRowCellDisplayText(fila, "codigo_estado"))
                Assert.Equal("VENTAS", vista.GetRowCellValue(fila, "grupo"))
                ' The row's idauditoria must be the one the user was stored with.
                Assert.Equal(Usuario_BL.Obtener("T_INACTIVO").IdAuditoria, vista.GetRowCellValue(fila, "idauditoria"))
            End Using
        Finally
            UsuarioBL.Eliminar("T_INACTIVO")
        End Try
    End Sub

    ''' <summary>Usuarios' Editar opens the group of the focused row (VENTAS, 2): the list gave no idgrupo, so it said no row was chosen.</summary>
    <Fact>
    Public Sub UsuariosEditarAbreElGrupoDeLaFila()
        General.TB_Estados = Estado_BL.Listar_Todos()
        Dim abierto = 0
        ' Each tick closes any open group-edit form and records the id it opened with. abierto
        ' stays 0 if Editar never opens one.
        Using pantalla As New Man_Usuario, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of Man_Erp_Grupo_Edit).ToList()
                                       abierto = f.Id_Registro
                                       f.Close()
                                   Next
                               End Sub
            pantalla.Show()
            Dim vista = Ctl(pantalla, "GridView2")
            ' Focuses the VENTAS user's row, whose group is 2.
            vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CStr(vista.GetRowCellValue(i, "codigo_usuario")) = "VENTAS")
            t.Start()
            ' The timer is started just before Editar, so it can close the group form Editar
            ' opens.
            pantalla.Editar()
        End Using
        Assert.Equal(2, abierto)
    End Sub

    ''' <summary>Grupos' Activo check (ValueChecked 1, ValueUnchecked 2) is unticked for an inactive group: the list gave codigo_estado as the text '02'.</summary>
    <Fact>
    Public Sub GruposDesmarcaActivoAlGrupoInactivo()
        General.TB_Estados = Estado_BL.Listar_Todos()
        ' Creates a group with state 2 and no details. Nuevo fills BE.IdGrupo, which the cleanup
        ' uses.
        Dim BE As New Erp_Grupo_BE With {.Grupo = "T_GRUPO INACTIVO", .IdEstado = 2, .Detalles = New List(Of Erp_Grupo_BE.DetalleBE)}
        Erp_Grupo_BL.Nuevo(BE)
        Try
            Using pantalla As New Man_Erp_Grupo
                pantalla.Show()
                Dim vista = Ctl(pantalla, "GridView2")
                Dim fila = Enumerable.Range(0, vista.RowCount).Single(Function(i) CStr(vista.GetRowCellValue(i, "grupo")) = BE.Grupo)
                ' The state column's display text reads "False" when its check is unticked for an
                ' inactive group.
                Assert.Equal("False", vista.GetRowCellDisplayText(fila, "codigo_estado"))
            End Using
        Finally
            Erp_Grupo_BL.Elimina(BE.IdGrupo)
        End Try
    End Sub

    <Fact>
    Public Sub DocumentoDeVentaNuevoSinDocumentoMarcaYDesmarcaConsignacionYMuestraSusLineas()
        ' A new sale document with no document code and consignment off.
        Using pantalla As New Tran_Documento_Venta_Edit With {.Id_Registro = 0, .Codigo_documento = "", .Flag_consignacion = "N"}
            pantalla.Show()
            ' Ticking and then unticking consignment must return chAfectaInventario to "S".
            Ctl(pantalla, "chkConsignacion").EditValue = "S"
            Ctl(pantalla, "chkConsignacion").EditValue = "N"
            Assert.Equal("S", Ctl(pantalla, "chAfectaInventario").EditValue)
            ' The detail grid must still have its cantidad column after the toggling.
            Assert.NotNull(Ctl(pantalla, "gvDetalle").Columns("cantidad"))
        End Using
    End Sub

    <Fact>
    Public Sub FormaDePagoNuevaSinImagenSeGraba()
        ' Ticks keep the name unique, so the count below sees only this row.
        Dim nombre = "PAGO HC " & Now.Ticks Mod 100000000
        Try
            Using pantalla As New FormaPagoComercial_Edit
                pantalla.Show()
                Ctl(pantalla, "txtDesc").EditValue = nombre
                Ctl(pantalla, "txtAbrev").EditValue = "HC"
                pantalla.Grabar()
            End Using
            ' Exactly one row with this name and a NULL imagen shows the save needs no image.
            Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM forma_pago_venta WHERE forma_pagoventa = @n AND imagen IS NULL", "@n", nombre)))
        Finally
            Ejecutar("DELETE FROM forma_pago_venta WHERE forma_pagoventa = @n", "@n", nombre)
        End Try
    End Sub

    ''' <summary>Terceros: a third party opened as Man_Tercero's Editar opens it and saved again keeps the phone, contact and e-mail
    ''' it has stored (the form has no field for them; they were saved blank).</summary>
    <Fact>
    Public Sub TerceroEditadoYGrabadoConservaSuTelefonoYCorreo()
        Dim dni = CStr(New Random().Next(10000000, 99999999))
        ' Stored with a phone, contact and e-mail that the edit screen has no fields for.
        Dim id = Persona_BL.Nuevo(New Persona_BE With {.Persona = "TERCERO HC " & dni, .Apellido_Paterno = "TERCERO", .Apellido_Materno = "HC", .Nombres = dni,
                                                       .Tipo_Identidad = "02", .Numero_Identidad = dni, .Flag_PNatural = "S", .Codigo_Estado = "01", .Direccion = "AV. UNO 1",
                                                       .Telefono = "014445555", .Contacto = "ANA", .EMail1 = "ana@hc.pe"}, Definiciones.TipoPersona.Tercero)
        Try
            Using pantalla As New Man_Tercero_Edit
                pantalla.Id_Registro = id
                pantalla.Show()
                ' Saves through the button without changing anything. The three stored values must
                ' survive.
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal("014445555 ANA ana@hc.pe", Ejecutar("SELECT telefono || ' ' || contacto || ' ' || email1 FROM persona WHERE idpersona = @p", "@p", id))
        Finally
            Ejecutar("DELETE FROM persona_tipo WHERE idpersona = @p", "@p", id)
            Ejecutar("DELETE FROM persona WHERE idpersona = @p", "@p", id)
        End Try
    End Sub

End Class
