' Records a worker's attendance entry or exit from a document number. The caller sets the public
' Sucursal, Reloj and IdReloj fields before showing the form; Shown then displays them and the
' server date. Leaving the document box looks the number up and stores the matching person id in
' IdPersona. Grabar accepts only a resolved id, fills the entity BE and saves it through
' Persona_BL, closing the form on success.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class RegAsistencias_Edit
    Private BE As New IngresoSalidaTrabajador_BE
    Private IdAuditoria As Integer
    Private Flag_PNatural As String
    Private Flag_Multiple As String
    Private IdPersona As Integer
    Private FechaActual As Date
    Public Sucursal As String, IdSucursal As Integer
    Public Reloj As String, IdReloj As Integer

    Private Sub RegAsistencia_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub

    Private Sub RegAsistencia_Edit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtSucursal.EditValue = Sucursal
        txtReloj.EditValue = Reloj
        FechaActual = Persona_BL.Obtener_FechaRegAsistencia()
        ' The weekday and month names follow the current culture, and the time is shown on a
        ' 12-hour clock with AM/PM.
        lbFecha.Text = String.Format("{0}, {1} de {2} del {3} {4}", FechaActual.ToString("dddd"), FechaActual.Day.ToString(), FechaActual.ToString("MMMM"), FechaActual.ToString("yyyy"), FechaActual.ToString("hh:mm tt"))
        txtNroDoc.Focus()
    End Sub

    Private Sub txtNroDoc_LostFocus(sender As Object, e As EventArgs) Handles txtNroDoc.LostFocus
        Call Buscar_Nro_Doc()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

    Sub Inicio()
        IdPersona = 0
    End Sub

    Sub Grabar()
        Try
            ' IdPersona is set only by Buscar_Nro_Doc, so a number whose lookup failed also blocks
            ' the save.
            If txtNroDoc.EditValue = Nothing Or IdPersona = 0 Then
                AlertControl1.Show(Me, "Error", "No ha ingresado el DNI o es inválido", "error", My.Resources.problema)
                txtNroDoc.Focus()
                Exit Sub
            End If

            ' The branch id is read from the app settings, not from the public IdSucursal field.
            BE.IDSUCURSAL = Configuration.ConfigurationManager.AppSettings("idsucursal")
            BE.IDPERSONA = IdPersona
            BE.CODIGO_TRABAJADOR = txtNroDoc.EditValue
            BE.ENTRADA_SALIDA = rgEntradaSalida.EditValue
            BE.RELOJ = IdReloj
            ' Date and time come from FechaActual, read again here at save time.
            FechaActual = Persona_BL.Obtener_FechaRegAsistencia()
            BE.FECHA = FechaActual.Date()
            ' The stored time uses a 24-hour clock, unlike the 12-hour label shown on screen.
            BE.HORA = FechaActual.ToString("HH:mm:ss")
            BE.IDAUDITORIA = IdAuditoria
            BE.USUARIO_CREACION = Configuration.ConfigurationManager.AppSettings("usuario_id")
            BE.MAQUINA_CREACION = Definiciones.Maquina()

            ' On failure the form stays open so the user can try again.
            If Persona_BL.NuevoRegAsistencia(BE) = True Then
                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el registro de asistencia: ", "Ok", My.Resources.ok)
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Buscar_Nro_Doc()
        Dim Id As Integer

        Try
            ' The id is reset first, so an empty or unmatched number never keeps a previous
            ' person's id.
            IdPersona = 0

            If txtNroDoc.EditValue <> "" Then
                ' The typed number goes in as the fourth argument, with 3 and two empty strings
                ' before it. Any id above zero counts as a match.
                Id = Persona_BL.Obtener_IdPersona(3, "", "", txtNroDoc.EditValue)
                If Id > 0 Then
                    IdPersona = Id
                Else
                    AlertControl1.Show(Me, "Error", "No ha ingresado el DNI o es inválido", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
