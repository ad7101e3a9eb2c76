''' <summary>What each user may do with each movement type in a warehouse (table almacen_privilegio: flag_r read,
''' flag_w write, flag_d delete).</summary>
Public Class Almacen_Privilegio_BL

    Public Shared Function Listar_Todos(ByVal IdAlmacen As Integer) As DataTable
        Return Datos.Tabla("SELECT p.idalmacen, p.codigo_usuario AS CODIGO_USUARIO, p.idmovimiento, m.movimiento_almacen AS MOVIMIENTO_ALMACEN, p.flag_r AS FLAG_R, " &
                           "p.flag_w AS FLAG_W, p.flag_d AS FLAG_D FROM almacen_privilegio p LEFT JOIN almacen_movimiento m ON m.idmovimiento = p.idmovimiento " &
                           "WHERE p.idalmacen = @a ORDER BY p.codigo_usuario, p.idmovimiento", "@a", IdAlmacen)
    End Function

    ''' <summary>True when the configured user has the privilege (R, W or D) for the movement type in the warehouse.</summary>
    Public Shared Function ValidarPrivilegios(ByVal IdAlmacen As Object, ByVal IdMovimiento As Object, ByVal Privilegio As String) As Boolean
        Dim columna As String
        Select Case UCase(Trim(Privilegio))
            Case "R" : columna = "flag_r"
            Case "W" : columna = "flag_w"
            Case "D" : columna = "flag_d"
            Case Else : Return False
        End Select
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM almacen_privilegio WHERE idalmacen = @a AND idmovimiento = @m AND codigo_usuario = @u AND " & columna & " = 'S'",
                                  "@a", CInt(Val(If(IdAlmacen, 0))), "@m", CInt(Val(If(IdMovimiento, 0))), "@u", Datos.Usuario())) > 0
    End Function

    ''' <summary>Sets the user's R/W/D flags ('S'/'N') for the movement type in the warehouse (adds the row when missing).</summary>
    Public Shared Function Grabar(ByVal IdAlmacen As Integer, ByVal Codigo_Usuario As String, ByVal IdMovimiento As Integer, ByVal Flag_R As String, ByVal Flag_W As String,
                                  ByVal Flag_D As String) As Boolean
        Dim p As Object() = {"@a", IdAlmacen, "@u", Codigo_Usuario, "@m", IdMovimiento, "@r", Flag_R, "@w", Flag_W, "@d", Flag_D}
        Using l As New Datos.Lote()
            If l.Ejecutar("UPDATE almacen_privilegio SET flag_r = @r, flag_w = @w, flag_d = @d WHERE idalmacen = @a AND codigo_usuario = @u AND idmovimiento = @m", p) = 0 Then
                l.Ejecutar("INSERT INTO almacen_privilegio (idalmacen, codigo_usuario, idmovimiento, flag_r, flag_w, flag_d) VALUES (@a, @u, @m, @r, @w, @d)", p)
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
