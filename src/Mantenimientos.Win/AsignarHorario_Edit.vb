' Assigns a schedule to a worker, either as a new record or by editing an existing one. On load,
' Inicio fills the schedule list and, when IdPersona is set, CargarDatos loads that record and
' switches the form to edit mode. Grabar checks the inputs and rejects a duplicate worker/schedule
' key. It then inserts or updates BE according to Flag_nuevo and closes the form only when the
' save succeeds.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports BL = TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraEditors
Imports Reportes.Win

Public Class AsignarHorario_Edit

    ''' <summary>
    ''' Record that Grabar fills from the controls and saves; in edit mode CargarDatos replaces it
    ''' with the stored record.
    ''' </summary>
    Private BE As New Persona_BE.personas_horarios
#Region "Variables Private"

    Private IdAuditoria As Integer

    Private Flag_PNatural As String
    Private Flag_Multiple As String
    ''' <summary>
    ''' "S" makes Grabar insert and "N" makes it update; Inicio resets it to "S" on every load.
    ''' </summary>
    Private Flag_nuevo As String

#End Region


#Region "Código Generado"

    Private _IdPersona As Integer
    Public Property IdPersona() As Integer

        Set(ByVal Value As Integer)
            _IdPersona = Value
        End Set

        Get
            Return _IdPersona
        End Get

    End Property

    ''' <summary>
    ''' Schedule of the record being edited; it preselects the combo and lets the duplicate check
    ''' skip the record's own key.
    ''' </summary>
    Private _CodigoHorario As Integer
    Public Property CodigoHorario() As Integer

        Set(ByVal Value As Integer)
            _CodigoHorario = Value
        End Set

        Get
            Return _CodigoHorario
        End Get

    End Property


#End Region

#Region "Mis Campos"
    Private FechaActual As Date
    Public Sucursal As String
    Public IdSucursal As Integer
    Public Reloj As String
    Public IdReloj As Integer
#End Region

#Region "Form_Events"

    Private Sub RegAsistencia_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub RegAsistencia_Edit_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

#Region "Mis Procesos"

    ''' <summary>
    ''' The caller must set IdPersona (and CodigoHorario) before the form loads; an IdPersona of
    ''' zero or less stays in new mode.
    ''' </summary>
    Sub Inicio()
        Flag_nuevo = "S"
        IdAuditoria = 0

        cbHorario.Properties.DataSource = BL.Horario_BL.ListarHorarios

        If IdPersona > 0 Then
            Call CargarDatos()
            Flag_nuevo = "N"
        End If

    End Sub

    Public Sub CargarDatos()

        cbHorario.EditValue = CodigoHorario


        busTrabajador.Codigo = IdPersona
        ' The worker picker is locked after loading, so an edit can change only the schedule.
        BE = BL.Persona_BL.traerPersonas_Horarios(IdPersona, CodigoHorario)
        busTrabajador.Enabled = False


    End Sub

    Sub Grabar()
        Try

            ' Both checks stop before BE is touched, so a denied save leaves the loaded record
            ' unchanged.
            If cbHorario.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Falta elegir el Horario", "", My.Resources.problema)
                cbHorario.Focus()
                Exit Sub
            End If

            If busTrabajador.Codigo = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Falta elegir el Trabajador", "", My.Resources.problema)
                busTrabajador.Focus()
                Exit Sub
            End If

            BE.IdPersona = busTrabajador.Codigo
            BE.Codigo_Horario = cbHorario.EditValue
            ' The DNI is read from the first row of the worker picker's table, so that table must
            ' already hold the chosen worker.
            BE.DNI = busTrabajador.Tabla.Rows(0).Item("numero_identidad")

            Dim VerAsis As DataTable
            VerAsis = BL.Persona_BL.Listar_Personas_Horarios_X_Key(BE)

            ' When editing worker 7 with schedule 3, keeping 3 finds the record itself, which is
            ' allowed. Choosing 5 when a worker 7/schedule 5 row exists is denied. In new mode any
            ' match is denied.
            If VerAsis.Rows.Count > 0 AndAlso Not (Flag_nuevo = "N" AndAlso BE.Codigo_Horario = CodigoHorario) Then

                AlertControl1.Show(Me, "Denegado", "Ya existe Horario para el trabajador seleccionado", "", My.Resources.problema)
                cbHorario.Focus()
                Exit Sub

            End If

            If Flag_nuevo = "S" Then
                Dim RpAsis As Boolean
                RpAsis = BL.Persona_BL.Nuevo_Personas_Horarios(BE)
                If RpAsis = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el horario del trabajador: ", "Ok", My.Resources.ok)
                    ' The form closes only on success, so a failed save keeps the inputs for
                    ' another try.
                    Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                Dim RpAsis As Boolean
                RpAsis = BL.Persona_BL.Actualiza_Personas_Horarios(BE)
                If RpAsis = True Then
                    AlertControl1.Show(Me, "Edición de Registro", "Se grabo el horario del trabajador: ", "Ok", My.Resources.ok)
                    Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any exception shows its message in the alert, and the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


#End Region

End Class
