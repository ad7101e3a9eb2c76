' Form for creating or editing one signature record, linking a company, a user code and a
' signature image. On load it fills the company list and, when Idfirma is positive, copies the
' stored record into the controls. Saving asks for confirmation, writes the controls back into the
' shared BE entity through preparar, then inserts when Idfirma is 0 and updates otherwise.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class FirmasEdit
    ''' <summary>
    ''' Shared by inicio, preparar and guardar; when editing, inicio replaces it with the loaded
    ''' record, so fields that preparar does not set keep their stored values on update.
    ''' </summary>
    Dim BE As New Firmas_BE()
    Dim BLFirmas As New Firmas_BL
    ''' <summary>
    ''' 0 selects insert in guardar; any other value selects update, and only positive values load a
    ''' record in inicio.
    ''' </summary>
    Public Property Idfirma As Integer

    Private Sub ImagenesEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub inicio()
        cboEmpresa.Properties.DataSource = Empresa_BL.Lista_CB("")
        If Idfirma > 0 Then
            BE = BLFirmas.buscarFirmaPorID(Idfirma)
            cboEmpresa.EditValue = BE.Idempresa
            cboUsuarios.Codigo = BE.Codigo_usuario
            peFirma.EditValue = BE.Imagen
        End If
    End Sub

    Private Sub peFirma_DoubleClick(sender As Object, e As EventArgs) Handles peFirma.DoubleClick
        peFirma.LoadImage()
    End Sub
    Public Sub preparar()
        BE.Idempresa = CInt(cboEmpresa.EditValue)
        BE.Codigo_usuario = cboUsuarios.Codigo
        ' Throws when no image is loaded; guardar's Catch turns that into the error alert.
        BE.Imagen = GetJpegBytesForImage(peFirma.Image)
    End Sub

    Public Function GetJpegBytesForImage(ByVal theImage As System.Drawing.Image) As Byte()

        ' store image as Jpeg
        Using ms As New IO.MemoryStream

            ' Re-encodes whatever format was loaded as JPEG.
            theImage.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)

            Return ms.ToArray()

        End Using
    End Function
    Public Sub guardar()
        Try
            Dim mensaje_confir As New Mensaje_Confirmacion()
            mensaje_confir.Titulo = "Pregunta"
            mensaje_confir.Mensaje = "¿Esta seguro de Guardar los datos?"
            mensaje_confir.ShowDialog()
            ' Read the answer before Dispose so the dialog is released right after.
            Dim respuesta As Boolean = (mensaje_confir.Respuesta = True)
            mensaje_confir.Dispose()
            If respuesta Then
                preparar()
                If (Idfirma = 0) Then
                    If BLFirmas.nuevo(BE) Then
                        AlertControl1.Show(Me, "Exito", "Se guardaron los datos.", "", My.Resources.Resources.accept)
                        ' The form closes only when the business layer returns True; False leaves
                        ' it open with no message.
                        Me.Close()
                    End If
                Else
                    If BLFirmas.actualizar(BE) Then
                        AlertControl1.Show(Me, "Exito", "Se actualizaron los datos.", "", My.Resources.Resources.accept)
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub peFirma_EditValueChanged(sender As Object, e As EventArgs) Handles peFirma.EditValueChanged

    End Sub
End Class
