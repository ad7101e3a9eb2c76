''' <summary>People and companies (table persona) in their roles (persona_tipo: 1 customer, 2 supplier, 3 worker,
''' 5 third party), with contacts, bank accounts, sales channel, sellers, delivery places, the workers' data,
''' schedules and attendance, and the social-network leads and campaigns.</summary>
Public Class Persona_BL

    ''' <summary>
    ''' Reads and writes people and companies in their roles (persona, persona_tipo and their detail
    ''' tables), plus worker records, schedules, attendance marks and the social-network leads and
    ''' campaigns. Every query goes through the Datos helpers with named @ parameters, and the text
    ''' is PostgreSQL (||, EXTRACT(EPOCH …), ISODOW). Saves that touch several tables (Nuevo,
    ''' Actualiza, the worker saves through Grabar) write through one Datos.Lote and call Confirmar
    ''' only after the last write. ColumnasPersona and ColumnasTrabajador shape the INSERT and
    ''' UPDATE text through Parametros and Asignaciones. The attendance reports are put together
    ''' from the SQL fragments Minutos, HorasMinutos, DelDia, DiaSemana and HorarioDeX, which expect
    ''' the aliases x, hr and t.
    ''' </summary>
    Private Const ColumnasPersona As String = "minicodigo, persona, abreviado, apellido_paterno, apellido_materno, nombres, flag_pnatural, flag_cliente_proveedor, " &
        "idlead, tipo_identidad, numero_identidad, direccion_entrega, direccion, telefono, telefono2, movil, contacto, flag_extranjero, codigo_pais, referencia, " &
        "pagina_web, email1, email2, flag_multiple, flag_enviado, codigo_estado, idauditoria, nombre_comercial, codigo_forpag, idsucursal, centro_costo, " &
        "departamento, distrito, ciudad, flag_mailing, sexo, flag_fecha_nac, fecha_nac, codigo_ubigeo_ciudad, codigo_ubigeo_distrito, codigo_ubigeo_pais, " &
        "cumpleanio, cumpleanio_dia, cumpleanio_mes, flag_frecuencia, idcalificacion, ubigeo, idzona, idarea, idmodulo, idagencia, observacion"

    Private Shared Function Parametros(ByVal Lista As String) As String
        Return String.Join(", ", Array.ConvertAll(Lista.Split(","c), Function(c) "@" & c.Trim()))
    End Function

    Private Shared Function Asignaciones(ByVal Lista As String) As String
        Return String.Join(", ", Array.ConvertAll(Lista.Split(","c), Function(c) c.Trim() & " = @" & c.Trim()))
    End Function

#Region "Persona"

    ''' <summary>The people of a role (TipoPersona 1 customer, 2 supplier, 3 worker, 5 third party; 0 every one) whose
    ''' code, name or identity number match Filtro as TipoBusqueda says (Codigo, Descripcion/Nombre, DocFiscal,
    ''' Todos/Contiene: any of them; Ninguno or an empty Filtro: no filter).</summary>
    Public Shared Function Listar_Todos(ByVal TipoPersona As Integer, ByVal Filtro As String, Optional ByVal TipoBusqueda As Object = Nothing) As DataTable
        ' WHERE 1 = 1 lets every optional condition below be appended as " AND …" without tracking
        ' whether it is the first.
        Dim sql = "SELECT p.idpersona, p.persona, p.nombre_comercial, p.tipo_identidad, ti.identidad, p.numero_identidad, p.direccion, p.direccion_entrega, " &
            "p.telefono, p.telefono2, p.movil, p.email1, p.email1 AS email, p.email2, p.distrito, p.cumpleanio, p.flag_extranjero, p.flag_pnatural, p.flag_multiple, " &
            "p.codigo_forpag, p.codigo_forpag AS forma_pago, p.flag_frecuencia AS frecuencia, p.minicodigo, p.codigo_estado, p.idauditoria " &
            "FROM persona p LEFT JOIN tipo_identidad ti ON ti.tipo_identidad = p.tipo_identidad WHERE 1 = 1"
        ' The role test is a subquery on persona_tipo rather than a join, so a person with several
        ' role rows still comes back once.
        If TipoPersona <> 0 Then sql &= " AND p.idpersona IN (SELECT t.idpersona FROM persona_tipo t WHERE t.tipo = @tipo)"
        ' A Nothing Filtro becomes "", and surrounding spaces are dropped before deciding whether
        ' to filter at all.
        Dim texto = If(Filtro, "").Trim()
        ' When no TipoBusqueda is given, the search falls to the Case Else branch, which tries
        ' name, identity number and code at once.
        Dim como = If(TipoBusqueda Is Nothing, "Todos", TipoBusqueda.ToString())
        If texto <> "" AndAlso Not como.Equals("Ninguno", StringComparison.OrdinalIgnoreCase) Then
            Select Case como.ToLower()
                Case "codigo"
                    ' The code match is exact on the id as text, so "12" finds person 12 but not
                    ' 120.
                    sql &= " AND CAST(p.idpersona AS varchar(20)) = @texto"
                Case "descripcion", "nombre"
                    ' @como is the text upper-cased and wrapped in %, so " ana " matches every
                    ' name that contains ANA in any letter case.
                    sql &= " AND UPPER(p.persona) LIKE @como"
                Case "docfiscal"
                    sql &= " AND p.numero_identidad LIKE @como"
                Case Else
                    ' For example, Filtro "2045" with no mode matches a name containing 2045, an
                    ' identity number containing 2045, or the person whose id is exactly 2045.
                    sql &= " AND (UPPER(p.persona) LIKE @como OR p.numero_identidad LIKE @como OR CAST(p.idpersona AS varchar(20)) = @texto)"
            End Select
        End If
        ' All three parameters are always passed, even when the SQL does not use them, so every
        ' branch shares one call.
        Return Datos.Tabla(sql & " ORDER BY p.persona", "@tipo", TipoPersona, "@texto", texto, "@como", "%" & texto.ToUpper() & "%")
    End Function

    ''' <summary>Every active person, few columns (idpersona, persona, numero_identidad, direccion).</summary>
    Public Shared Function ListarTodosLight() As DataTable
        ' Only active people (codigo_estado '01') are listed, sorted by name. email1 comes back as
        ' well.
        Return Datos.Tabla("SELECT idpersona, persona, numero_identidad, direccion, email1 FROM persona WHERE codigo_estado = '01' ORDER BY persona")
    End Function

    ''' <summary>
    ''' Loads the person and its contacts, bank accounts, sales channels, sellers and the
    ''' supplier-role data. When no row matches it returns a blank Persona_BE, not Nothing, so
    ''' callers can read it without a null check.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdPersona As Object) As Persona_BE
        ' Nothing or a non-numeric id becomes 0 through Val, which matches no row and ends in the
        ' blank result below.
        Dim BE = Datos.Obtener(Of Persona_BE)("SELECT idpersona, " & ColumnasPersona & " FROM persona WHERE idpersona = @id", "@id", CInt(Val(If(IdPersona, 0))))
        If BE Is Nothing Then Return New Persona_BE
        ' Contacts and bank accounts come back in secuencia order, which is the order
        ' GrabarDetalles numbers them when saving.
        BE.Contactos = Datos.Lista(Of Persona_BE.ContactoBE)("SELECT * FROM persona_contacto WHERE idpersona = @id ORDER BY secuencia", "@id", BE.IdPersona)
        BE.CuentasBancos = Datos.Lista(Of Persona_BE.CuentaBancoBE)("SELECT * FROM persona_cuenta_banco WHERE idpersona = @id ORDER BY secuencia", "@id", BE.IdPersona)
        BE.CanalVenta = Datos.Lista(Of Persona_BE.ClienteCanalVenta)("SELECT * FROM persona_canal WHERE idpersona = @id", "@id", BE.IdPersona)
        BE.ClienteVendedores = Datos.Lista(Of Persona_BE.clienteVendedoresBE)("SELECT * FROM persona_vendedor WHERE idpersona = @id", "@id", BE.IdPersona)
        ' The supplier flags live on the persona_tipo row of tipo 2, so this list has at most the
        ' role rows of that type. GrabarDetalles writes back only its first item.
        BE.Proveedores = Datos.Lista(Of Persona_BE.ProveedorBE)("SELECT direccion_entrega, flag_agente_retencion, flag_buen_contribuyente, flag_taller, cuenta_banco " &
                                                              "FROM persona_tipo WHERE idpersona = @id AND tipo = 2", "@id", BE.IdPersona)
        Return BE
    End Function

    ''' <summary>The person as the local (point of sale) database holds it: the one General.Conexion() names.</summary>
    Public Shared Function Obtener3Local(ByVal IdPersona As Object) As Persona_BE
        ' Reads through the same path as Obtener.
        Return Obtener(IdPersona)
    End Function

    ''' <summary>The new person's id, after saving it with its details in the role.</summary>
    Public Shared Function Nuevo(ByVal BE As Persona_BE, ByVal TipoPersona As Integer) As Integer
        ' The audit record is created before the batch opens, and its id is stored in the persona
        ' row.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        Using l As New Datos.Lote
            ' The id that the insert returns is put into BE before GrabarDetalles runs, because
            ' every detail row is keyed by it. A Nothing Codigo_Estado is saved as '01' (active).
            BE.IdPersona = l.Insertar("INSERT INTO persona (" & ColumnasPersona & ") VALUES (" & Parametros(ColumnasPersona) & ")",
                                      Datos.DeBE(BE, "@codigo_estado", If(BE.Codigo_Estado, "01")))
            GrabarDetalles(l, BE, TipoPersona)
            ' Confirmar is the last step, after the person and all of its details have been
            ' written.
            l.Confirmar()
        End Using
        Return BE.IdPersona
    End Function

    Public Shared Function Actualiza(ByVal BE As Persona_BE, ByVal TipoPersona As Integer) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Using l As New Datos.Lote
            ' If no persona row has this id, the method returns False at once, before
            ' GrabarDetalles and Confirmar run.
            If l.Ejecutar("UPDATE persona SET " & Asignaciones(ColumnasPersona) & " WHERE idpersona = @idpersona", Datos.DeBE(BE)) = 0 Then Return False
            GrabarDetalles(l, BE, TipoPersona)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Saves the role row and the detail lists of the person inside the caller's batch. A list that
    ''' is Nothing is left as it is in the database. A list that is present, even an empty one,
    ''' replaces every stored row of that kind, so an empty list deletes them all.
    ''' </summary>
    Private Shared Sub GrabarDetalles(ByVal l As Datos.Lote, ByVal BE As Persona_BE, ByVal TipoPersona As Integer)
        Dim id = BE.IdPersona
        ' The role's supplier fields come from the first Proveedores item, or from a blank
        ' ProveedorBE when there is none, so the role row is written either way.
        Dim prov = If(BE.Proveedores IsNot Nothing AndAlso BE.Proveedores.Count > 0, BE.Proveedores(0), New Persona_BE.ProveedorBE)
        ' Update first, then insert only when no row was touched. This keeps one persona_tipo row
        ' per person and role, whether the person is new or was already in the role.
        If l.Ejecutar("UPDATE persona_tipo SET direccion_entrega = @Direccion_Entrega, flag_agente_retencion = @Flag_Agente_Retencion, " &
                      "flag_buen_contribuyente = @Flag_Buen_Contribuyente, flag_taller = @Flag_Taller, cuenta_banco = @cuenta_banco WHERE idpersona = @id AND tipo = @tipo",
                      Datos.DeBE(prov, "@id", id, "@tipo", TipoPersona)) = 0 Then
            l.Ejecutar("INSERT INTO persona_tipo (idpersona, tipo, direccion_entrega, flag_agente_retencion, flag_buen_contribuyente, flag_taller, cuenta_banco) " &
                       "VALUES (@id, @tipo, @Direccion_Entrega, @Flag_Agente_Retencion, @Flag_Buen_Contribuyente, @Flag_Taller, @cuenta_banco)",
                       Datos.DeBE(prov, "@id", id, "@tipo", TipoPersona))
        End If
        If BE.Contactos IsNot Nothing Then
            l.Ejecutar("DELETE FROM persona_contacto WHERE idpersona = @id", "@id", id)
            ' The contacts are renumbered 1, 2, 3… in list order, so the old secuencia values are
            ' not kept. A contact with no Codigo_Estado is saved as '01'.
            Dim n = 0
            For Each c In BE.Contactos
                n += 1
                l.Ejecutar("INSERT INTO persona_contacto (idpersona, secuencia, contacto, email1, email2, telefono, celular, telefono2, direccion, cargo, nextel, " &
                           "flag_compras, ciudad, codigo_estado, idauditoria) VALUES (@id, @n, @Contacto, @Email1, @Email2, @Telefono, @Celular, @Telefono2, @Direccion, " &
                           "@Cargo, @Nextel, @Flag_Compras, @Ciudad, COALESCE(@Codigo_Estado, '01'), @IdAuditoria)", Datos.DeBE(c, "@id", id, "@n", n))
            Next
        End If
        If BE.CuentasBancos IsNot Nothing Then
            l.Ejecutar("DELETE FROM persona_cuenta_banco WHERE idpersona = @id", "@id", id)
            ' The bank accounts are renumbered from 1 in the same way as the contacts.
            Dim n = 0
            For Each c In BE.CuentasBancos
                n += 1
                l.Ejecutar("INSERT INTO persona_cuenta_banco (idpersona, secuencia, codigo_banco, codigo_moneda, numero_cuenta, cci, tipo_cuenta, flag_detraccion, " &
                           "flag_compras, flag_cts, flag_proveedores, codigo_estado) VALUES (@id, @n, @Codigo_Banco, @Codigo_Moneda, @Numero_Cuenta, @cci, @Tipo_Cuenta, " &
                           "@Flag_Detraccion, @flag_compras, @flag_cts, @flag_proveedores, COALESCE(@Codigo_Estado, '01'))", Datos.DeBE(c, "@id", id, "@n", n))
            Next
        End If
        If BE.CanalVenta IsNot Nothing Then
            l.Ejecutar("DELETE FROM persona_canal WHERE idpersona = @id", "@id", id)
            For Each c In BE.CanalVenta
                l.Ejecutar("INSERT INTO persona_canal (idpersona, idcanal, idlista, idprecio) VALUES (@id, @Idcanal, @Idlista, @Idprecio)", Datos.DeBE(c, "@id", id))
            Next
        End If
        If BE.ClienteVendedores IsNot Nothing Then
            l.Ejecutar("DELETE FROM persona_vendedor WHERE idpersona = @id", "@id", id)
            For Each c In BE.ClienteVendedores
                l.Ejecutar("INSERT INTO persona_vendedor (idpersona, idvendedor) VALUES (@id, @IdVendedor)", Datos.DeBE(c, "@id", id))
            Next
        End If
        If BE.Locales IsNot Nothing Then
            ' A store keeps its code in the customer's files and its warehouse (Tortevex's), which the customers' editors don't carry.
            Dim antes = l.Tabla("SELECT secuencia, codigo, idalmacen FROM persona_local WHERE idpersona = @id", "@id", id)
            l.Ejecutar("DELETE FROM persona_local WHERE idpersona = @id", "@id", id)
            For Each c In BE.Locales
                ' The old values are matched by secuencia. A local whose secuencia was not stored
                ' before gets a NULL codigo and an idalmacen of 0.
                Dim a = antes.Select("secuencia = " & Val(c.SECUENCIA))
                l.Ejecutar("INSERT INTO persona_local (idpersona, secuencia, numero_identidad, agencia, direccion, departamento, provincia, distrito, zona, idagencia, idzona, " &
                           "ubigeo, observacion, codigo, idalmacen) VALUES (@id, CAST(@SECUENCIA AS int), @NUMERO_IDENTIDAD, @AGENCIA, @DIRECCION, @DEPARTAMENTO, @PROVINCIA, @DISTRITO, @ZONA, " &
                           "@IDAGENCIA, @IDZONA, @UBIGEO, @OBSERVACION, @codigo, COALESCE(@idalmacen, 0))",
                           Datos.DeBE(c, "@id", id, "@codigo", If(a.Length > 0, a(0)("codigo"), Nothing), "@idalmacen", If(a.Length > 0, a(0)("idalmacen"), Nothing)))
            Next
        End If
    End Sub

    ''' <summary>Annuls the person (codigo_estado 02).</summary>
    Public Shared Function anular(ByVal IdPersona As Object) As Boolean
        ' Reuses the person's audit record (0 when it has none) and logs ANULADO on it. The row is
        ' kept and only marked '02'.
        Dim a = Datos.Auditar(CInt(If(Datos.Escalar("SELECT idauditoria FROM persona WHERE idpersona = @id", "@id", CInt(IdPersona)), 0)), "ANULADO")
        Return Datos.Ejecutar("UPDATE persona SET codigo_estado = '02', idauditoria = @a WHERE idpersona = @id", "@id", CInt(IdPersona), "@a", a) > 0
    End Function

    ''' <summary>The id of the person found: TipoPersona (0 any) and, when given, Flag_Multiple (the one "various"
    ''' customer), identity type and number; 0 when none.</summary>
    Public Shared Function Obtener_IdPersona(ByVal TipoPersona As Integer, ByVal Flag_Multiple As String, ByVal Tipo_Identidad As Object, ByVal Numero_Identidad As Object) As Integer
        ' Annulled people are skipped. When several match, the lowest id wins.
        Dim sql = "SELECT MIN(p.idpersona) FROM persona p WHERE p.codigo_estado <> '02'"
        If TipoPersona <> 0 Then sql &= " AND p.idpersona IN (SELECT t.idpersona FROM persona_tipo t WHERE t.tipo = @tipo)"
        ' Each condition is added only when its value is given, so an empty Flag_Multiple,
        ' identity type or number does not narrow the search.
        If Flag_Multiple <> "" Then sql &= " AND p.flag_multiple = @multiple"
        If CStr(If(Tipo_Identidad, "")) <> "" Then sql &= " AND p.tipo_identidad = @ti"
        If CStr(If(Numero_Identidad, "")) <> "" Then sql &= " AND p.numero_identidad = @ni"
        ' A query with no match gives a NULL MIN, and the method turns it into 0.
        Return CInt(Val(If(Datos.Escalar(sql, "@tipo", TipoPersona, "@multiple", Flag_Multiple, "@ti", CStr(If(Tipo_Identidad, "")), "@ni", CStr(If(Numero_Identidad, ""))), 0)))
    End Function

    ''' <summary>How many role rows of TipoPersona the person has (0: not yet in that role).</summary>
    Public Shared Function Contar_Registro(ByVal IdPersona As Object, ByVal TipoPersona As Integer) As Integer
        ' 0 means the person has no row for that role yet. Nothing as the id is treated as 0.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM persona_tipo WHERE idpersona = @id AND tipo = @tipo", "@id", CInt(Val(If(IdPersona, 0))), "@tipo", TipoPersona))
    End Function

    ''' <summary>One column of the person as text (numero_identidad, flag_extranjero, persona ...); Defecto when none.</summary>
    Public Shared Function Obtener_Variable(ByVal IdPersona As Object, ByVal Columna As String, ByVal Defecto As String) As String
        ' Because the column name is joined into the SQL text, it is first trimmed and
        ' lower-cased, then checked against ColumnasPersona (plus idpersona). Any other name
        ' returns Defecto without running a query.
        Dim nombre = Columna.Trim().ToLower()
        If nombre <> "idpersona" AndAlso Array.IndexOf(Array.ConvertAll(ColumnasPersona.Split(","c), Function(c) c.Trim()), nombre) < 0 Then Return Defecto
        Dim v = Datos.Escalar("SELECT " & nombre & " FROM persona WHERE idpersona = @id", "@id", CInt(Val(If(IdPersona, 0))))
        ' Defecto is also returned when the query comes back with Nothing.
        Return If(v Is Nothing, Defecto, CStr(v))
    End Function

    ''' <summary>
    ''' The person's name, or "" when there is none.
    ''' </summary>
    Public Shared Function Obtener_Persona(ByVal IdPersona As Object) As String
        Return Obtener_Variable(IdPersona, "persona", "")
    End Function

    ''' <summary>True when the RUC (taxpayer number) is well formed: 11 digits, known prefix, check digit.</summary>
    Public Shared Function Verifica_RUC(ByVal Ruc As String) As Boolean
        Ruc = If(Ruc, "").Trim()
        ' Anything other than exactly 11 digits after trimming is rejected, including Nothing,
        ' which becomes "".
        If Ruc.Length <> 11 OrElse Not Ruc.All(AddressOf Char.IsDigit) Then Return False
        If Not {"10", "15", "16", "17", "20"}.Contains(Ruc.Substring(0, 2)) Then Return False
        ' The first ten digits are multiplied by these weights and summed, and the check digit is
        ' 11 minus the remainder mod 11. For 20100000009 the sum is 2·5 + 1·3 = 13, and 13 mod 11
        ' = 2, so the check digit is 9, which matches.
        Dim pesos = {5, 4, 3, 2, 7, 6, 5, 4, 3, 2}
        Dim suma = 0
        For i = 0 To 9
            suma += pesos(i) * (AscW(Ruc(i)) - 48)
        Next
        Dim digito = 11 - (suma Mod 11)
        ' The two results that do not fit in one digit are folded back: a remainder of 1 gives 10,
        ' which becomes 0, and a remainder of 0 gives 11, which becomes 1.
        If digito = 10 Then digito = 0
        If digito = 11 Then digito = 1
        Return digito = AscW(Ruc(10)) - 48
    End Function

    ''' <summary>The customer's id for a message destination (its e-mail, phone or identity number); DBNull when none.</summary>
    Public Shared Function IdPersonaOnline(ByVal Destino As Object) As Object
        ' DBNull and Nothing are both treated as "".
        Dim d = CStr(If(IsDBNull(Destino), "", If(Destino, "")))
        ' The destination is compared exactly with email1, movil, telefono and numero_identidad.
        ' When several people match, the lowest id is returned.
        Dim v = Datos.Escalar("SELECT MIN(idpersona) FROM persona WHERE email1 = @d OR movil = @d OR telefono = @d OR numero_identidad = @d", "@d", d)
        Return If(v, CObj(DBNull.Value))
    End Function

    ''' <summary>The first sales document of the person ("serie-numero"), "" when none.</summary>
    Public Shared Function buscarPersonaEnDocumentos(ByVal IdPersona As Object) As String
        ' The "serie-numero" text is built first and MIN is taken over that text, so "first"
        ' follows character order: 10-5 comes before 9-1.
        Return CStr(If(Datos.Escalar("SELECT MIN(CAST(numero_serie AS varchar(10)) || '-' || CAST(numero_documento AS varchar(20))) FROM cabecera_documento WHERE idpersona = @id",
                                     "@id", CInt(IdPersona)), ""))
    End Function

    ''' <summary>The first warehouse movement of the person, "" when none.</summary>
    Public Shared Function buscarPersonaEnAlmacen(ByVal IdPersona As Object) As String
        ' Same text MIN as buscarPersonaEnDocumentos, but over the kardex movements.
        Return CStr(If(Datos.Escalar("SELECT MIN(CAST(numero_serie AS varchar(10)) || '-' || CAST(numero_documento AS varchar(20))) FROM kardex WHERE idpersona = @id",
                                     "@id", CInt(IdPersona)), ""))
    End Function

    ''' <summary>The first purchase or warehouse document of the supplier, "" when none.</summary>
    Public Shared Function buscarPersonaEnDocumentosInventarios(ByVal IdPersona As Object) As String
        ' The warehouse movements are checked first, and the sales documents only when there are
        ' none.
        Dim r = buscarPersonaEnAlmacen(IdPersona)
        If r = "" Then r = buscarPersonaEnDocumentos(IdPersona)
        Return r
    End Function

    ''' <summary>The related companies (persona_tipo rows with flag_vinculada 'S'): idpersona, persona, numero_identidad, cuenta.</summary>
    Public Shared Function traerPersonasVinculadas() As DataTable
        ' A person comes back once for each persona_tipo row flagged 'S', so a person flagged in
        ' two roles appears twice.
        Return Datos.Tabla("SELECT p.idpersona, p.persona, p.numero_identidad, t.cuenta FROM persona p INNER JOIN persona_tipo t ON t.idpersona = p.idpersona " &
                           "WHERE t.flag_vinculada = 'S'")
    End Function

    ''' <summary>
    ''' Returns an empty ClienteCanalVenta when the person has no channel row.
    ''' </summary>
    Public Shared Function traerCanalCliente(ByVal IdPersona As Object) As Persona_BE.ClienteCanalVenta
        Return If(Datos.Obtener(Of Persona_BE.ClienteCanalVenta)("SELECT idpersona, idcanal, idlista, idprecio FROM persona_canal WHERE idpersona = @id",
                                                                  "@id", CInt(Val(If(IdPersona, 0)))), New Persona_BE.ClienteCanalVenta)
    End Function

    ''' <summary>
    ''' Returns an empty clienteVendedoresBE when the person has no seller.
    ''' </summary>
    Public Shared Function Listar_Todos_ClienteVendedores(ByVal IdPersona As Object) As Persona_BE.clienteVendedoresBE
        Return If(Datos.Obtener(Of Persona_BE.clienteVendedoresBE)("SELECT idpersona, idvendedor FROM persona_vendedor WHERE idpersona = @id",
                                                                    "@id", CInt(Val(If(IdPersona, 0)))), New Persona_BE.clienteVendedoresBE)
    End Function

    ''' <summary>Contacts of the person; Filtro is given SQL; Activos "S" only the active ones.</summary>
    Public Shared Function Listar_Todos_Contactos(ByVal IdPersona As Object, ByVal Filtro As String, ByVal Activos As String) As DataTable
        ' Activos "S" keeps only contacts with codigo_estado '01'. Any other value lists them all.
        Return Datos.Tabla("SELECT idpersona, secuencia, contacto, email1, email2, telefono, celular, telefono2, direccion, cargo, nextel, flag_compras, ciudad, " &
                           "codigo_estado, idauditoria FROM persona_contacto WHERE idpersona = @id" & If(Activos = "S", " AND codigo_estado = '01'", "") &
                           Datos.Filtro(Filtro) & " ORDER BY secuencia", "@id", CInt(Val(If(IdPersona, 0))))
    End Function

    ''' <summary>Bank accounts of the person; Filtro is given SQL.</summary>
    Public Shared Function Listar_Todos_Cuentas_Bancos(ByVal IdPersona As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT idpersona, secuencia, codigo_banco, codigo_moneda, numero_cuenta, cci, tipo_cuenta, flag_detraccion, flag_compras, flag_cts, " &
                           "flag_proveedores, codigo_estado, idauditoria FROM persona_cuenta_banco WHERE idpersona = @id" & Datos.Filtro(Filtro) & " ORDER BY secuencia",
                           "@id", CInt(Val(If(IdPersona, 0))))
    End Function

    ''' <summary>Delivery places (stores) of the customer (0: every customer's), as idlocal/nombre_local for the order screens, with the store's code in the customer's files and its warehouse.</summary>
    Public Shared Function traerLocales(ByVal IdPersona As Integer) As DataTable
        ' With @id = 0 the condition is true for every row, so the locales of all customers come
        ' back, sorted by customer and secuencia. idlocal is the secuencia, so it is unique only
        ' within one customer.
        Return Datos.Tabla("SELECT secuencia, idpersona, numero_identidad, agencia, direccion, departamento, provincia, distrito, zona, idagencia, idzona, ubigeo, observacion, " &
                           "secuencia AS idlocal, agencia AS nombre_local, codigo, COALESCE(idalmacen, 0) AS idalmacen FROM persona_local WHERE (@id = 0 OR idpersona = @id) ORDER BY idpersona, secuencia", "@id", IdPersona)
    End Function

#End Region

#Region "Trabajador"

    ''' <summary>
    ''' Like ColumnasPersona, this list serves as the INSERT columns, the parameters and the SET
    ''' clause of the trabajador saves, and idpersona is handled apart. fecha_ingreso and
    ''' fecha_egreso are fed from FechaIngreso and FechaEgreso by the callers.
    ''' </summary>
    Private Const ColumnasTrabajador As String = "secuencia, fecha_ingreso, codigoestado, idarea, idcargo, idempresa, saludobienvenida, saludodespedida, genero, " &
        "fecha_egreso, idauditoria, usuariocreacion, sucursal, codigo_marca, idsede, maquinacreacion, division, gerencia, flag_egreso, idmodalidad"

    ''' <summary>Workers (persona_tipo 3) with their data, if any (names as the grid shows them; SECUENCIA null where none); Filtro is given SQL over c (trabajador).</summary>
    Public Shared Function ListarDatosComplementarios(ByVal Filtro As String) As DataTable
        ' Every person holding role 3 is listed. Because trabajador is left-joined, a worker with
        ' no record still shows up (SECUENCIA NULL), and a worker with several records shows up
        ' once for each.
        Return Datos.Tabla("SELECT p.idpersona, p.persona AS PERSONA, p.tipo_identidad AS TIPO_IDENTIDAD, ti.abreviado AS tipo_documento, p.numero_identidad AS NUMERO_IDENTIDAD, p.fecha_nac AS FECHA_NACIMIENTO, " &
            "c.fecha_ingreso AS FECHA_INGRESO, c.fecha_egreso AS FECHA_EGRESO, c.codigoestado AS CODIGO_ESTADO, c.genero AS GENERO, c.saludobienvenida AS SALUDO_BIENVENIDA, " &
            "c.saludodespedida AS SALUDO_DESPEDIDA, e.empresa AS EMPRESA, a.area AS AREA, g.cargo AS CARGO, c.division AS DIVISION, c.gerencia AS GERENCIA, s.sede AS SEDE, " &
            "c.idempresa AS IDEMPRESA, c.secuencia AS SECUENCIA, m.modalidad AS MODALIDAD FROM persona p INNER JOIN persona_tipo pt ON pt.idpersona = p.idpersona AND pt.tipo = 3 " &
            "LEFT JOIN trabajador c ON c.idpersona = p.idpersona LEFT JOIN empresa e ON e.idempresa = c.idempresa " &
            "LEFT JOIN area a ON a.idarea = c.idarea LEFT JOIN cargo g ON g.idcargo = c.idcargo LEFT JOIN sede s ON s.idsede = c.idsede LEFT JOIN modalidad m ON m.idmodalidad = c.idmodalidad LEFT JOIN tipo_identidad ti ON ti.tipo_identidad = p.tipo_identidad WHERE 1 = 1" &
            Datos.Filtro(Filtro) & " ORDER BY p.persona")
    End Function

    Public Shared Function ObtenerDatosComplementarios(ByVal IdPersona As Object) As Persona_BE.TrabajadorBE
        ' fecha_ingreso and fecha_egreso are also read under the aliases fechaingreso and
        ' fechaegreso, and the rows come newest secuencia first. When no row is found, an empty
        ' TrabajadorBE is returned.
        Return If(Datos.Obtener(Of Persona_BE.TrabajadorBE)("SELECT idpersona, fecha_ingreso AS fechaingreso, fecha_egreso AS fechaegreso, " & ColumnasTrabajador & " FROM trabajador WHERE idpersona = @id ORDER BY secuencia DESC",
                                                              "@id", CInt(Val(If(IdPersona, 0)))), New Persona_BE.TrabajadorBE)
    End Function

    ''' <summary>The worker's first record is secuencia 1: the screens open secuencia 0 as a worker with no record.</summary>
    Public Shared Function NuevoDatosComplementarios(ByVal BE As Persona_BE.TrabajadorBE) As Boolean
        ' A Secuencia of 0 is saved as 1. Genero and Flag_Egreso go through Letra, so an unset
        ' character is stored as NULL.
        Return Grabar(BE, "INSERT INTO trabajador (idpersona, " & ColumnasTrabajador & ") VALUES (@idpersona, " & Parametros(ColumnasTrabajador) & ")",
                      Datos.DeBE(BE, "@secuencia", If(BE.Secuencia = 0, 1, BE.Secuencia), "@genero", Letra(BE.Genero), "@flag_egreso", Letra(BE.Flag_Egreso), "@fecha_ingreso", BE.FechaIngreso, "@fecha_egreso", BE.FechaEgreso))
    End Function

    Public Shared Function ActualizaDatosComplementarios(ByVal BE As Persona_BE.TrabajadorBE) As Boolean
        ' The row is found by idpersona and secuencia, so BE.Secuencia must be the stored one.
        ' With no matching row, Grabar returns False and nothing else is written.
        Return Grabar(BE, "UPDATE trabajador SET " & Asignaciones(ColumnasTrabajador) & " WHERE idpersona = @idpersona AND secuencia = @secuencia",
                      Datos.DeBE(BE, "@genero", Letra(BE.Genero), "@flag_egreso", Letra(BE.Flag_Egreso), "@fecha_ingreso", BE.FechaIngreso, "@fecha_egreso", BE.FechaEgreso))
    End Function

    ''' <summary>Writes the worker's row (Sql) and, with it, the brands and stores ticked for the worker, as Marca_BL.TraerMarcasPorPersona and
    ''' ReposicionesLocal_BL.traerLocalPorPersona read them; False when no row was written.</summary>
    Private Shared Function Grabar(ByVal BE As Persona_BE.TrabajadorBE, ByVal Sql As String, ByVal Valores As Object()) As Boolean
        ' The worker row, its brands and its stores are written in one batch. When the row write
        ' touches nothing, the method returns before the lists are changed.
        Using l As New Datos.Lote
            If l.Ejecutar(Sql, Valores) = 0 Then Return False
            ' The brands and stores are replaced entirely: all of the person's rows are deleted,
            ' then the current lists are inserted.
            l.Ejecutar("DELETE FROM marca_persona WHERE idpersona = @id", "@id", BE.IdPersona)
            For Each m In BE.Marcas
                l.Ejecutar("INSERT INTO marca_persona (idpersona, codigo_marca) VALUES (@id, @IdMarca)", Datos.DeBE(m, "@id", BE.IdPersona))
            Next
            l.Ejecutar("DELETE FROM reposicion_local_persona WHERE idpersona = @id", "@id", BE.IdPersona)
            For Each c In BE.Locales
                l.Ejecutar("INSERT INTO reposicion_local_persona (idpersona, idlocal) VALUES (@id, @IdLocal)", Datos.DeBE(c, "@id", BE.IdPersona))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' The default Char (ChrW(0)) marks "not set" and becomes Nothing. Any other character becomes
    ''' a one-letter string.
    ''' </summary>
    Private Shared Function Letra(ByVal c As Char) As String
        Return If(c = ChrW(0), Nothing, CStr(c))
    End Function

    Public Shared Function traerPersonas_Horarios(ByVal IdPersona As Object, ByVal Codigo_Horario As Object) As Persona_BE.personas_horarios
        ' Returns an empty personas_horarios when the person has no such schedule. Nothing values
        ' are treated as 0.
        Return If(Datos.Obtener(Of Persona_BE.personas_horarios)("SELECT idpersona, codigo_horario, dni, idauditoria FROM personas_horarios WHERE idpersona = @id AND codigo_horario = @h",
                                                                "@id", CInt(Val(If(IdPersona, 0))), "@h", CInt(Val(If(Codigo_Horario, 0)))), New Persona_BE.personas_horarios)
    End Function

    Public Shared Function Listar_Personas_Horarios_X_Key(ByVal BE As Persona_BE.personas_horarios) As DataTable
        Return Datos.Tabla("SELECT idpersona, codigo_horario, dni, idauditoria FROM personas_horarios WHERE idpersona = @IdPersona AND codigo_horario = @Codigo_Horario", Datos.DeBE(BE))
    End Function

    Public Shared Function Nuevo_Personas_Horarios(ByVal BE As Persona_BE.personas_horarios) As Boolean
        Return Datos.Ejecutar("INSERT INTO personas_horarios (idpersona, codigo_horario, dni, idauditoria) VALUES (@IdPersona, @Codigo_Horario, @DNI, @IdAuditoria)", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function Actualiza_Personas_Horarios(ByVal BE As Persona_BE.personas_horarios) As Boolean
        ' The WHERE tests only idpersona, so every schedule row of the person gets this
        ' codigo_horario and dni.
        Return Datos.Ejecutar("UPDATE personas_horarios SET codigo_horario = @Codigo_Horario, dni = @DNI WHERE idpersona = @IdPersona", Datos.DeBE(BE)) > 0
    End Function

#End Region

#Region "Asistencia"

    ''' <summary>
    ''' Only active marks (codigo_estado '01') are listed. When the worker has several schedules,
    ''' the horario column shows the smallest schedule name.
    ''' </summary>
    Private Const ListaAsistencia As String = "SELECT a.id AS ID, a.id, a.codigo_trabajador AS CODIGO_TRABAJADOR, p.numero_identidad, p.persona AS PERSONA, " &
        "a.entrada_salida AS ENTRADA_SALIDA, a.fecha AS FECHA, a.hora AS HORA, a.reloj AS RELOJ, a.idsucursal, s.sucursal, a.idauditoria, (SELECT MIN(h.horario) " &
        "FROM personas_horarios ph INNER JOIN horario h ON h.codigo_horario = ph.codigo_horario WHERE ph.idpersona = a.idpersona) AS horario " &
        "FROM reg_asistencia a LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN m_sucursales s ON s.idsucursal = a.idsucursal WHERE a.codigo_estado = '01'"

    ''' <summary>Attendance marks; Filtro is given SQL over a (reg_asistencia).</summary>
    Public Shared Function listaRegAsistencia(ByVal Filtro As String) As DataTable
        Return Datos.Tabla(ListaAsistencia & Datos.Filtro(Filtro) & " ORDER BY a.fecha, a.hora")
    End Function

    ''' <summary>SQL: the whole minutes from the time B to the time A (texts or timestamps), negative when A is earlier.</summary>
    Private Shared Function Minutos(ByVal A As String, ByVal B As String) As String
        ' Subtracts the two values as times of day and floors the result to whole minutes. For
        ' example, A 08:20 and B 08:00 give 20, while A 07:59:30 and B 08:00 give -0.5, which
        ' floors to -1.
        Return "CAST(FLOOR(EXTRACT(EPOCH FROM CAST(" & A & " AS time) - CAST(" & B & " AS time)) / 60) AS int)"
    End Function

    ''' <summary>SQL: the minutes M as HH:MM.</summary>
    Private Shared Function HorasMinutos(ByVal M As String) As String
        ' Integer division and % split the minutes into hours and minutes, each padded to two
        ' digits, so 135 gives "02:15". It relies on M being an int, as Minutos makes it.
        Return "LPAD(CAST(" & M & " / 60 AS varchar(10)), 2, '0') || ':' || LPAD(CAST(" & M & " % 60 AS varchar(10)), 2, '0')"
    End Function

    ''' <summary>SQL over x.fecha and the worker's schedule hr (HorarioDeX): its column of that weekday, ing the entry, sal the exit.</summary>
    Private Shared Function DelDia(ByVal Columna As String) As String
        ' ISODOW numbers Monday 1 through Sunday 7, so 7 falls to ELSE and uses the dom column.
        ' The suffix is joined to the day prefix, so "ing" on a Monday reads hr.luning.
        Return "CASE EXTRACT(ISODOW FROM x.fecha) WHEN 1 THEN hr.lun" & Columna & " WHEN 2 THEN hr.mar" & Columna & " WHEN 3 THEN hr.mie" & Columna & " WHEN 4 THEN hr.jue" & Columna &
            " WHEN 5 THEN hr.vie" & Columna & " WHEN 6 THEN hr.sab" & Columna & " ELSE hr.dom" & Columna & " END"
    End Function

    ''' <summary>
    ''' Uses the same ISODOW numbering as DelDia, with Sunday taken by ELSE.
    ''' </summary>
    Private Const DiaSemana As String = "CASE EXTRACT(ISODOW FROM x.fecha) WHEN 1 THEN 'LUNES' WHEN 2 THEN 'MARTES' WHEN 3 THEN 'MIERCOLES' WHEN 4 THEN 'JUEVES' WHEN 5 THEN 'VIERNES' " &
        "WHEN 6 THEN 'SABADO' ELSE 'DOMINGO' END AS dia_semana"

    ''' <summary>The worker's (x.idpersona) last record t with its area ar, and the schedule hr assigned to the worker.</summary>
    Private Const HorarioDeX As String = "LEFT JOIN trabajador t ON t.idpersona = x.idpersona AND t.secuencia = (SELECT MAX(t2.secuencia) FROM trabajador t2 WHERE t2.idpersona = x.idpersona) " &
        "LEFT JOIN area ar ON ar.idarea = t.idarea LEFT JOIN horario hr ON hr.codigo_horario = (SELECT MIN(ph.codigo_horario) FROM personas_horarios ph WHERE ph.idpersona = x.idpersona) "

    ''' <summary>Per worker and day: first entry (ingreso), last exit (salida) and the time between (horas_trabajadas HH:MM, as whole
    ''' hours horas_trabajadas1 and minutos_trabajados, total_horas in hours), the minutes late against the entry of the worker's
    ''' schedule (horario) that weekday (tardanzas), day name and week, and the worker's area, cargo, gerencia, empresa and
    ''' fecha_ingreso; Filtro is given SQL over a.</summary>
    Public Shared Function listaRegAsistenciaDia(ByVal Filtro As String) As DataTable
        ' The inner query x makes one row per worker, day and branch: the earliest E mark and the
        ' latest S mark, with the minutes between them clamped at 0, and 0 when either mark is
        ' missing. For example, entry 08:12 and exit 17:45 give 573 minutes: 9 hours and 33
        ' minutes, "09:33" and 9.55. A schedule entry of 08:00 gives tardanzas 12.
        Return Datos.Tabla("SELECT x.*, s.sucursal, x.minutos / 60 AS horas_trabajadas1, x.minutos % 60 AS minutos_trabajados, " &
            HorasMinutos("x.minutos") & " AS horas_trabajadas, ROUND(x.minutos / 60.0, 2) AS total_horas, " &
            DiaSemana & ", CAST(EXTRACT(WEEK FROM x.fecha) AS int) AS semana, hr.horario, COALESCE(GREATEST(0, " & Minutos("x.ingreso", DelDia("ing")) & "), 0) AS tardanzas, " &
            "ar.area, ca.cargo, t.gerencia, e.empresa, t.fecha_ingreso " &
            "FROM (SELECT a.idpersona, p.persona, p.numero_identidad, a.fecha, MIN(CASE WHEN a.entrada_salida = 'E' THEN a.hora END) AS ingreso, " &
            "MAX(CASE WHEN a.entrada_salida = 'S' THEN a.hora END) AS salida, a.idsucursal, COALESCE(GREATEST(0, " &
            Minutos("MAX(CASE WHEN a.entrada_salida = 'S' THEN a.hora END)", "MIN(CASE WHEN a.entrada_salida = 'E' THEN a.hora END)") & "), 0) AS minutos " &
            "FROM reg_asistencia a LEFT JOIN persona p ON p.idpersona = a.idpersona " &
            "WHERE a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " GROUP BY a.idpersona, p.persona, p.numero_identidad, a.fecha, a.idsucursal) x " &
            "LEFT JOIN m_sucursales s ON s.idsucursal = x.idsucursal " & HorarioDeX & "LEFT JOIN cargo ca ON ca.idcargo = t.idcargo " &
            "LEFT JOIN empresa e ON e.idempresa = t.idempresa ORDER BY x.fecha, x.persona")
    End Function

    ''' <summary>Attendance of the head office per worker and day: num_doc, apellidos, nombres, fecha, first entry (entro) and last
    ''' exit (salio), and against the worker's schedule that weekday (found as listaRegAsistenciaDia finds it): the day's name, the
    ''' group (the worker's area), the shift (turno) with its entry and exit (horario_ingreso, horario_salida), the late entry
    ''' (tardanzas), early exit (adelanto), time after the exit (horas_extras), the shift's time missed (horas_no_trabajadas: late
    ''' plus early) and the time from entry to exit (horas_trabajadas), each as HH:MM and in hours (*_decimal); Filtro is given SQL
    ''' over DC (reg_asistencia).</summary>
    Public Shared Function listaRegAsistenciaSedeCentral(ByVal Filtro As String) As DataTable
        ' tarde counts the minutes the entry came after the shift's entry, and antes counts the
        ' minutes the exit came before the shift's exit. Both are clamped at 0 and become 0 when a
        ' time is missing.
        Dim tarde = "COALESCE(GREATEST(0, " & Minutos("x.entro", DelDia("ing")) & "), 0)", antes = "COALESCE(GREATEST(0, " & Minutos(DelDia("sal"), "x.salio") & "), 0)"
        Dim columnas As New List(Of String)
        ' Each measure is first computed as y.m_<name> in minutes, then shown twice: as HH:MM and
        ' as hours rounded to 2 decimals in <name>_decimal.
        For Each c In {"tardanzas", "adelanto", "horas_extras", "horas_no_trabajadas", "horas_trabajadas"}
            columnas.Add(HorasMinutos("y.m_" & c) & " AS " & c & ", ROUND(y.m_" & c & " / 60.0, 2) AS " & c & "_decimal")
        Next
        ' For example, with a shift of 08:00–17:00, entro 08:10 and salio 16:50: tardanzas 10,
        ' adelanto 10, horas_extras 0 (since -10 is clamped), horas_no_trabajadas 20, and
        ' horas_trabajadas 520, shown as "08:40" and 8.67.
        Return Datos.Tabla("SELECT y.num_doc, y.apellidos, y.nombres, y.fecha, y.entro, y.salio, y.dia_semana, y.grupo, y.turno, y.horario_ingreso, y.horario_salida, " &
            String.Join(", ", columnas) & " FROM (SELECT x.*, " & DiaSemana & ", ar.area AS grupo, hr.horario AS turno, " &
            "CAST(CAST(" & DelDia("ing") & " AS time) AS varchar(8)) AS horario_ingreso, CAST(CAST(" & DelDia("sal") & " AS time) AS varchar(8)) AS horario_salida, " &
            tarde & " AS m_tardanzas, " & antes & " AS m_adelanto, COALESCE(GREATEST(0, " & Minutos("x.salio", DelDia("sal")) & "), 0) AS m_horas_extras, " &
            tarde & " + " & antes & " AS m_horas_no_trabajadas, COALESCE(GREATEST(0, " & Minutos("x.salio", "x.entro") & "), 0) AS m_horas_trabajadas " &
            "FROM (SELECT DC.idpersona, p.numero_identidad AS num_doc, COALESCE(p.apellido_paterno, '') || ' ' || COALESCE(p.apellido_materno, '') AS apellidos, p.nombres, DC.fecha, " &
            "MIN(CASE WHEN DC.entrada_salida = 'E' THEN DC.hora END) AS entro, MAX(CASE WHEN DC.entrada_salida = 'S' THEN DC.hora END) AS salio " &
            "FROM reg_asistencia DC INNER JOIN persona p ON p.idpersona = DC.idpersona WHERE DC.codigo_estado = '01'" & Datos.Filtro(Filtro) &
            " GROUP BY DC.idpersona, p.numero_identidad, p.apellido_paterno, p.apellido_materno, p.nombres, DC.fecha) x " & HorarioDeX & ") y ORDER BY y.fecha, y.apellidos")
    End Function

    Public Shared Function NuevoRegAsistencia(ByVal BE As IngresoSalidaTrabajador_BE) As Boolean
        ' The new mark is always saved as active ('01'), and the id the insert returns is stored
        ' in BE.ID.
        BE.ID = Datos.Insertar("INSERT INTO reg_asistencia (codigo_trabajador, idpersona, entrada_salida, fecha, hora, usuario_creacion, maquina_creacion, idauditoria, reloj, " &
            "idsucursal, codigo_estado) VALUES (@CODIGO_TRABAJADOR, @IDPERSONA, @ENTRADA_SALIDA, @FECHA, @HORA, @USUARIO_CREACION, @MAQUINA_CREACION, @IDAUDITORIA, @RELOJ, " &
            "@IDSUCURSAL, '01')", Datos.DeBE(BE))
        Return BE.ID > 0
    End Function

    ''' <summary>Annuls one attendance mark, keeping who did it.</summary>
    Public Shared Function Eliminar_Horario_Trabajador(ByVal Id As Object, ByVal Codigo_Usuario As String) As Boolean
        ' The mark is not deleted. It is set to '02', which the attendance lists leave out, and
        ' the user is stored as usuario_modificacion.
        Return Datos.Ejecutar("UPDATE reg_asistencia SET codigo_estado = '02', usuario_modificacion = @u WHERE id = @id", "@id", CInt(Id), "@u", Codigo_Usuario) > 0
    End Function

    ''' <summary>Today's date as the database gives it.</summary>
    Public Shared Function Obtener_FechaRegAsistencia() As Date
        ' CURRENT_TIMESTAMP carries the time as well, so the Date returned includes the database
        ' clock's time of day.
        Return CDate(Datos.Escalar("SELECT CURRENT_TIMESTAMP"))
    End Function

    ''' <summary>The name of the attendance clock.</summary>
    Public Shared Function Obtener_RelojPorId(ByVal IdReloj As Object) As String
        ' Returns "" when no clock has that id.
        Return CStr(If(Datos.Escalar("SELECT reloj FROM reloj WHERE idreloj = @id", "@id", CInt(Val(If(IdReloj, 0)))), ""))
    End Function

#End Region

#Region "Leads and campaigns"

    Public Shared Function ListarRsCampania(ByVal Filtro As String) As DataTable
        ' A campaign still comes back when its estado, ecommerce or marca is missing, because
        ' those are left joins and only their columns come back NULL.
        Return Datos.Tabla("SELECT a.idcampania AS IDCAMPANIA, a.campania AS CAMPANIA, a.idorder AS IDORDER, a.idecommerce AS IDECOMMERCE, ec.ecommerce AS DESCRIPCION_ECOMMERCE, " &
            "a.codigo_marca AS CODIGO_MARCA, m.marca AS MARCA, a.flag_cosecha AS FLAG_COSECHA, a.idmotor AS IDMOTOR, a.motor_promociones AS DESCRIPCION_MOTOR, " &
            "a.descuento AS DESCUENTO, a.dias_vigencia AS DIAS_VIGENCIA, a.codigo_estado AS CODIGO_ESTADO, e.estado AS ESTADO, a.idauditoria AS IDAUDITORIA " &
            "FROM rs_campania a LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado LEFT JOIN ecommerce ec ON ec.idecommerce = a.idecommerce " &
            "LEFT JOIN marca m ON m.codigo_marca = a.codigo_marca WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.idcampania")
    End Function

    Public Function traerRsCampaniaPorID(ByVal Id As Integer) As Persona_BE.RsCampaniaBE
        ' idcampania is read under the alias id_campania so it fills Id_Campania, the property
        ' that nuevoRsCampania and actualizarRsCampania use.
        Return Datos.Obtener(Of Persona_BE.RsCampaniaBE)("SELECT idorder, idecommerce, ecommerce, codigo_marca, marca, idcampania AS id_campania, campania, flag_cosecha, idmotor, " &
            "motor_promociones, idauditoria, codigo_estado, descuento, dias_vigencia FROM rs_campania WHERE idcampania = @id", "@id", Id)
    End Function

    Public Shared Function nuevoRsCampania(ByVal BE As Persona_BE.RsCampaniaBE) As Boolean
        ' A Nothing Codigo_Estado is saved as '01'. The new id is stored in BE.Id_Campania.
        BE.Id_Campania = Datos.Insertar("INSERT INTO rs_campania (idorder, idecommerce, ecommerce, codigo_marca, marca, campania, flag_cosecha, idmotor, motor_promociones, " &
            "idauditoria, codigo_estado, descuento, dias_vigencia) VALUES (@IdOrder, @IdEcommerce, @Ecommerce, @Codigo_Marca, @Marca, @Campania, @Flag_Cosecha, @IdMotor, " &
            "@Motor_Promociones, @IdAuditoria, COALESCE(@Codigo_Estado, '01'), @Descuento, @Dias_Vigencia)", Datos.DeBE(BE))
        Return BE.Id_Campania > 0
    End Function

    Public Shared Function actualizarRsCampania(ByVal BE As Persona_BE.RsCampaniaBE) As Boolean
        ' idauditoria is not part of the SET, so an update keeps the campaign's original audit
        ' record.
        Return Datos.Ejecutar("UPDATE rs_campania SET idorder = @IdOrder, idecommerce = @IdEcommerce, ecommerce = @Ecommerce, codigo_marca = @Codigo_Marca, marca = @Marca, " &
            "campania = @Campania, flag_cosecha = @Flag_Cosecha, idmotor = @IdMotor, motor_promociones = @Motor_Promociones, codigo_estado = @Codigo_Estado, " &
            "descuento = @Descuento, dias_vigencia = @Dias_Vigencia WHERE idcampania = @Id_Campania", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Leads created between the dates; Filtro is given SQL over a (rs_persona).</summary>
    Public Shared Function ListarRsPersona(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As String) As DataTable
        ' Both bounds are whole days. Hasta of a day d becomes the start of d+1 and is compared
        ' with <, so all of d is included. With no Hasta, the bound starts from MaxValue minus one
        ' day so that adding the day cannot overflow. With no Desde, the range starts at MinValue.
        Return Datos.Tabla("SELECT a.idpersona, a.persona, a.referencia, a.idcampania, c.campania, a.json, a.flag_alta, a.fecha_creacion, a.fecha_actualizacion " &
            "FROM rs_persona a LEFT JOIN rs_campania c ON c.idcampania = a.idcampania WHERE a.fecha_creacion >= @desde AND a.fecha_creacion < @hasta" &
            Datos.Filtro(Filtro) & " ORDER BY a.fecha_creacion", "@desde", CDate(If(Desde, Date.MinValue)).Date, "@hasta", CDate(If(Hasta, Date.MaxValue.AddDays(-1))).Date.AddDays(1))
    End Function

    Public Function traerRsPersonaPorID(ByVal Id As Integer) As Persona_BE.RsBE
        Return Datos.Obtener(Of Persona_BE.RsBE)("SELECT * FROM rs_persona WHERE idpersona = @id", "@id", Id)
    End Function

    Public Shared Function actualizarRsPersona(ByVal BE As Persona_BE.RsBE) As Boolean
        ' fecha_actualizacion is set from the database clock, not from BE, and fecha_creacion is
        ' left untouched.
        Return Datos.Ejecutar("UPDATE rs_persona SET numero_identidad = @Numero_Identidad, apellido_paterno = @Apellido_Paterno, apellido_materno = @Apellido_Materno, " &
            "apellidos = @Apellidos, persona = @Persona, nombres = @Nombres, fecha_actualizacion = CURRENT_TIMESTAMP, flag_alta = @Flag_Alta, referencia = @Referencia, " &
            "idcampania = @IdCampania, json = @Json, idlead = @IdLead, direccion = @Direccion, email1 = @EMail1, sexo = @Sexo, telf = @Telf, " &
            "fechanacimiento = @fechanacimiento WHERE idpersona = @IdPersona", Datos.DeBE(BE)) > 0
    End Function

#End Region

End Class
