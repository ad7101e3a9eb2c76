' Form for creating or editing one cash register, kept as a Cuenta_Banco_POS_BE record. Assigning
' Id_Registro runs CargarDatos, which sets the save button from the user's access rights, enables
' the series and numerator editors from the point-of-sale parameters and, for a non-empty id,
' fills the editors from the stored record. Grabar writes the editors back into that same BE
' instance, then calls Nuevo for an empty id or Actualiza otherwise, and closes the form only on
' success. An unassigned id compares equal to "" in VB, so it is handled as a new record.
Imports TelviZo.BusinessEntities

Public Class Man_Caja_Registradora_Edit
    ''' <summary>
    ''' Shared by CargarDatos and Grabar, so on update any properties the form does not edit keep
    ''' the values loaded from Cuenta_Banco_POS_BL.Obtener.
    ''' </summary>
    Dim BE As New Cuenta_Banco_POS_BE
    Dim BE_Param_PtoVta As New Parametro_Punto_Venta_BE
    Private Tabla_Caja As DataTable
    Private _Id_Registro As String
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As String)
            _Id_Registro = Value
            ' Every assignment reloads the form, including the access check; setting the same id
            ' twice reads the record again.
            CargarDatos()
        End Set
    End Property
    ' ------------------------------------------------------------------------------------------
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ' ------------------------------------------------------------------------------------------
    Public Sub ValidaUsuario()
        Try
            ' An existing record needs Grabar access and a new one needs Nuevo access; IIf gives 0
            ' (BarItemVisibility.Always) when allowed and 1 (Never) otherwise.
            If _Id_Registro <> "" Then
                btnGrabar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mnu_Man_Cajas_Registradoras, Definiciones.eTipoAcceso.Grabar), 0, 1)
            Else
                btnGrabar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mnu_Man_Cajas_Registradoras, Definiciones.eTipoAcceso.Nuevo), 0, 1)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub CargarDatos()
        ValidaUsuario()
        Try
            ' Parameters are read before the record so the enable state is set even when no record
            ' is loaded.
            BE_Param_PtoVta = TelviZo.BusinessLogic.Parametro_Punto_Venta_BL.Obtener(False)
            ' Only the exact value "S" enables manual series and numerator entry; any other value,
            ' including lowercase, disables both.
            If BE_Param_PtoVta.Flag_Numerador_Caja = "S" Then
                txtSerie.Enabled = True
                seNumerador.Enabled = True
            Else
                txtSerie.Enabled = False
                seNumerador.Enabled = False
            End If

            If _Id_Registro = "" Then
                lbCaja.Caption = "Caja Registradora"
                Text = "Caja Registradora"

            Else
                lbCaja.Caption = "Caja Registradora (# " & _Id_Registro & ")"
                Text = "Caja Registradora (# " & _Id_Registro & ")"

                ' Runs only for a non-empty id; for a new record the editors keep their designer
                ' defaults.
                BE = TelviZo.BusinessLogic.Cuenta_Banco_POS_BL.Obtener(_Id_Registro)
                txtCaja.EditValue = BE.Descripcion
                txtSerieImpresora.EditValue = BE.Serie_Impresora
                txtSerie.EditValue = BE.Serie_Documento
                seNumerador.EditValue = BE.Numero_Actual
                txtPCDefault.EditValue = BE.Nombre_PC_Caja
                txtPuertoTicketera.EditValue = BE.Puerto_Impresion
                chEstado.EditValue = BE.Codigo_Estado
                chTouchPanel.EditValue = BE.Flag_Touch_Panel
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try

            ' Stops before BE is touched, so failed validation leaves the loaded values intact.
            If DxValidationProvider1.Validate = False Then
                Exit Sub
            End If
            ' For a new record this sets an empty key, leaving key assignment to Nuevo.
            BE.Cuenta_Banco = _Id_Registro
            BE.Descripcion = txtCaja.EditValue
            BE.Serie_Impresora = txtSerieImpresora.EditValue
            BE.Serie_Documento = txtSerie.EditValue
            BE.Numero_Actual = seNumerador.EditValue
            BE.Nombre_PC_Caja = txtPCDefault.EditValue
            BE.Puerto_Impresion = txtPuertoTicketera.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.Flag_Touch_Panel = chTouchPanel.EditValue
            ' Reads the property, which returns the same field used in CargarDatos; "" selects
            ' insert, anything else selects update.
            If Id_Registro = "" Then
                If TelviZo.BusinessLogic.Cuenta_Banco_POS_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Caja: " & txtCaja.EditValue, "Ok", My.Resources.ok)
                    ' Closing happens only after a successful save; on failure the form stays open
                    ' with the user's input.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If TelviZo.BusinessLogic.Cuenta_Banco_POS_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Caja: " & txtCaja.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Any exception, including a conversion error when assigning EditValue to typed
            ' properties, is reported here and the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
