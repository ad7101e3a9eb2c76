' Lets a user view and edit the purchasing parameters record, and saves it. On load, CargarDatos
' fetches the record through ParametrosCompras_BL.Obtener, fills the company and mail-manager
' lookups, and copies each field into its editor. Grabar copies the editors back into the same BE
' object and passes it to ParametrosCompras_BL.Actualiza. On success, actualizaParametros re-reads
' the stored record, writes its values into AppSettings under fixed keys, and the form closes. The
' BE field is the state shared between loading and saving, so Grabar relies on CargarDatos having
' set it first.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils
Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports Utilitarios
Public Class ParametrosComprasEdit

#Region "CONFIGURACION INICIAL"

	''' <summary>
	''' Record being edited. Load replaces it with the stored one, or with a new empty instance when
	''' none exists, and Grabar writes the editor values into it.
	''' </summary>
	Private BE As New ParametrosCompras_BE
	Dim TBEmpresa As New DataTable

	''' <summary>
	''' Closing while BackgroundWorker1 runs asks the user first. Yes requests cancellation and lets
	''' the form close without waiting. No and Cancel both keep the form open.
	''' </summary>
	Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		If Me.BackgroundWorker1.IsBusy = True Then
			If System.Windows.Forms.MessageBox.Show("¿Desea Cancelar la Conexion a la Sede Central?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
				Me.BackgroundWorker1.CancelAsync()
			Else
				e.Cancel = True
			End If
		End If
	End Sub

	Private Sub Man_Parametro_PuntoVenta_Edit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
		CargarDatos()
	End Sub

	Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
		Salir()
	End Sub

	Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
		Salir()
	End Sub

	Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

#Region "PROCEDIMIENTOS"

	Sub ValidaUsuario()

	End Sub

	Sub Salir()
		Me.Close()
	End Sub

	Sub CargarDatos()
		ValidaUsuario()
		Try
			rgCosteoImportacion.Enabled = True
			BE = ParametrosCompras_BL.Obtener()
			TBEmpresa = Empresa_BL.Lista_CB("")
			' Both lookup data sources are assigned before any EditValue below, so the stored ids
			' have rows to match when they are set.
			cboEmpresa.Properties.DataSource = TBEmpresa

			cboGestorCorreos.Properties.DataSource = General_BL.traerGestorCorreos

			' A missing record leaves the editors at their designer defaults. Nuevo is called and
			' BE gets a fresh instance, so Grabar later has an object to fill instead of Nothing.
			If Not IsNothing(BE) Then
				chkCabDetSC.EditValue = BE.Flag_verDetalleSC
				chkCabDetOC.EditValue = BE.Flag_verDetalleOC
				chkDetAP.EditValue = BE.Flag_verDetalleAP

				chkCuentaContableSC.EditValue = BE.Flag_cuentaContableSC
				chkCuentaContableOC.EditValue = BE.Flag_cuentaContableOC

				chkFlagProyectoSC.EditValue = BE.Flag_proyectoSC
				chkFlagProyectoOC.EditValue = BE.Flag_proyectoOC

				cboEmpresa.EditValue = BE.Idempresa_aprobacion
				txtRutaGestor.EditValue = BE.Ruta_gestor
				cboGestorCorreos.EditValue = BE.Idgestor

				chkFlagPartidaOC.EditValue = BE.Flag_partidaOC
				chkFlagPartidaSC.EditValue = BE.Flag_partidaSC

				chkAtenderOCCompleto.EditValue = BE.flag_atiende_oc_completo
				chkValidarProveedorTieneCB.EditValue = BE.Flag_requiere_ccproveedor

				rgCosteoImportacion.EditValue = BE.idTipo_Costeo_importacion
			Else
				ParametrosCompras_BL.nuevo()
				BE = New ParametrosCompras_BE
			End If
		Catch ex As Exception
			' Any failure during loading, including in the lookup queries, is only reported. BE
			' then keeps whatever value it held before the failing call.
			AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
		End Try
	End Sub

	Sub Grabar()
        Try
            ' EditValue is an Object, and each assignment converts it implicitly to the property's
            ' type. A failed conversion jumps to the Catch, and Actualiza is not called.
            BE.Flag_verDetalleSC = chkCabDetSC.EditValue
			BE.Flag_verDetalleOC = chkCabDetOC.EditValue
			BE.Flag_verDetalleAP = chkDetAP.EditValue

			BE.Flag_cuentaContableSC = chkCuentaContableSC.EditValue
			BE.Flag_cuentaContableOC = chkCuentaContableOC.EditValue


			BE.Flag_proyectoSC = chkFlagProyectoSC.EditValue
			BE.Flag_proyectoOC = chkFlagProyectoOC.EditValue

			BE.Idempresa_aprobacion = cboEmpresa.EditValue
			BE.Idgestor = cboGestorCorreos.EditValue
			BE.Ruta_gestor = txtRutaGestor.EditValue

			BE.Flag_partidaOC = chkFlagPartidaOC.EditValue
			BE.Flag_partidaSC = chkFlagPartidaSC.EditValue

			BE.flag_atiende_oc_completo = chkAtenderOCCompleto.EditValue

			BE.Flag_requiere_ccproveedor = chkValidarProveedorTieneCB.EditValue

			BE.idTipo_Costeo_importacion = rgCosteoImportacion.EditValue

			' Actualiza's Boolean decides the outcome. True shows the confirmation, refreshes
			' AppSettings and closes. False only alerts and leaves the form open so the user can
			' retry.
			If ParametrosCompras_BL.Actualiza(BE) Then
				AlertControl1.Show(Me, "Actualización de Registro", "Se actualizaron los Parametros", "Ok", My.Resources.ok)
				actualizaParametros()
				Salir()
			Else
				AlertControl1.Show(Me, "Error", "No se grabo el registro", "", My.Resources.problema)
			End If

		Catch ex As Exception
			AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
		End Try
	End Sub

	Public Sub actualizaParametros()
		Dim valorconfig As New ParametrosCompras_BE

		' Values come from a fresh read of the stored record rather than from BE. AppSettings
		' therefore mirrors what was persisted, including fields this form never edits.
		valorconfig = ParametrosCompras_BL.Obtener


		If Not IsNothing(valorconfig) Then


			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_verDetalleSC", valorconfig.Flag_verDetalleSC)
			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_verDetalleOC", valorconfig.Flag_verDetalleOC)
			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_verDetalleAP", valorconfig.Flag_verDetalleAP)

			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_cuentacontablesc", valorconfig.Flag_cuentaContableSC)
			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_cuentacontableoc", valorconfig.Flag_cuentaContableOC)

			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_proyectoSC", valorconfig.Flag_proyectoSC)
			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_proyectoOC", valorconfig.Flag_proyectoOC)

			System.Configuration.ConfigurationManager.AppSettings.[Set]("idempresa_aprobacion", valorconfig.Idempresa_aprobacion)
			System.Configuration.ConfigurationManager.AppSettings.[Set]("idgestor", valorconfig.Idgestor)
			System.Configuration.ConfigurationManager.AppSettings.[Set]("ruta_gestor", valorconfig.Ruta_gestor)

			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_partidaOC", valorconfig.Flag_partidaOC)
			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_partidaSC", valorconfig.Flag_partidaSC)

			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_atiende_oc_completo", valorconfig.flag_atiende_oc_completo)
			' The two due-day values are not shown on this form. They come straight from the
			' reloaded record.
			System.Configuration.ConfigurationManager.AppSettings.[Set]("dias_vencimiento_local", valorconfig.dias_vencimiento_local)
			System.Configuration.ConfigurationManager.AppSettings.[Set]("dias_vencimiento_exterior", valorconfig.dias_vencimiento_exterior)

			System.Configuration.ConfigurationManager.AppSettings.[Set]("flag_requiere_ccproveedor", valorconfig.Flag_requiere_ccproveedor)

			' This is the only value converted explicitly with ToString. The others rely on
			' implicit conversion to String for the Set call.
			System.Configuration.ConfigurationManager.AppSettings.[Set]("idTipo_Costeo_importacion", valorconfig.idTipo_Costeo_importacion.ToString)

		Else
			' Reached only when the re-read after a successful save returns Nothing. AppSettings
			' is then left unchanged, but Grabar still closes the form afterwards.
			AlertControl1.Show(Me, "Denegado", "No se encontraron los parametros de configuración para modulo.", "", My.Resources.problema)
		End If


	End Sub

#End Region

    Private Sub chkFlagPartidaOC_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagPartidaOC.CheckedChanged

    End Sub
End Class
