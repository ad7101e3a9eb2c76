Imports System.IO

''' <summary>Prints the text tickets the screens write: the file goes to the register's printer, here the spool folder the setting
''' puerto_impresion_pos names (a folder path), else ruta_impresion_pos/impresora.</summary>
Public Class ImpresionTicket_BL

    ''' <summary>Sends the ticket file (Copias extra copies); Documento names the printed copy, Matricial "1"/True marks a dot-matrix printer
    ''' (the copy keeps the text as written).</summary>
    Public Sub ImprimirTicket(ByVal Archivo As String, ByVal Documento As Object, ByVal Matricial As Object, Optional ByVal Copias As Integer = 0)
        If String.IsNullOrEmpty(Archivo) OrElse Not File.Exists(Archivo) Then Throw New FileNotFoundException("No existe el ticket a imprimir", Archivo)
        Dim impresora = ConfigurationManager.AppSettings("puerto_impresion_pos")
        If String.IsNullOrEmpty(impresora) OrElse Not (impresora.Contains("/") OrElse impresora.Contains("\")) Then
            impresora = Path.Combine(If(ConfigurationManager.AppSettings("ruta_impresion_pos"), Path.GetTempPath()), "impresora")
        End If
        Directory.CreateDirectory(impresora)
        Dim nombre = If(CStr(If(Documento, "")).Trim() = "", Path.GetFileNameWithoutExtension(Archivo), CStr(Documento).Trim())
        For i = 0 To Math.Max(0, Copias)
            File.Copy(Archivo, Path.Combine(impresora, nombre & "_" & Now.ToString("yyyyMMddHHmmssfff") & "_" & i & ".txt"), True)
        Next
    End Sub

End Class
