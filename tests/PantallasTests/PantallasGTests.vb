' Tests several maintenance and replenishment screens by opening each form the way the program
' does, filling its fields through Ctl by control name, clicking its buttons, and then checking
' the database or the reopened form. Each test writes the rows it needs with Ejecutar, reads back
' the saved values with the same helper, and deletes what it created in a Finally block, so a
' failed assertion still leaves the shared database as it was. Tests that change the signed-in
' user or the cached rights in General.TB_Acceso put them back in Finally, because later screens
' read both.
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>Edit screens whose events nobody handled (SucursalesEdit, HD_ClienteEdit, ClienteEdit,
''' ClientesDatosComplementarios, Man_Documento_Edit, Man_SRI_Autorizacion_Edit, Man_Erp_Acceso_Edit, Transferencias_Parametro,
''' ReposicionesLocalEdit), opened as their callers open them, on data the test makes.</summary>
Public Class PantallasGTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so Entorno.Iniciar runs before each test, not
    ''' once for the class.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub SucursalesEditGrabaElCambioYSusUsuarios()
        ' The branch row is created here with RETURNING, so the test owns its id and the cleanup
        ' can target exactly that branch.
        Dim id = CInt(Ejecutar("INSERT INTO m_sucursales (sucursal, idempresa, codigo_estado) VALUES ('SUC G', 1, '01') RETURNING idsucursal"))
        Try
            Using pantalla As New SucursalesEdit With {.Id = id}
                pantalla.Show()
                Assert.Equal("SUC G", Ctl(pantalla, "txtSucursal").EditValue)
                Ctl(pantalla, "txtSucursal").EditValue = "SUC G2"
                ' The users tab is selected before the user is added, as it would be when someone
                ' uses the screen.
                Ctl(pantalla, "TabControl1").SelectedTab = Ctl(pantalla, "tabUsuario")
                Ctl(pantalla, "busUsuario").Codigo = "VENTAS"
                Ctl(pantalla, "cmdAgregarU").PerformClick()
                Ctl(pantalla, "btnGuardar").PerformClick()
                ' Tag set to "1" is how the form reports a successful save back to its caller; the
                ' database checks after the Using then confirm what was written.
                Assert.Equal("1", pantalla.Tag)
            End Using
            Assert.Equal("SUC G2", Ejecutar("SELECT sucursal FROM m_sucursales WHERE idsucursal = @i", "@i", id))
            Assert.Equal("VENTAS", Ejecutar("SELECT codigo_usuario FROM sucursal_usuario WHERE idsucursal = @i", "@i", id))
        Finally
            ' Tables that refer to the branch are cleared first and m_sucursales last, so
            ' dependent rows are gone before the branch row itself.
            For Each t In {"sucursal_usuario", "sucursal_cuenta_banco", "sucursal_marca", "sucursales_ubicacion", "m_sucursales"}
                Ejecutar("DELETE FROM " & t & " WHERE idsucursal = @i", "@i", id)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub HD_ClienteEditGrabaUnClienteNuevoYRechazaSuDocumentoRepetido()
        ' Gives an eight-digit document number unlikely to collide with existing people: for
        ' example, ticks ending in 123456789 give 123456789 Mod 90000000 = 33456789, plus 10000000
        ' = 43456789, which always stays between 10000000 and 99999999.
        Dim dni = (Now.Ticks Mod 90000000 + 10000000).ToString()
        Try
            ' The same person is entered twice. The first save must succeed, and the second must
            ' be refused as a repeated document.
            For vez = 1 To 2
                Using pantalla As New HD_ClienteEdit
                    pantalla.Show()
                    Ctl(pantalla, "txtNroDoc").EditValue = dni
                    Ctl(pantalla, "txtApePaterno").EditValue = "ROJAS"
                    Ctl(pantalla, "txtNombre").EditValue = "ANA"
                    Ctl(pantalla, "btnGrabar").PerformClick()
                    ' On the refused second save the form leaves Tag as Nothing, which is what
                    ' separates the rejection from a save.
                    Assert.Equal(If(vez = 1, "1", Nothing), pantalla.Tag)
                End Using
            Next
            ' Only one persona row can match this document, so the name is the one saved on the
            ' first pass, built as surname then given name.
            Assert.Equal("ROJAS ANA", Ejecutar("SELECT persona FROM persona WHERE numero_identidad = @n", "@n", dni))
        Finally
            For Each t In {"persona_tipo", "persona_contacto", "persona_canal", "persona_vendedor", "persona"}
                ' Each delete finds the person through the document number, so persona has to be
                ' removed last, once the subqueries no longer need it.
                Ejecutar("DELETE FROM " & t & " WHERE idpersona IN (SELECT idpersona FROM persona WHERE numero_identidad = @n)", "@n", dni)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub ClienteEditCargaElClienteAlAbrirse()
        ' Relies on existing data: record 3 must be a client whose document number is 12345678.
        Using pantalla As New ClienteEdit With {.Id_Registro = 3}
            pantalla.Show()
            Assert.Equal("12345678", Ctl(pantalla, "txtNroDoc").EditValue)
        End Using
    End Sub

    <Fact>
    Public Sub ClientesDatosComplementariosGrabaLoQueLuegoCarga()
        Try
            ' Person 4 is an existing client. Only the complementary tables are written, and the
            ' Finally clears them.
            Using pantalla As New ClientesDatosComplementarios With {.Idpersona = 4}
                pantalla.Show()
                Ctl(pantalla, "txtRepresentanteNombres").EditValue = "LUIS"
                Ctl(pantalla, "chkMartes").Checked = True
                Ctl(pantalla, "chkViernes").Checked = True
                Ctl(pantalla, "txtLatitud").EditValue = "-12.0464"
                Ctl(pantalla, "txtLongitud").EditValue = "-77.0428"
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal("LUIS", Clientes_BL.traerRepresentantesPorCliente(4).Nombres)
            ' Ticking Martes and Viernes is stored as the day list "2,5".
            Assert.Equal("2,5", Clientes_BL.traerDistribucionesPorCliente(4).DiasVisita)
            Assert.Equal("-12.0464", Ejecutar("SELECT latitud FROM cliente_distribucion WHERE idpersona = 4"))
            Assert.Equal("-77.0428", Ejecutar("SELECT longitud FROM cliente_distribucion WHERE idpersona = 4"))
            ' The coordinates are changed directly in the table to values that were never typed,
            ' so the second opening shows they come from the database and not from the form's
            ' earlier state.
            Ejecutar("UPDATE cliente_distribucion SET latitud = '-8.1116', longitud = '-79.0288' WHERE idpersona = 4")
            Using pantalla As New ClientesDatosComplementarios With {.Idpersona = 4}
                pantalla.Show()
                Assert.Equal("-8.1116", Ctl(pantalla, "txtLatitud").EditValue)
                Assert.Equal("-79.0288", Ctl(pantalla, "txtLongitud").EditValue)
            End Using
        Finally
            For Each t In {"cliente_referencia", "cliente_distribucion", "cliente_credito", "cliente_zonificacion"}
                Ejecutar("DELETE FROM " & t & " WHERE idpersona = 4")
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Man_Documento_EditDaAlTipoNuevoElCodigoSiguiente()
        ' Takes the highest purely numeric document code and adds one, padded to two digits: a
        ' highest code of 7 gives "08", and 12 gives "13". The ~ regular-expression match leaves
        ' out codes with letters, which would make the cast fail.
        Dim siguiente = (CInt(Ejecutar("SELECT MAX(CAST(codigo_documento AS int)) FROM documento WHERE codigo_documento ~ '^[0-9]+$'")) + 1).ToString("00")
        Try
            ' An empty Id_Registro opens the form for a new document type, so the code is assigned
            ' when it is saved.
            Using pantalla As New Man_Documento_Edit With {.Id_Registro = ""}
                pantalla.Show()
                Ctl(pantalla, "txtDesc").EditValue = "DOC G"
                Ctl(pantalla, "chVenta").Checked = True
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal("S", Ejecutar("SELECT flag_venta FROM documento WHERE codigo_documento = @c AND documento = 'DOC G'", "@c", siguiente))
        Finally
            Ejecutar("DELETE FROM documento WHERE documento = 'DOC G'")
        End Try
    End Sub

    <Fact>
    Public Sub Man_SRI_Autorizacion_EditGrabaYVuelveAAbrirLaAutorizacion()
        Try
            ' An empty Id_Registro creates a new authorisation. Reopening it later uses the
            ' authorisation number itself as Id_Registro.
            Using pantalla As New Man_SRI_Autorizacion_Edit With {.Codigo_Documento = "001", .Id_Registro = "", .Tipo_Identidad = "01"}
                pantalla.Show()
                Ctl(pantalla, "txtAutorizacion").EditValue = "G-999"
                Ctl(pantalla, "txtDesde").EditValue = 1
                Ctl(pantalla, "txtHasta").EditValue = 50
                Ctl(pantalla, "txtPuntoEmision").EditValue = 2
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Using pantalla As New Man_SRI_Autorizacion_Edit With {.Codigo_Documento = "001", .Id_Registro = "G-999"}
                pantalla.Show()
                Assert.Equal(50, CInt(Ctl(pantalla, "txtHasta").EditValue))
                Assert.Equal(2, CInt(Ctl(pantalla, "txtPuntoEmision").EditValue))
            End Using
        Finally
            Ejecutar("DELETE FROM sri_autorizacion WHERE autorizacion = 'G-999'")
        End Try
    End Sub

    <Fact>
    Public Sub Man_Erp_Acceso_EditGrabaLosAccesosMarcados()
        ' COALESCE gives 0 when erp_acceso is empty. Every grant whose id is above this mark was
        ' made by this test, which is how both the assertion and the cleanup find them.
        Dim antes = CInt(Ejecutar("SELECT COALESCE(MAX(idacceso), 0) FROM erp_acceso"))
        Try
            Using pantalla As New Man_Erp_Acceso_Edit With {.Id_Registro = 0}
                pantalla.Show()
                Ctl(pantalla, "cbGrupo").EditValue = 2
                Dim tb = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable)
                ' Ticking the first two rows of the rights grid should give exactly two detail
                ' lines under the new grant for group 2.
                tb.Rows(0)("ok") = True
                tb.Rows(1)("ok") = True
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM erp_acceso_detalle d JOIN erp_acceso a ON a.idacceso = d.idacceso WHERE a.idacceso > @a AND a.idgrupo = 2", "@a", antes)))
        Finally
            ' Detail lines are deleted before their grant headers.
            Ejecutar("DELETE FROM erp_acceso_detalle WHERE idacceso > @a", "@a", antes)
            Ejecutar("DELETE FROM erp_acceso WHERE idacceso > @a", "@a", antes)
        End Try
    End Sub

    ''' <summary>A right ticked in Accesos is the one the program's screen checks: Documentos' Registrar, granted to group
    ''' VENTAS, shows Man_Documento's Nuevo to the user VENTAS; its Auditar, not granted, stays hidden.</summary>
    <Fact>
    Public Sub Man_Erp_Acceso_EditConcedeElAccesoQueLaPantallaConsulta()
        Dim antes = CInt(Ejecutar("SELECT COALESCE(MAX(idacceso), 0) FROM erp_acceso"))
        ' The configured user is kept here so the Finally can restore it after the test switches
        ' to VENTAS.
        Dim usuario = ConfigurationManager.AppSettings("usuario_id")
        Try
            Using pantalla As New Man_Erp_Acceso_Edit With {.Id_Registro = 0}
                pantalla.Show()
                Ctl(pantalla, "cbGrupo").EditValue = 2
                ' Single throws unless exactly one row matches the Documentos program with the
                ' Registrar right, so the test fails loudly if the grid layout changes.
                DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo = " & CInt(General.ePrograma.Documentos) & " AND acceso = 'Registrar'").Single()("ok") = True
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            ConfigurationManager.AppSettings.Set("usuario_id", "VENTAS")
            ' Setting the cached rights table to Nothing stops Man_Documento from seeing rights
            ' read earlier for another user.
            General.TB_Acceso = Nothing
            Using lista As New Man_Documento
                lista.Show()
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, Ctl(lista, "btnNuevo").Visibility)
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, Ctl(lista, "btnAuditoria").Visibility)
            End Using
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", usuario)
            General.TB_Acceso = Nothing
            Ejecutar("DELETE FROM erp_acceso_detalle WHERE idacceso > @a", "@a", antes)
            Ejecutar("DELETE FROM erp_acceso WHERE idacceso > @a", "@a", antes)
        End Try
    End Sub

    ''' <summary>Feriados (354): a user who may add holidays (MantFeriados, the program its editor checks) gets Nuevo, and no Eliminar
    ''' without that right (the list followed the rights of Man TC).</summary>
    <Fact>
    Public Sub FeriadosSigueLosPermisosDeFeriados()
        ' ConAcceso grants only the Nuevo right on MantFeriados, so Eliminar has to stay hidden.
        ConAcceso(General.ePrograma.MantFeriados, eTipoAcceso.Nuevo)
        Try
            Using lista As New Man_Feriado
                lista.Show()
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, Ctl(lista, "btnNuevo").Visibility)
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, Ctl(lista, "btnEliminar").Visibility)
            End Using
        Finally
            General.TB_Acceso = Nothing
        End Try
    End Sub

    ''' <summary>A right ticked and saved under (TODOS) on the ADMINISTRADOR grant keeps its all-programs line (program 0, type 0).</summary>
    <Fact>
    Public Sub Man_Erp_Acceso_EditConservaLaLineaDeTodosLosProgramas()
        Try
            ' Grant 1 is the ADMINISTRADOR grant that already exists. Saving it must keep its line
            ' with program 0 and type 0.
            Using pantalla As New Man_Erp_Acceso_Edit With {.Id_Registro = 1}
                pantalla.Show()
                DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo = " & CInt(General.ePrograma.Documentos) & " AND acceso = 'Registrar'").Single()("ok") = True
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM erp_acceso_detalle WHERE idacceso = 1 AND codigo = 0 AND tipo_acceso = 0")))
        Finally
            ' Restores grant 1 to its all-programs line alone: every specific line goes, and the
            ' program 0 line is added back only if it is missing.
            Ejecutar("DELETE FROM erp_acceso_detalle WHERE idacceso = 1 AND codigo <> 0")
            Ejecutar("INSERT INTO erp_acceso_detalle (idacceso, codigo, tipo_acceso) SELECT 1, 0, 0 WHERE NOT EXISTS (SELECT 1 FROM erp_acceso_detalle WHERE idacceso = 1 AND codigo = 0)")
        End Try
    End Sub

    ''' <summary>A worker saved in Datos Complementarios del Trabajador (352) with an area, a brand and a store reopens with them
    ''' (the area by its id, not by its place in the list sorted by name).</summary>
    <Fact>
    Public Sub DatosComplementariosTrabajadorEditReabreConSuAreaMarcaYLocal()
        ' The worker is created as a persona and tagged with type 3 in persona_tipo before the
        ' screen opens, as the screen expects.
        Dim id = CInt(Ejecutar("INSERT INTO persona (persona, tipo_identidad, numero_identidad) VALUES ('TRABAJADOR G', '02', '22400224') RETURNING idpersona"))
        Ejecutar("INSERT INTO persona_tipo (idpersona, tipo) VALUES (@i, 3)", "@i", id)
        Try
            Using pantalla As New DatosComplementariosTrabajadorEdit With {.Id_Registro = id, .Secuencia = 0}
                pantalla.Show()
                ' The required combos just take their first item, because only the division, area,
                ' brands and store are checked afterwards.
                For Each c In {"cbEstado", "cbGenero", "cbEmpresa", "cbGerencia", "cbCargo", "cbModalidad"}
                    Ctl(pantalla, c).SelectedIndex = 0
                Next
                Ctl(pantalla, "cbDivision").EditValue = "VENTAS"
                Ctl(pantalla, "cbArea").EditValue = "ALMACEN"
                Ctl(pantalla, "dateFIngreso").EditValue = Today
                ' Select(...)(0) takes the first matching row and fails if the brand or store is
                ' not in the list.
                DirectCast(Ctl(pantalla, "gcMarcas").DataSource, DataTable).Select("marca = 'TELVIZO'")(0)("ok") = True
                DirectCast(Ctl(pantalla, "gcTienda").DataSource, DataTable).Select("local = 'TIENDA PRINCIPAL'")(0)("ok") = True
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            ' Secuencia 1 reopens the worker after the first save, and each assertion checks a
            ' value that was chosen before saving.
            Using pantalla As New DatosComplementariosTrabajadorEdit With {.Id_Registro = id, .Secuencia = 1}
                pantalla.Show()
                Assert.Equal("ALMACEN", Ctl(pantalla, "cbArea").EditValue)
                Assert.True(DirectCast(Ctl(pantalla, "gcMarcas").DataSource, DataTable).Select("marca = 'TELVIZO'")(0)("ok"))
                Assert.True(DirectCast(Ctl(pantalla, "gcTienda").DataSource, DataTable).Select("local = 'TIENDA PRINCIPAL'")(0)("ok"))
            End Using
        Finally
            ' Every table that refers to the test worker is cleared, with persona last.
            For Each t In {"marca_persona", "reposicion_local_persona", "trabajador", "persona_tipo", "persona"}
                Ejecutar("DELETE FROM " & t & " WHERE idpersona = @i", "@i", id)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Transferencias_ParametroGrabaLaListaBlancaConSuSemana()
        ' January 9 of the current year is in week 2 or 3 when weeks start on Sunday and week 1
        ' holds January 1. For example, if January 1 is a Saturday, week 1 is that single day,
        ' week 2 runs from January 2 to 8, and January 9 falls in week 3.
        Dim fecha = New Date(Now.Year, 1, 9)
        Try
            Using pantalla As New Transferencias_Parametro
                pantalla.Show()
                Ctl(pantalla, "XtraTabControl1").SelectedTabPage = Ctl(pantalla, "ListaBlanca")
                Ctl(pantalla, "deFecha").EditValue = fecha
                Ctl(pantalla, "txtGlosa").EditValue = "FERIADO G"
                Ctl(pantalla, "btnAgregar").PerformClick()
                Ctl(pantalla, "btnGuardar").PerformClick()
            End Using
            Assert.Equal(DatePart(DateInterval.WeekOfYear, fecha, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), CInt(Ejecutar("SELECT semana FROM reposicion_lista_blanca WHERE glosa = 'FERIADO G'")))
            ' Saving the parameters must also leave at least 52 order-schedule weeks for the
            ' current year.
            Assert.True(CInt(Ejecutar("SELECT COUNT(*) FROM reposicion_rol_pedido WHERE periodo = @p", "@p", Now.Year)) >= 52)
        Finally
            Ejecutar("DELETE FROM reposicion_lista_blanca WHERE glosa = 'FERIADO G'")
        End Try
    End Sub

    ''' <summary>Rol de Pedido: a period picked after the first one shows its own saved weeks, numbered from S1, and only them; Grabar keeps them.</summary>
    <Fact>
    Public Sub Transferencias_ParametroOtroPeriodoMuestraSuRolGrabado()
        ' The saved week is given an unusual dia_lunes of -5, so it can only have come from this
        ' row and not from a freshly generated schedule.
        Ejecutar("INSERT INTO reposicion_rol_pedido (periodo, semana, dia_lunes) VALUES (2091, 1, -5)")
        Try
            Using pantalla As New Transferencias_Parametro
                pantalla.Show()
                Ctl(pantalla, "sePeriodoRol").EditValue = 2091D
                Dim semana = DirectCast(Ctl(pantalla, "gcRolPedido").DataSource, DataTable).Select("periodo = 2091")
                ' The week is shown with the label S1 and keeps the saved offset of -5.
                Assert.Equal({"S1", "-5"}, {CStr(semana(0)("semana")), CStr(semana(0)("dia_lunes"))})
                Assert.Equal(1, CInt(Ctl(pantalla, "gvRolPedido").RowCount))
            End Using
        Finally
            Ejecutar("DELETE FROM reposicion_rol_pedido WHERE periodo = 2091")
        End Try
    End Sub

    ''' <summary>Rol de Pedido: a period with no saved weeks gets a row for each week up to December 31's, as the white list numbers them
    ''' (2093, a common year, ends in week 53).</summary>
    <Fact>
    Public Sub Transferencias_ParametroRolNuevoLlegaALaSemanaDel31DeDiciembre()
        ' Any 365-day year has 53 weeks under this numbering: whether week 1 holds 1 or 7 days,
        ' the remaining days need 52 more weeks.
        Using pantalla As New Transferencias_Parametro
            pantalla.Show()
            Ctl(pantalla, "sePeriodoRol").EditValue = 2093D
            Dim semanas = DirectCast(Ctl(pantalla, "gcRolPedido").DataSource, DataTable).Select("periodo = 2093")
            Assert.Equal({"53", "S53"}, {CStr(semanas.Length), CStr(semanas.Last()("semana"))})
        End Using
    End Sub

    <Fact>
    Public Sub ReposicionesLocalEditUnCornerVaConPersonaYNoConSucursal()
        ' Relies on existing store 2. Ticking Corner alone has to disable the branch combo and
        ' enable the person combo.
        Using pantalla As New ReposicionesLocalEdit With {.idlocal = 2}
            pantalla.Show()
            Ctl(pantalla, "chkCorner").Checked = True
            Assert.False(Ctl(pantalla, "cboSucursales").Enabled)
            Assert.True(Ctl(pantalla, "cboPersona").Enabled)
        End Using
    End Sub

    ''' <summary>Local (248) > Editar of a store of another company (ReposicionesLocalEdit, as ReposicionesLocal.Editar opens it) and Grabar:
    ''' the store keeps its company (it was saved under company 1).</summary>
    <Fact>
    Public Sub ReposicionesLocalEditGrabaLaTiendaConSuEmpresa()
        ' The store is made under company 2, so the save can be checked for keeping company 2.
        Dim id = CInt(Ejecutar("INSERT INTO reposicion_local (codigo, local, abreviado, idalmacen, idempresa, idsucursal, prioridad) " &
                               "VALUES ('G2', 'TIENDA EMPRESA 2 G', 'TE2', 2, 2, 1, 1) RETURNING idlocal"))
        Try
            Using pantalla As New ReposicionesLocalEdit With {.idlocal = id, .flag_nuevo = False}
                pantalla.Show()
                ' Grabar is called directly instead of through a button, as the screen's Editar
                ' flow saves it.
                pantalla.Grabar()
            End Using
            Assert.Equal(2, Ejecutar("SELECT idempresa FROM reposicion_local WHERE idlocal = @i", "@i", id))
        Finally
            Ejecutar("DELETE FROM reposicion_local WHERE idlocal = @i", "@i", id)
        End Try
    End Sub

    ''' <summary>Recepcion de Solicitudes: the detail lists the lines of the request clicked and the footer under its requested quantity sums
    ''' them; Cancela Item cancels the focused line.</summary>
    <Fact>
    Public Sub SolicitudesRecepcionMuestraLasLineasDeLaSolicitudYCancelaUnItem()
        Dim id = CInt(Ejecutar("INSERT INTO compras_solicitud_cabecera (numero_solicitud, fecha_solicitud, codigo_estado, flag_aprobado) VALUES (9, @f, '25', 'S') RETURNING idsolicitud", "@f", Today))
        ' The two lines request 2 and 3 units, so the footer total of the requested quantities
        ' should be 5.
        Ejecutar("INSERT INTO compras_solicitud_detalle (idsolicitud, codigo_producto, cantidad_solicitada) VALUES (@i, 'SRG-1', 2), (@i, 'SRG-2', 3)", "@i", id)
        Try
            Using pantalla As New SolicitudesRecepcion
                pantalla.Show()
                Dim espera = Now.AddSeconds(30)
                ' The header grid is filled after Show returns. DoEvents lets pending messages run
                ' until a data source appears, for up to 30 seconds.
                Do While Ctl(pantalla, "gcCabecera").DataSource Is Nothing AndAlso Now < espera
                    Application.DoEvents()
                Loop
                Dim tb = DirectCast(Ctl(pantalla, "gcCabecera").DataSource, DataTable)
                ' The new request is found by its id and its row position in the table becomes the
                ' focused handle, so the click below loads that request.
                Ctl(pantalla, "gvCabecera").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idsolicitud = " & id)(0))
                ' OnClick is protected on Control, so it is called by reflection to raise the
                ' grid's Click as a mouse click would.
                GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Ctl(pantalla, "gcCabecera"), {EventArgs.Empty})
                Assert.Equal(2, DirectCast(Ctl(pantalla, "gcDetalle").DataSource, DataTable).Rows.Count)
                ' The expected text is built with the same format string and current culture as
                ' the footer, so separators match on any machine. With 2 + 3 = 5, the result is "
                ' 5.0000".
                Assert.Equal(String.Format("{0: #,#.0000}", 5D), DirectCast(Ctl(pantalla, "GridColumn43"), DevExpress.XtraGrid.Columns.GridColumn).SummaryText)
                Ctl(pantalla, "btnCancelaItem").PerformClick()
            End Using
            ' Cancela Item acts on the detail's focused line, here SRG-1, and marks it with state
            ' 40.
            Assert.Equal("40", Ejecutar("SELECT codigo_estado FROM compras_solicitud_detalle WHERE idsolicitud = @i AND codigo_producto = 'SRG-1'", "@i", id))
        Finally
            Ejecutar("DELETE FROM compras_solicitud_detalle WHERE idsolicitud = @i", "@i", id)
            Ejecutar("DELETE FROM compras_solicitud_cabecera WHERE idsolicitud = @i", "@i", id)
        End Try
    End Sub

    ''' <summary>Recepcion de Solicitudes (the approved lines): the grid lists the lines of the requests made in the dates chosen (this month as it
    ''' opens), not those of a request of 2019 (it listed every approved request whatever the dates).</summary>
    <Fact>
    Public Sub SolicitudesAprobadasListaLasDeLasFechasElegidas()
        ' Two approved requests are made, one dated in 2019 and one today. Only today's request
        ' falls within the dates the screen starts with.
        Dim ids = {New Date(2019, 3, 10), Today}.Select(Function(f) CInt(Ejecutar("INSERT INTO compras_solicitud_cabecera (numero_solicitud, fecha_solicitud, codigo_estado, flag_aprobado) " &
                                                                                   "VALUES (9, @f, '25', 'S') RETURNING idsolicitud", "@f", f))).ToArray()
        Try
            For Each id In ids
                Ejecutar("INSERT INTO compras_solicitud_detalle (idsolicitud, codigo_producto, cantidad_solicitada, codigo_estado) VALUES (@i, 'SRX-1', 2, '25')", "@i", id)
            Next
            General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the list colours its rows by them
            Using pantalla As New SolicitudesRecepcion_xxx
                pantalla.Show()
                ' Terminado is handed the form's BackgroundWorker1 before the grid is read, so the
                ' rows it loads are in place.
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                Dim tb = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable)
                ' Each request's row count is taken in order: 0 for the 2019 request and 1 for
                ' today's.
                Assert.Equal({0, 1}, ids.Select(Function(id) tb.Select("idsolicitud = " & id).Length).ToArray())
            End Using
        Finally
            For Each t In {"compras_solicitud_detalle", "compras_solicitud_cabecera"}
                ' Both requests are deleted in each pass, detail lines before headers.
                Ejecutar("DELETE FROM " & t & " WHERE idsolicitud IN (@a, @b)", "@a", ids(0), "@b", ids(1))
            Next
        End Try
    End Sub

End Class
