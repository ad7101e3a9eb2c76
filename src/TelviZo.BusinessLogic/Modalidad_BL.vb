''' <summary>Hiring modes of the staff (table modalidad).</summary>
Public Class Modalidad_BL

    ''' <summary>Every row (idmodalidad, modalidad); Filtro is given SQL.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' The caller's filter text is appended after WHERE 1 = 1, before the ordering by name.
        Return Datos.Tabla("SELECT idmodalidad, modalidad FROM modalidad WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY modalidad")
    End Function

    Public Shared Function Obtener(ByVal Id As Integer) As Mantenimiento_BE.ModalidadBE
        ' Unlike the other Obtener methods, no empty object is put in place when no row matches.
        Return Datos.Obtener(Of Mantenimiento_BE.ModalidadBE)("SELECT idmodalidad AS Idmodalidad, modalidad AS Modalidad FROM modalidad WHERE idmodalidad = @id", "@id", Id)
    End Function

    Public Shared Function Nuevo(ByVal BE As Mantenimiento_BE.ModalidadBE) As Boolean
        ' The new id goes back into BE; True means it is positive.
        BE.Idmodalidad = Datos.Insertar("INSERT INTO modalidad (modalidad) VALUES (@Modalidad)", Datos.DeBE(BE))
        Return BE.Idmodalidad > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Mantenimiento_BE.ModalidadBE) As Boolean
        ' True when a row with the id was updated.
        Return Datos.Ejecutar("UPDATE modalidad SET modalidad = @Modalidad WHERE idmodalidad = @Idmodalidad", Datos.DeBE(BE)) > 0
    End Function

End Class
