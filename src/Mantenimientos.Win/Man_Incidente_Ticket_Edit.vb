' Drives a single ticket form whose editable fields and save action depend on the mode flags the
' caller sets before showing it, and on the list row it finds in TBTicket. Load fixes the form's
' state once. It sets Tag to "0" and fills the incident lookup. It then either leaves a new
' ticket's header fields open, or locks them and builds a read-only history. Grabar calls one of
' three business operations, chosen by Id_Registro and Conformidad. Only a successful call sets
' Tag to "1" and closes the form, so the caller can tell a save from a plain exit.
Imports TelviZo.BusinessLogic

''' <summary>
''' A help desk ticket. New (Id_Registro 0): the store opens it with the incident type, the employee, the group and
''' its description. Existing: its history is shown (from the list's row in TBTicket); from the technician's module
''' (From_Aprob_Tecnico "0") the technician attends an open ticket with the text of "Atención"; opened for conformity
''' (From_Conformidad "1" or Activo) Grabar gives the store's conformity, with its text, to an attended ticket, which closes it.
''' Other modules only see it.
''' </summary>
Public Class Man_Incidente_Ticket_Edit

    Public Property Id_Registro As Integer
    Public Property Idmodulo As Integer
    Public Property TBTicket As DataTable
    Public Property From_Aprob_Tecnico As String = "1"
    Public Property From_Conformidad As String = "0"
    Public Property Realizado As Boolean
    Public Property Activo As Boolean

    Private ReadOnly Property Conformidad As Boolean
        Get
            ' Either flag alone selects the conformity path; From_Conformidad "0" with Activo True
            ' still counts. It takes precedence over the technician branch in both Load and
            ' Grabar.
            Return From_Conformidad = "1" OrElse Activo
        End Get
    End Property

    Private Sub Man_Incidente_Ticket_Edit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        Try
            cboIncidente.Properties.DataSource = Incidentes_BL.Listar_Todos("a.codigo_estado = '01'")
            cboIncidente.Properties.ValueMember = "idIncidente"
            cboIncidente.Properties.DisplayMember = "tipo_incidente"
            memHistorial.Properties.ReadOnly = True
            ' A new ticket returns early with history and attention disabled, leaving the header
            ' fields and the save button as designed.
            If Id_Registro = 0 Then
                memHistorial.Enabled = False
                memAtencion.Enabled = False
                Exit Sub
            End If
            ' With no TBTicket, or no row whose TICKET matches, the header fields are still locked
            ' but stay empty.
            Dim filas = If(TBTicket Is Nothing, New DataRow() {}, TBTicket.Select("TICKET = " & Id_Registro))
            cboIncidente.Enabled = False
            busEmpleado.Enabled = False
            txtGrupo.Properties.ReadOnly = True
            memDescripcion.Properties.ReadOnly = True
            Text = "Ticket # " & Id_Registro
            If filas.Length > 0 Then
                Dim r = filas(0)
                ' The ticket's incident name is also kept as the lookup's NullText, the text the
                ' editor shows when it has no value.
                cboIncidente.Properties.NullText = CStr(If(IsDBNull(r("TIPO_INCIDENTE")), "", r("TIPO_INCIDENTE")))
                cboIncidente.EditValue = r("IDINCIDENTES")
                busEmpleado.Codigo = If(IsDBNull(r("IDPERSONA")), "", CStr(r("IDPERSONA")))
                txtGrupo.EditValue = r("GRUPO")
                memDescripcion.EditValue = r("DESCRIPCION_FECHA_EMISION")
                ' A technician end date in the year 1900 counts as no date and shows blank. Estado
                ' falls back to the ESTADO column when TIPO_ESTADO is null.
                memHistorial.EditValue = "Emitido: " & CStr(r("FECHA_EMISION")) & " - " & CStr(r("EMPLEADO")) & vbCrLf &
                    "Fin técnico: " & CStr(If(IsDBNull(r("FECHA_FIN_TECNICO")) OrElse Year(CDate(r("FECHA_FIN_TECNICO"))) = 1900, "", r("FECHA_FIN_TECNICO"))) & " " & CStr(If(IsDBNull(r("DESCRIPCION_FIN_TECNICO")), "", r("DESCRIPCION_FIN_TECNICO"))) & vbCrLf &
                    "Conformidad: " & CStr(If(IsDBNull(r("FECHA_ACEPTACION_SOLIC")), "", r("FECHA_ACEPTACION_SOLIC"))) & " " & CStr(If(IsDBNull(r("DESCRIPCION_ACEPTACION_SOLIC")), "", r("DESCRIPCION_ACEPTACION_SOLIC"))) & vbCrLf &
                    "Estado: " & CStr(If(IsDBNull(r("TIPO_ESTADO")), r("ESTADO"), r("TIPO_ESTADO")))
            End If
            ' Only the technician's module attends the ticket, and only while it is not done; the conformity's text goes in the same box.
            memAtencion.Enabled = From_Aprob_Tecnico = "0" AndAlso Not Realizado OrElse Conformidad
            If Conformidad Then lblAtencion.Text = "Conformidad :"
            ' Saving follows the attention box, so a module that only views the ticket cannot
            ' save.
            btnGrabar.Enabled = memAtencion.Enabled
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            If Id_Registro = 0 Then
                ' Val gives 0 for a blank or non-numeric employee code, so "" and "A12" are both
                ' refused, as is a description of spaces only.
                If cboIncidente.EditValue Is Nothing OrElse Val(busEmpleado.Codigo) = 0 OrElse CStr(If(memDescripcion.EditValue, "")).Trim() = "" Then
                    AlertControl1.Show(Me, "Denegado", "Ingrese el tipo de incidente, el empleado y la descripción", "", My.Resources.problema)
                    Exit Sub
                End If
                ' Id_Registro takes the number returned by Nuevo, so after the form closes the
                ' caller can read the new ticket's id from it.
                Id_Registro = IncidenteTicket_BL.Nuevo(CInt(cboIncidente.EditValue), CInt(Val(busEmpleado.Codigo)), CStr(If(txtGrupo.EditValue, "")), CStr(memDescripcion.EditValue))
                AlertControl1.Show(Me, "Nuevo Registro", "Se genero el ticket " & Id_Registro, "Ok", My.Resources.ok)
            Else
                If CStr(If(memAtencion.EditValue, "")).Trim() = "" Then
                    AlertControl1.Show(Me, "Denegado", "Ingrese la descripción de la atención", "", My.Resources.problema)
                    Exit Sub
                End If
                ' A False result from Conformidad or Atender leaves the form open with the typed
                ' text in place, and Tag stays "0".
                If Conformidad Then
                    If Not IncidenteTicket_BL.Conformidad(Id_Registro, CStr(memAtencion.EditValue)) Then
                        AlertControl1.Show(Me, "Denegado", "El técnico aún no atiende el ticket", "", My.Resources.problema)
                        Exit Sub
                    End If
                ElseIf Not IncidenteTicket_BL.Atender(Id_Registro, CStr(memAtencion.EditValue)) Then
                    AlertControl1.Show(Me, "Denegado", "El ticket no se encuentra pendiente de atención", "", My.Resources.problema)
                    Exit Sub
                End If
            End If
            Me.Tag = "1"
            Me.Close()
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
