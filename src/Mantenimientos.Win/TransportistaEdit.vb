' Form for creating or editing one carrier record through the Transportista_BL layer. On load,
' inicio fills the identity-type combo and, when Idtransportista is nonzero, copies the stored
' record into the controls. Saving runs in a fixed order: valida stops on missing fields, preparar
' copies the controls into BE, then nuevo or editar is called depending on Idtransportista. On
' success Tag is set to 1 and the form closes, so the caller can check Tag and read
' Idtransportista afterwards. Idtransportista must be set before the form loads for it to open in
' edit mode.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class TransportistaEdit
    ''' <summary>
    ''' In edit mode this is replaced by the loaded record, so any fields that preparar does not set
    ''' keep their stored values when editar is called.
    ''' </summary>
    Private BE As New Transportista_BE
    Private _idtransportista As Integer
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub TransportistaEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub inicio()
        Try
            cbTipoDoc.Properties.DataSource = Tipo_Identidad_BL.Lista_CB
            ' The "01" default is applied first and is overwritten below when an existing record
            ' is loaded.
            cbTipoDoc.EditValue = "01"

            ' For an Integer, comparing with Nothing means comparing with 0, so 0 selects
            ' new-record mode.
            If Idtransportista = Nothing Then
            Else
                BE = Transportista_BL.traerTransportistaPorID(Idtransportista)
                txtTransportista.EditValue = BE.Transportista
                cbTipoDoc.EditValue = BE.Tipo_identidad
                txtNroIdentidad.EditValue = BE.Numero_identidad
                txtConductor.EditValue = BE.Conductor
                txtDireccion.EditValue = BE.Direccion
                txtTelefono.EditValue = BE.Telefono
                txtNroLicencia.EditValue = BE.Numero_licencia
                txtFechaInscripcion.EditValue = BE.Inscripcion
                txtConstancia_inscripcion.EditValue = BE.Constancia_inscripcion
                txtPlaca.EditValue = BE.Placa
                txtVehiculo.EditValue = BE.Vehiculo
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub grabar()
        Try
            ' valida returns True when something is missing, so True here means abort.
            If valida() Then Exit Sub
            preparar()
            ' The same zero test as in inicio decides whether to insert or update.
            If Idtransportista = Nothing Then
                Dim resultado = Transportista_BL.nuevo(BE)
                ' Only a positive result counts as success; it is kept as the new Idtransportista.
                If resultado > 0 Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos del transportista.", "", My.Resources.accept)
                    ' Tag is set only on success, so a caller can tell a save apart from closing
                    ' with Salir.
                    Me.Tag = 1
                    Idtransportista = resultado
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Proceso denegado", "No se guardaron los datos.", "", My.Resources.problema)
                End If
            Else
                If Transportista_BL.editar(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos del transportista.", "", My.Resources.accept)
                    Me.Tag = 1
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Proceso denegado", "No se actualizaron los datos.", "", My.Resources.problema)
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub preparar()
        BE.Transportista = txtTransportista.EditValue
        BE.Tipo_identidad = cbTipoDoc.EditValue
        BE.Numero_identidad = txtNroIdentidad.EditValue
        BE.Conductor = txtConductor.EditValue
        BE.Direccion = txtDireccion.EditValue
        BE.Telefono = txtTelefono.EditValue
        BE.Numero_licencia = txtNroLicencia.EditValue
        BE.Inscripcion = txtFechaInscripcion.EditValue
        BE.Constancia_inscripcion = txtConstancia_inscripcion.EditValue
        BE.Placa = txtPlaca.EditValue
        BE.Vehiculo = txtVehiculo.EditValue
    End Sub
    ''' <summary>
    ''' Every check runs, so several alerts can appear and focus ends on the last empty field in the
    ''' order checked.
    ''' </summary>
    Public Function valida()
        Dim resultado As Boolean = False
        ' With late binding an unset (Nothing) EditValue compares equal to "", so blank and unset
        ' fields both fail.
        If txtTransportista.EditValue = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el Transportista.", "", My.Resources.problema)
            txtTransportista.Focus()
            resultado = True
        End If
        If txtConductor.EditValue = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar al conductor.", "", My.Resources.problema)
            txtConductor.Focus()
            resultado = True
        End If

        If cbTipoDoc.EditValue = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el tipo de Identidad.", "", My.Resources.problema)
            cbTipoDoc.Focus()
            resultado = True
        End If

        If txtNroIdentidad.EditValue = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el numero de indentidad.", "", My.Resources.problema)
            txtNroIdentidad.Focus()
            resultado = True
        End If
        Return resultado
    End Function
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        grabar()
    End Sub
    ''' <summary>
    ''' A value of 0 means a new record, and grabar fills it in after a successful insert.
    ''' </summary>
    Public Property Idtransportista As Integer
        Get
            Return _idtransportista
        End Get
        Set(value As Integer)
            _idtransportista = value
        End Set
    End Property
End Class
