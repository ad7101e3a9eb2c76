Imports System.IO

''' <summary>
''' Lee valores de un archivo INI (secciones [Seccion] y lineas Clave=Valor). Las secciones y claves
''' se comparan sin distinguir mayusculas; las lineas que empiezan con ; o # son comentarios.
''' </summary>
Public Class cIniArray

    ''' <summary>
    ''' Devuelve el valor de Clave en Seccion, o Predeterminado si el archivo, la seccion o la clave no
    ''' existen.
    ''' </summary>
    Public Function IniGet(ByVal Archivo As String, ByVal Seccion As String, ByVal Clave As String, Optional ByVal Predeterminado As String = "") As String
        If Not File.Exists(Archivo) Then Return Predeterminado
        Dim enSeccion As Boolean = False
        For Each linea As String In File.ReadAllLines(Archivo)
            Dim l As String = linea.Trim()
            If l = "" OrElse l.StartsWith(";") OrElse l.StartsWith("#") Then Continue For
            If l.StartsWith("[") AndAlso l.EndsWith("]") Then
                enSeccion = String.Equals(l.Substring(1, l.Length - 2).Trim(), Seccion, StringComparison.OrdinalIgnoreCase)
            ElseIf enSeccion Then
                Dim p As Integer = l.IndexOf("="c)
                If p > 0 AndAlso String.Equals(l.Substring(0, p).Trim(), Clave, StringComparison.OrdinalIgnoreCase) Then
                    Return l.Substring(p + 1).Trim()
                End If
            End If
        Next
        Return Predeterminado
    End Function

End Class
