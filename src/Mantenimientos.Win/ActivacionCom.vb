' CreateObject for late-bound automation objects (CreateObject("Excel.Application")). Mono cannot
' activate COM servers, so this module, which the screens reach before Microsoft.VisualBasic's
' Interaction.CreateObject, looks for a class carrying <ProgId(ProgId)> in the loaded assemblies and
' in the program's folder (the stand-ins in stubs/), and hands on to Interaction.CreateObject
' when there is none.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices

Public Module ActivacionCom

    Public Function CreateObject(ByVal ProgId As String, Optional ByVal ServerName As String = "") As Object
        Dim tipo As Type = BuscarProgId(ProgId)
        If tipo IsNot Nothing Then Return Activator.CreateInstance(tipo)
        Return Interaction.CreateObject(ProgId, ServerName)
    End Function

    Private Function BuscarProgId(ByVal ProgId As String) As Type
        Dim vistos As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each a As Assembly In AppDomain.CurrentDomain.GetAssemblies()
            If Not a.IsDynamic AndAlso a.Location <> "" Then vistos.Add(a.Location)
            Dim t As Type = ConProgId(a, ProgId)
            If t IsNot Nothing Then Return t
        Next
        For Each dll As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.dll")
            If vistos.Contains(dll) Then Continue For
            Try
                Dim t As Type = ConProgId(Assembly.LoadFrom(dll), ProgId)
                If t IsNot Nothing Then Return t
            Catch ex As BadImageFormatException
            Catch ex As FileLoadException
            End Try
        Next
        Return Nothing
    End Function

    Private Function ConProgId(ByVal a As Assembly, ByVal ProgId As String) As Type
        Dim tipos As Type()
        Try
            tipos = a.GetExportedTypes()
        Catch ex As Exception
            Return Nothing
        End Try
        For Each t As Type In tipos
            Dim atr = CType(Attribute.GetCustomAttribute(t, GetType(ProgIdAttribute)), ProgIdAttribute)
            If atr IsNot Nothing AndAlso String.Equals(atr.Value, ProgId, StringComparison.OrdinalIgnoreCase) Then Return t
        Next
        Return Nothing
    End Function

End Module
