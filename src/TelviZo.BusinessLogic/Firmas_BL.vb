''' <summary>Signature images of users, printed on orders and guides (table firmas).</summary>
Public Class Firmas_BL

    Public Function traerFirmas() As DataTable
        ' The LEFT JOINs keep signatures whose user or company has no match. The user column falls
        ' back to codigo_usuario when there is no matching user or no nombre.
        Return Datos.Tabla("SELECT f.idfirma, f.idempresa, e.empresa, f.codigo_usuario, COALESCE(u.nombre, f.codigo_usuario) AS usuario, f.imagen, f.idauditoria " &
                           "FROM firmas f LEFT JOIN usuario u ON u.codigo_usuario = f.codigo_usuario LEFT JOIN empresa e ON e.idempresa = f.idempresa ORDER BY f.idfirma")
    End Function

    Public Function buscarFirmaPorID(ByVal Idfirma As Integer) As Firmas_BE
        ' Callers never get Nothing: an unknown id yields a new, empty Firmas_BE.
        Return If(Datos.Obtener(Of Firmas_BE)("SELECT idfirma, idempresa, codigo_usuario, imagen, idauditoria FROM firmas WHERE idfirma = @id", "@id", Idfirma), New Firmas_BE)
    End Function

    Public Function buscarFirmaPorUsuario(ByVal Codigo_Usuario As String) As Firmas_BE
        ' The descending order puts the highest idfirma first when a user has several signatures.
        ' A user with none gets an empty entity.
        Return If(Datos.Obtener(Of Firmas_BE)("SELECT idfirma, idempresa, codigo_usuario, imagen, idauditoria FROM firmas WHERE codigo_usuario = @u ORDER BY idfirma DESC", "@u", Codigo_Usuario), New Firmas_BE)
    End Function

    Public Function nuevo(ByVal BE As Firmas_BE) As Boolean
        ' No audit is created here; BE's own Idauditoria is stored as it comes, and the generated
        ' id is written back to BE.Idfirma.
        BE.Idfirma = Datos.Insertar("INSERT INTO firmas (idempresa, codigo_usuario, imagen, idauditoria) VALUES (@Idempresa, @Codigo_usuario, @Imagen, @Idauditoria)", Datos.DeBE(BE))
        Return BE.Idfirma > 0
    End Function

    Public Function actualizar(ByVal BE As Firmas_BE) As Boolean
        ' idauditoria is neither written nor renewed by this update.
        Return Datos.Ejecutar("UPDATE firmas SET idempresa = @Idempresa, codigo_usuario = @Codigo_usuario, imagen = @Imagen WHERE idfirma = @Idfirma", Datos.DeBE(BE)) > 0
    End Function

End Class
