' Shows a document type's name read-only and lets the user edit its comment. The load handler
' fetches the record by Id_Registro and fills both editors. Grabar writes the comment back through
' Documento_BL and closes the form only when the update succeeds. BE carries the loaded record
' between them.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Edits the comment of a document type (Id_Registro is its codigo_documento), kept in documento.comentario.</summary>
Public Class ComentarioEdit

    ''' <summary>
    ''' Must be set before the form loads, because the load handler looks the record up with it.
    ''' </summary>
    Public Property Id_Registro As String

    Private BE As Documento_BE

    Private Sub ComentarioEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtDocumento.Properties.ReadOnly = True
        txtComentario.Properties.MaxLength = 250
        Try
            BE = Documento_BL.Obtener(Id_Registro)
            If BE Is Nothing Then
                AlertControl1.Show(Me, "Error", "No existe el Tipo de Documento " & Id_Registro, "error", My.Resources.problema)
                btnGrabar.Enabled = False
                Exit Sub
            End If
            txtDocumento.EditValue = BE.Documento
            txtComentario.EditValue = BE.Comentario
        Catch ex As Exception
            ' If Obtener throws, BE stays Nothing, so Grabar then exits without saving.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        If BE Is Nothing Then Exit Sub
        Try
            ' A cleared editor yields Nothing, which is stored as an empty string.
            BE.Comentario = CStr(If(txtComentario.EditValue, ""))
            If Documento_BL.Actualiza(BE) Then
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
