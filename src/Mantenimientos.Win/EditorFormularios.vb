' On load, shows a Formulario and then rebuilds this form's LayoutControl1 arrangement from
' plantilla.xml.
Imports System.IO
Imports System.Data.SqlClient


Public Class EditorFormularios

    Public Sub inicio()

        Dim oFrm As New Formulario
        ' Show raises Formulario's Load, which writes plantilla.xml, so the file is in place
        ' before the restore below.
        oFrm.Show()

        ' ruta del xml donde este guardado
        Dim RutaXML As String
        RutaXML = "plantilla.xml"

        Dim si As Boolean = File.Exists("plantilla.xml")

        Me.LayoutControl1.RestoreLayoutFromXml(RutaXML)
    End Sub
    Private Sub EditorFormularios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
