Imports System.IO

''' <summary>Saved layouts of grids and pivot grids (table plantilla_erp): each row holds the text that the screen's
''' SaveLayoutToXml wrote, by screen type (IDTipo, an eTipoConsulta) and user.</summary>
Public Class PlantillaERP_BL

    ''' <summary>Layouts of the screen type: idplantilla, plantilla, codigo_usuario, idtipo; VerTodos gives every user's,
    ''' otherwise only the current user's.</summary>
    Public Function Lista(ByVal IDTipo As Integer, ByVal VerTodos As Boolean) As DataTable
        Return Datos.Tabla("SELECT idplantilla, plantilla, codigo_usuario, idtipo FROM plantilla_erp WHERE idtipo = @tipo " &
                           "AND (@todos = 1 OR codigo_usuario = @usuario) ORDER BY plantilla",
                           "@tipo", IDTipo, "@todos", If(VerTodos, 1, 0), "@usuario", Datos.Usuario())
    End Function

    ''' <summary>Stores the layout; True when stored (BE.IDPlantilla takes the new id).</summary>
    Public Function Agregar(ByVal BE As PlantillaERP_BE) As Boolean
        If String.IsNullOrEmpty(BE.Codigo_Usuario) Then BE.Codigo_Usuario = Datos.Usuario()
        BE.IDPlantilla = Datos.Insertar("INSERT INTO plantilla_erp (codigo_usuario, plantilla, archivo, idtipo) VALUES (@Codigo_Usuario, @Plantilla, @Archivo, @IDTipo)",
                                        Datos.DeBE(BE))
        Return BE.IDPlantilla > 0
    End Function

    ''' <summary>The layout written to a temporary .xml file, whose path is returned for RestoreLayoutFromXml.</summary>
    Public Function ObtenerArchivo(ByVal IDPlantilla As Integer) As String
        Dim texto = Datos.Escalar("SELECT archivo FROM plantilla_erp WHERE idplantilla = @id", "@id", IDPlantilla)
        If texto Is Nothing Then Throw New ApplicationException("No existe la vista " & IDPlantilla)
        Dim ruta = Path.Combine(Path.GetTempPath(), "plantilla_erp_" & IDPlantilla & "_" & Guid.NewGuid().ToString("N") & ".xml")
        File.WriteAllText(ruta, CStr(texto))
        Return ruta
    End Function

    ''' <summary>Applies the list's pending changes: deleted rows are removed, renamed ones renamed.</summary>
    Public Function Grabar(ByVal TB As DataTable) As Boolean
        Using l As New Datos.Lote()
            For Each r As DataRow In TB.Rows
                If r.RowState = DataRowState.Deleted Then
                    l.Ejecutar("DELETE FROM plantilla_erp WHERE idplantilla = @id", "@id", r("idplantilla", DataRowVersion.Original))
                ElseIf r.RowState = DataRowState.Modified Then
                    l.Ejecutar("UPDATE plantilla_erp SET plantilla = @p WHERE idplantilla = @id", "@p", r("plantilla"), "@id", r("idplantilla"))
                End If
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
