' Loads one SRI authorisation into the editor, or sets default dates for a new one, then checks
' the form and writes it back through SRI_Autorizacion_BL.Grabar. Load fills the two lookup lists
' first and then copies the values passed in from the list. The stored record is read only when
' _Id_Registro is not empty. Saving writes every control into the same BE instance before calling
' Grabar.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' The SRI authorisation edit screen's work: Codigo_Documento, Tipo_Identidad and Numero_Identidad come
' from the list; Id_Registro is the authorisation number ("" for a new one).
Partial Public Class Man_SRI_Autorizacion_Edit

    Private Sub Man_SRI_Autorizacion_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cbTipoDoc.Properties.DataSource = Tipo_Identidad_BL.Lista_CB()
            cbPlantilla.Properties.DataSource = Plantilla_BL.Lista_CB(1, "")
            busDocumento.Codigo = _Codigo_Documento
            cbTipoDoc.EditValue = _Tipo_Identidad
            txtNroDoc.EditValue = _Numero_Identidad
            ' When _Flag_Empresa is set, the identity type and number stay locked to the values
            ' passed in.
            cbTipoDoc.Enabled = Not _Flag_Empresa
            txtNroDoc.Enabled = Not _Flag_Empresa
            If _Id_Registro <> "" Then
                BE = SRI_Autorizacion_BL.Obtener(_Codigo_Documento, _Id_Registro)
                ' If nothing is stored under that key, a blank entity is used so the field copies
                ' below do not throw.
                If BE Is Nothing Then BE = New SRI_Autorizacion_BE
                txtEstablecimiento.EditValue = BE.Establecimiento
                txtPuntoEmision.EditValue = BE.Punto_Emision
                txtDesde.EditValue = BE.Desde
                txtHasta.EditValue = BE.Hasta
                txtAutorizacion.EditValue = BE.Autorizacion
                txtReferencia.EditValue = BE.Referencia
                deFechaEmision.EditValue = BE.Fecha_Emision
                deFechaCaducidad.EditValue = BE.Fecha_Caducidad
            Else
                ' A new authorisation starts as issued today and expiring one year after today.
                deFechaEmision.EditValue = Today
                deFechaCaducidad.EditValue = Today.AddYears(1)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        ' Val reads leading digits and gives 0 for text that is not a number. So Desde "100" with
        ' Hasta "99" is rejected, Hasta "abc" (0) against Desde "100" is rejected, and equal
        ' bounds pass.
        If CStr(txtAutorizacion.EditValue) = "" OrElse Val(CStr(txtHasta.EditValue)) < Val(CStr(txtDesde.EditValue)) Then
            AlertControl1.Show(Me, "Denegado", "Ingrese la autorizacion y un rango de numeros valido", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            ' A document passed in from the list wins. The lookup's choice is used only when none
            ' was given.
            BE.Codigo_Documento = If(_Codigo_Documento <> "", _Codigo_Documento, busDocumento.Codigo)
            BE.Tipo_Identidad = cbTipoDoc.EditValue
            BE.Numero_Identidad = txtNroDoc.EditValue
            BE.Establecimiento = Val(CStr(txtEstablecimiento.EditValue))
            BE.Punto_Emision = Val(CStr(txtPuntoEmision.EditValue))
            BE.Desde = Val(CStr(txtDesde.EditValue))
            BE.Hasta = Val(CStr(txtHasta.EditValue))
            BE.Autorizacion = txtAutorizacion.EditValue
            BE.Referencia = txtReferencia.EditValue
            BE.Fecha_Emision = deFechaEmision.EditValue
            BE.Fecha_Caducidad = deFechaCaducidad.EditValue
            ' An empty template or branch choice becomes 0 through Val.
            BE.IdPlantilla = Val(CStr(cbPlantilla.EditValue))
            BE.IdSucursal = Val(cboSucursal.Codigo)
            ' _Id_Registro still holds the number the record was loaded with, or "" for a new one.
            ' After a successful save it takes the saved authorisation number.
            If SRI_Autorizacion_BL.Grabar(BE, _Id_Registro) Then
                _Id_Registro = BE.Autorizacion
                AlertControl1.Show(Me, "Grabar", "Se grabo la autorizacion: " & BE.Autorizacion, "Ok", My.Resources.ok)
                ' The form closes only on success, so a failed save keeps what was typed.
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
