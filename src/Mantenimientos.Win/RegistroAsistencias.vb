' Records a worker's attendance punch, either entry or exit, for the branch named in the app
' settings. On load, Inicio looks up that branch, sets the clock id and starts a timer that keeps
' the date and time labels current. The number typed in txtNroDoc is turned into a person id by
' Buscar_Nro_Doc, both when the field loses focus and again at the start of Grabar. Grabar then
' fills the shared IngresoSalidaTrabajador_BE and saves it through Persona_BL. IdPersona and
' Persona carry the lookup result to the save.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration

Public Class RegistroAsistencias
    ''' <summary>
    ''' One instance is reused for every save; Grabar overwrites each field it sets before each
    ''' save.
    ''' </summary>
    Dim BE As New IngresoSalidaTrabajador_BE
    Dim IdAuditoria As Integer
    Dim Flag_PNatural, Flag_Multiple As String
    Dim IdPersona As Integer
    Dim FechaActual As Date
    Public Sucursal As String
    Public IdSucursal As Integer
    Public Reloj As String
    Public IdReloj As Integer
    Public Persona As String
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

    Private Sub Man_Zona_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub

    Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()

        Me.Close()
    End Sub

    Sub Inicio()
        Try
            Call ValidaUsuario()

            Timer1.Enabled = True

            ' If this lookup or the setting fails, the catch disables saving and the document
            ' field, so no punch can be recorded without a branch.
            Dim sucursal_be As Sucursal_BE = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings.Item("idsucursal"))
            Sucursal = sucursal_be.sucursal
            IdSucursal = sucursal_be.idsucursal
            ' This clock id is copied into BE.RELOJ on every save.
            IdReloj = 2

            lbZona.Caption = "Registro de Asistencia"
            Text = "Registro de Asistencia"

            txtSucursal.EditValue = Sucursal

        Catch ex As Exception

            btnGrabar.Enabled = False
            txtNroDoc.Enabled = False
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)


        End Try
    End Sub


    Sub Grabar()
        Try
            ' The lookup is repeated here because pressing Enter saves without leaving the field,
            ' so LostFocus may not have refreshed IdPersona for the current text.
            Buscar_Nro_Doc()
            ' Blank input only returns focus, with no alert. Text that matches no person falls
            ' through to the IdPersona check below.
            If txtNroDoc.EditValue = Nothing Or txtNroDoc.EditValue = "" Then txtNroDoc.Focus() : Return
            If IdPersona = 0 Then
                AlertControl1.Show(Me, "Error", "No ha ingresado el DNI o es inválido", "error", My.Resources.problema)
                txtNroDoc.Focus()
                Return
            End If

            BE.IDSUCURSAL = IdSucursal
            BE.IDPERSONA = IdPersona
            BE.CODIGO_TRABAJADOR = txtNroDoc.EditValue
            ' Any state other than rbEntrada checked is saved as "S".
            If rbEntrada.Checked = True Then
                BE.ENTRADA_SALIDA = "E"
            Else
                BE.ENTRADA_SALIDA = "S"
            End If
            BE.RELOJ = IdReloj
            BE.FECHA = Date.Today
            ' The time is saved as 24-hour text, so 2:05:09 PM becomes "14:05:09". Date and time
            ' come from two separate clock reads.
            BE.HORA = Date.Now.ToString("HH:mm:ss")
            BE.IDAUDITORIA = IdAuditoria
            BE.USUARIO_CREACION = ConfigurationManager.AppSettings.Item("usuario_id")
            BE.MAQUINA_CREACION = Definiciones.Maquina

            If Persona_BL.NuevoRegAsistencia(BE) = True Then

                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el registro de asistencia: ", "Ok", My.Resources.ok)

                txtNroDoc.EditValue = String.Empty
                Dim registrado As New MensajeSimple
                registrado.Titulo = "Registro de Asistencia"
                ' Persona holds the name from the latest successful lookup, which Grabar's own
                ' call to Buscar_Nro_Doc has just refreshed.
                registrado.Mensaje = "Se registró al colaborador(a): " & vbCrLf & vbCrLf & Persona
                registrado.ShowDialog()
                txtNroDoc.Focus()

            Else

                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)

            End If

        Catch ex As Exception

            Tag = "0"
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub


    Private Sub txtNroDoc_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtNroDoc.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            ' Enter saves at once, so each Enter on a valid number records a new punch.
            Grabar()
        End If
    End Sub

    Private Sub txtNroDoc_LostFocus(sender As Object, e As System.EventArgs) Handles txtNroDoc.LostFocus
        Call Buscar_Nro_Doc()
    End Sub

    Sub Buscar_Nro_Doc()

        Try

            ' Resetting to 0 first means a blank or failed search leaves IdPersona at 0, which
            ' Grabar rejects. Persona is not reset and keeps the previous name.
            IdPersona = 0
            If txtNroDoc.EditValue <> "" Then

                Dim Id As Integer = Persona_BL.Obtener_IdPersona(3, "", "", txtNroDoc.EditValue)
                ' The name is fetched before Id is checked, so it is requested even when no person
                ' was found.
                Dim NomPersona As String = Persona_BL.Obtener_Persona(Id)

                If Id > 0 Then
                    IdPersona = Id
                    Persona = NomPersona

                Else

                    AlertControl1.Show(Me, "Error", "No ha ingresado el DNI o es inválido", "error", My.Resources.problema)

                End If

            End If

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' "F" is the full date and long time pattern and "T" the long time pattern of the current
        ' culture.
        lbFecha.Text = Date.Now.ToString("F")
        txtReloj.Text = Date.Now.ToString("T")

    End Sub

    Private Sub rbEntrada_Click(sender As System.Object, e As System.EventArgs) Handles rbEntrada.Click

        Dim ColorAutomático As Color
        ' The option just clicked is shown in red and the other in black.
        rbEntrada.ForeColor = Color.Red
        rbSalida.ForeColor = Color.Black

    End Sub

    Private Sub rbSalida_Click(sender As System.Object, e As System.EventArgs) Handles rbSalida.Click

        Dim ColorAutomático As Color
        rbEntrada.ForeColor = Color.Black
        rbSalida.ForeColor = Color.Red

    End Sub
End Class
