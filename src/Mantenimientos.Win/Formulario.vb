' On load, writes the layout of a new DocumentosEdit's LayoutControl1 to plantilla.xml, the file
' EditorFormularios restores from.
Imports System.IO
Imports System.Data.SqlClient


Public Class Formulario

    Public Sub inicio()


        Dim oFrm As New DocumentosEdit
        'ruta del xml donde este guardado
        Dim RutaXML As String
        ' A relative path, so it resolves against the current working directory, where
        ' EditorFormularios reads the same name.
        RutaXML = "plantilla.xml"

        Dim si As Boolean = File.Exists("plantilla.xml")

        oFrm.LayoutControl1.SaveLayoutToXml(RutaXML)
    End Sub
    Private Sub EditorFormularios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub


End Class
