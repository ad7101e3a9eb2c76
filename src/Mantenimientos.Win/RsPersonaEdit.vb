' Edits an existing RS person record. On load it fills the campaign combo from
' Persona_BL.ListarRsCampania and, when Id is nonzero, reads the record with traerRsPersonaPorID
' into the controls. Saving copies the controls back into the shared BE object and passes it to
' actualizarRsPersona. Id must be set before the form loads, because Load reads it.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class RsPersonaEdit
    ''' <summary>
    ''' Holds the record loaded by inicio, and preparar writes into this same object, so BE fields
    ''' the form does not show keep their loaded values when saved.
    ''' </summary>
    Dim BE As New Persona_BE.RsBE
    Dim TB As New DataTable

    Private BL As New Persona_BL
    Dim TBCampania As DataTable
    Private _id As Integer

    ''' <summary>
    ''' The value is kept as an Integer, so a non-numeric string set here fails at conversion.
    ''' </summary>
    Property Id() As String
        Get
            Return _id
        End Get
        Set(ByVal value As String)
            _id = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Sub inicio()
        Try
            TBCampania = Persona_BL.ListarRsCampania("")
            cbCampania.Properties.DataSource = TBCampania

            ' With Id 0 there is no record to read, but the campaign list is still bound.
            If Id = 0 Then
                Exit Sub

            End If

            BE = BL.traerRsPersonaPorID(Id)

            lblTipoPromo.Caption = "Persona RS (# " & Id & ")"
            Me.Text = "Persona RS (# " & Id & ")"
            txtNombres.Text = BE.Nombres
            txtApellidoPaterno.Text = BE.Apellido_Paterno
            txtApellidoMaterno.Text = BE.Apellido_Materno
            chkFlagAlta.EditValue = BE.Flag_Alta
            txtReferencia.Text = BE.Referencia
            cbCampania.EditValue = BE.IdCampania
            txtJson.Text = BE.Json

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub guardar()
        Try
            ' A True result stops the save; validar returns False, so guardar always continues.
            If validar() Then Exit Sub
            preparar()

            If Id = 0 Then
            Else
                If Persona_BL.actualizarRsPersona(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    ' Tag is set only after a successful update and before Close.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se pudieron actualizar los datos.", "", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Function validar() As Boolean
        Dim valid As Boolean = False
        Return valid
    End Function

    Sub preparar()

        BE.IdPersona = Id
        BE.Nombres = txtNombres.Text
        BE.Apellido_Paterno = txtApellidoPaterno.Text
        BE.Apellido_Materno = txtApellidoMaterno.Text
        BE.Flag_Alta = chkFlagAlta.EditValue
        BE.Referencia = txtReferencia.Text
        BE.IdCampania = cbCampania.EditValue
        BE.Json = txtJson.Text

        If (chkFlagAlta.Checked) Then
        End If

    End Sub

    Private Sub RsPersonaEdit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        guardar()
    End Sub
End Class
