' Edit form for a single Empresa record, used both to create and to update it. On load, Inicio
' first sets the save button's visibility from the user's access rights, then, when IdRegistro is
' non-zero, fills the controls from Empresa_BL.Obtener. Grabar validates the input, copies the
' controls back into the same BE instance, and calls Nuevo or Actualiza depending on IdRegistro.
' IdRegistro must therefore be set before the form loads. Errors are shown through AlertControl1
' rather than rethrown.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class Man_Empresa_Edit
    ''' <summary>
    ''' Shared between Inicio and Grabar: filled on load and then overwritten field by field on
    ''' save, so any property Grabar does not assign keeps its loaded value.
    ''' </summary>
    Dim BE As New Empresa_BE
    ''' <summary>
    ''' Carried from the loaded record into the saved one; stays 0 for a new record.
    ''' </summary>
    Dim IdAuditoria As Integer
#Region "Comportamiento - Propiedades"
    ''' <summary>
    ''' Zero means a new record; a positive value is the id to load and update.
    ''' </summary>
    Public Property IdRegistro As Integer
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub Man_Almacen_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
#End Region

    Public Sub ValidaUsuario()
        Try
            If _IdRegistro > 0 Then
                ' IIf yields 0 when access is granted and 1 otherwise, which maps to the bar
                ' item's visible and hidden states. Editing checks the Modificacion right and
                ' adding checks Adicion.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Empresa_Edit, Definiciones.eTipoAcceso.Modificacion), 0, 1)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Empresa_Edit, Definiciones.eTipoAcceso.Adicion), 0, 1)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            ' Runs before the record is loaded, so the button state is set even if loading fails.
            ValidaUsuario()
            If _IdRegistro = 0 Then
                lbFPV.Caption = "Empresa"
                Me.Text = "Empresa"
            Else
                lbFPV.Caption = "Empresa (# " & _IdRegistro & ")"
                Me.Text = "Empresa (# " & _IdRegistro & ")"
                BE = Empresa_BL.Obtener(_IdRegistro, True)
                txtDesc.EditValue = BE.Empresa
                txtAbrev.EditValue = BE.Abreviado
                txtCabReporte.EditValue = BE.Cabecera_Reporte
                txtDiereccion.EditValue = BE.Direccion
                chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
                txtRuc.EditValue = BE.RUC
                txtTelefono.EditValue = BE.Telefono
                txtCodPostal.EditValue = BE.Codigo_Postal
                chDefault.EditValue = BE.Flag_Default
                chAgenteRetencion.EditValue = BE.Flag_Agente_Retencion
                txtResponsable.EditValue = BE.Responsable_Voucher_Egresos
                txtRevisa.EditValue = BE.Revisa_Voucher_Egresos
                txtAprueba.EditValue = BE.Aprueba_Voucher_Egresos
                cbColor.EditValue = BE.Idcolor
                peLogo.EditValue = BE.Logo
                chkAgentePercepcion.EditValue = BE.flag_agente_percepcion
                chkGranComprador.EditValue = BE.flag_gran_comprador
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try
            ' Stops before BE is touched, so failed validation leaves the loaded values intact.
            If DxValidationProvider1.Validate = False Then Exit Sub
            ' The RUC is checked before any field is copied, and focus returns to it so it can be
            ' corrected.
            If Not Persona_BL.Verifica_RUC(txtRuc.EditValue) Then
                AlertControl1.Show(Me, "Error", "El Nro. R.U.C no es valido", "error", My.Resources.problema)
                txtRuc.Focus()
                Exit Sub
            End If
            BE.IdEmpresa = _IdRegistro
            BE.Empresa = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue
            BE.Cabecera_Reporte = txtCabReporte.EditValue
            BE.Direccion = txtDiereccion.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.RUC = txtRuc.EditValue
            BE.Telefono = txtTelefono.EditValue
            BE.Codigo_Postal = txtCodPostal.EditValue
            BE.Flag_Default = chDefault.EditValue
            BE.Flag_Agente_Retencion = chAgenteRetencion.EditValue
            BE.Responsable_Voucher_Egresos = txtResponsable.EditValue
            BE.Revisa_Voucher_Egresos = txtRevisa.EditValue
            BE.Aprueba_Voucher_Egresos = txtAprueba.EditValue
            BE.flag_agente_percepcion = chkAgentePercepcion.EditValue
            BE.flag_gran_comprador = chkGranComprador.EditValue
            ' The logo is only replaced when the picture editor holds an image. Otherwise BE keeps
            ' whatever logo it already had. An image is re-encoded as JPEG on every save.
            If Not IsNothing(peLogo.EditValue) Then
                BE.Logo = GetJpegBytesForImage(peLogo.Image)
            End If

            ' An empty colour selection is stored as 0.
            If cbColor.EditValue = Nothing Then
                BE.Idcolor = 0
            Else
                BE.Idcolor = cbColor.EditValue
            End If
            ' On success the form closes. On failure it stays open, with BE already updated, so
            ' the user can retry.
            If _IdRegistro = 0 Then
                If Empresa_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Empresa: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Empresa_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Empresa: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Encodes the image as JPEG into an in-memory stream and returns its bytes; the stream is
    ''' disposed after the array is produced.
    ''' </summary>
    Public Function GetJpegBytesForImage(ByVal theImage As Image) As Byte()
        Using stream As New IO.MemoryStream()
            theImage.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
            Return stream.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' Double-clicking opens the picture editor's image-loading dialog; this is the only way the
    ''' logo changes here.
    ''' </summary>
    Private Sub peLogo_DoubleClick(sender As Object, e As EventArgs) Handles peLogo.DoubleClick
        peLogo.LoadImage()
    End Sub
End Class
