''' <summary>Auxiliaries (the persons of accounting: customers 01, suppliers 02, staff 03 ...) over persona and persona_tipo.</summary>
Public Class Auxiliar_BL

    Private Shared Function Tipo(ByVal Tipo_Auxiliar As Object) As Integer
        Return CInt(Val(If(Tipo_Auxiliar, "1")))
    End Function

    ''' <summary>The auxiliary (Codigo_Auxiliar is idpersona); an empty one with blank name and number when it does not exist.</summary>
    Public Shared Function Obtener(ByVal Codigo_Auxiliar As Object, ByVal Tipo_Auxiliar As Object, ByVal Local As Boolean) As Auxiliar_BE
        Dim BE = Datos.Obtener(Of Auxiliar_BE)("SELECT p.idpersona AS codigo_auxiliar, p.persona AS auxiliar, p.*, @tipo AS tipo_auxiliar FROM persona p WHERE p.idpersona = @id",
                                               "@id", CInt(Val(If(Codigo_Auxiliar, 0))), "@tipo", CStr(If(Tipo_Auxiliar, "01")))
        Return If(BE, New Auxiliar_BE With {.Auxiliar = "", .Numero_Identidad = ""})
    End Function

    ''' <summary>The id of the person with that identity number (or, without one, that name); 0 when none.</summary>
    Public Shared Function Obtener_Codigo_Auxiliar(ByVal Tipo_Auxiliar As Object, ByVal Tipo_Identidad As Object, ByVal Numero_Identidad As Object, ByVal Auxiliar As Object,
                                                   ByVal Local As Boolean) As Integer
        Dim numero = CStr(If(Numero_Identidad, "")).Trim()
        Return CInt(Val(If(Datos.Escalar("SELECT MIN(idpersona) FROM persona WHERE codigo_estado = '01' AND " &
            If(numero <> "", "numero_identidad = @n AND (tipo_identidad = @ti OR COALESCE(@ti, '') = '')", "persona = @a"),
            "@n", numero, "@ti", CStr(If(Tipo_Identidad, "")), "@a", CStr(If(Auxiliar, ""))), 0)))
    End Function

    ''' <summary>Inserts the person as an auxiliary of its type; returns its id.</summary>
    Public Shared Function Nuevo(ByVal BE As Auxiliar_BE, ByVal Local As Boolean) As Integer
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(0, "CREACION")
            Dim id = l.Insertar("INSERT INTO persona (persona, apellido_paterno, apellido_materno, nombres, flag_pnatural, tipo_identidad, numero_identidad, direccion, direccion_entrega, " &
                "telefono, movil, email1, contacto, flag_multiple, flag_extranjero, codigo_pais, codigo_estado, idauditoria) VALUES (@Auxiliar, @Apellido_Paterno, @Apellido_Materno, " &
                "@Nombres, COALESCE(@Flag_PNatural, 'N'), NULLIF(@Tipo_Identidad, ''), @Numero_Identidad, @Direccion, @Direccion_Entrega, @Telefono, @Movil, @Email1, @Contacto, " &
                "COALESCE(@Flag_Multiple, 'N'), COALESCE(@Flag_Extranjero, 'N'), @Codigo_Pais, COALESCE(@Codigo_Estado, '01'), @aud)", Datos.DeBE(BE, "@aud", aud))
            l.Ejecutar("INSERT INTO persona_tipo (idpersona, tipo) VALUES (@id, @t)", "@id", id, "@t", Tipo(BE.Tipo_Auxiliar))
            l.Confirmar()
            Return id
        End Using
    End Function

    ''' <summary>Makes the person (e.g. a member of staff) an auxiliary of the type as well; True when it is one.</summary>
    Public Shared Function Actualiza_Personal(ByVal Codigo_Auxiliar As Object, ByVal Tipo_Auxiliar As Object) As Boolean
        Dim id = CInt(Val(If(Codigo_Auxiliar, 0)))
        Datos.Ejecutar("INSERT INTO persona_tipo (idpersona, tipo) SELECT @id, @t WHERE EXISTS (SELECT 1 FROM persona WHERE idpersona = @id) " &
                       "AND NOT EXISTS (SELECT 1 FROM persona_tipo WHERE idpersona = @id AND tipo = @t)", "@id", id, "@t", Tipo(Tipo_Auxiliar))
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM persona_tipo WHERE idpersona = @id AND tipo = @t", "@id", id, "@t", Tipo(Tipo_Auxiliar))) > 0
    End Function

End Class
