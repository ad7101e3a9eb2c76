''' <summary>Changes to the database structure that the product screen needs before it saves.</summary>
Public Class Actualizar_BD_BL

    ''' <summary>Adds column idgrupo_productos to table producto when it lacks it.</summary>
    Public Shared Sub Campo_add_IDGRUPO_PRODUCTOS()
        If CInt(Datos.Escalar("SELECT COUNT(*) FROM information_schema.columns WHERE LOWER(table_name) = 'producto' AND LOWER(column_name) = 'idgrupo_productos' " &
                              "AND table_schema = current_schema()")) = 0 Then
            Datos.Ejecutar("ALTER TABLE producto ADD idgrupo_productos int")
        End If
    End Sub

End Class
