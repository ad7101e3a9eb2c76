Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>What the screen tests share: a screen's control by name, and one SQL statement with @named values.</summary>
Module Pantalla

    ''' <summary>A control or bar item of the screen (its designer's fields are Friend).</summary>
    Function Ctl(pantalla As Form, nombre As String) As Object
        Return pantalla.GetType().GetProperty(nombre, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(pantalla)
    End Function

    ''' <summary>Runs the statement on the program's connection; values come in name/value pairs; the first column of the first row.</summary>
    Function Ejecutar(sql As String, ParamArray valores() As Object) As Object
        Using cn As New SqlConnection(General.Conexion()), cmd As New SqlCommand(sql, cn)
            For i = 0 To valores.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(valores(i)), valores(i + 1))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

End Module
