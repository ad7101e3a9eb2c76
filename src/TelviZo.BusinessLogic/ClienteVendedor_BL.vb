''' <summary>Sellers, collectors and delivery men of the wholesale business (vendedor).</summary>
Public Class ClienteVendedor_BL

    Public Shared Function Obtener(ByVal Codigo_Vendedor As Object) As ClienteVendedor_BE
        ' Val turns a null or text code into a number (0 when none), and a missed lookup yields a
        ' new empty entity.
        Return If(Datos.Obtener(Of ClienteVendedor_BE)("SELECT * FROM vendedor WHERE codigo_vendedor = @id", "@id", CInt(Val(If(Codigo_Vendedor, 0)))), New ClienteVendedor_BE)
    End Function

    ''' <summary>True when a seller with that identity document exists already.</summary>
    Public Shared Function Validar_Vendedor_NroDoc(ByVal NroDoc As Object) As Boolean
        ' Sellers in state '05' are not counted, so their document number can be used again.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM vendedor WHERE documento_identidad = @d AND codigo_estado <> '05'", "@d", CStr(If(NroDoc, "")))) > 0
    End Function

    ''' <summary>Adds the seller; Enviado marks it as already sent to the branches.</summary>
    Public Shared Function Nuevo(ByVal BE As ClienteVendedor_BE, ByVal Enviado As Boolean) As Boolean
        ' Campos drives both lists: each ", " becomes ", @", so "vendedor, abreviado" gives
        ' "@vendedor, @abreviado", and the values come from Datos.DeBE together with @env and a
        ' new CREACION audit id.
        BE.Codigo_Vendedor = Datos.Insertar("INSERT INTO vendedor (" & Campos & ", flag_enviado, idauditoria) VALUES (@" & Campos.Replace(", ", ", @") & ", @env, @aud)",
                                            Datos.DeBE(BE, "@env", If(Enviado, "S", "N"), "@aud", Datos.Auditar(0, "CREACION")))
        Return BE.Codigo_Vendedor > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As ClienteVendedor_BE) As Boolean
        ' The SET list is built from the same Campos, giving items such as "codigo_estado =
        ' @codigo_estado", so a column added to Campos is saved by both Nuevo and Actualiza.
        Dim sets = String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) c.Trim() & " = @" & c.Trim()))
        Return Datos.Ejecutar("UPDATE vendedor SET " & sets & " WHERE codigo_vendedor = @Codigo_Vendedor", Datos.DeBE(BE)) > 0
    End Function

    Private Const Campos As String = "vendedor, abreviado, codigo_personal, codigo_estado, codigo_cargo_vendedor, documento_identidad, direccion, telefono, fecha_nacimiento, " &
        "fecha_ingreso, sexo, flag_cobradores, flag_vendedores, flag_comisiones, codigo_ubigeo, flag_repartidor, codigo_jefe, flag_supervisor, idpersona, flag_mayorista, idzona, idarea, idmodulo"

End Class
