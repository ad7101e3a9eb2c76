' Load fills the card-type list, and Grabar checks the entries and asks Puntos_BL to create the
' card. Only a nonzero id from that call closes the form with Tag "1". Salir, a failed check or an
' exception leaves the "0" set on load.
Imports TelviZo.BusinessLogic

''' <summary>
''' Issues a new Puntos Chic card (PuntosChicGaldabex's Nuevo): its number, the holder's DNI and name and the kind of
''' card. Saving writes the card; Tag "1" and Id_Registro (the new card's id) tell the caller it was issued.
''' </summary>
Public Class PuntosChicGaldabex_edit
    Private BL As New Puntos_BL

    Public Property Id_Registro As Integer

    Private Sub PuntosChicGaldabex_edit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        Try
            cbTipoTarjeta.Properties.DataSource = (New TipoTarjeta_BL).traerTarejtas()
            cbTipoTarjeta.Properties.DisplayMember = "nombre"
            cbTipoTarjeta.Properties.ValueMember = "idtipotarjeta"
            ' The first card type is preselected, so saving without touching the combo sends that
            ' type's idtipotarjeta.
            cbTipoTarjeta.ItemIndex = 0
            txtNombre.Properties.CharacterCasing = CharacterCasing.Upper
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            ' Val reads only leading digits. A blank or non-numeric number gives 0 and is refused,
            ' while "12AB" reads as 12 and passes.
            If Val(txtNumeroTarjeta.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un número de tarjeta valido.", "", My.Resources.problema)
                txtNumeroTarjeta.Focus()
                Exit Sub
            End If
            ' A null EditValue becomes an empty string before trimming, so a field holding only
            ' spaces counts as empty.
            If CStr(If(txtDni.EditValue, "")).Trim() = "" Or CStr(If(txtNombre.EditValue, "")).Trim() = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar el DNI y el nombre del titular.", "", My.Resources.problema)
                Exit Sub
            End If
            Id_Registro = BL.nuevaTarjeta(txtNumeroTarjeta.EditValue, txtDni.EditValue, txtNombre.EditValue, cbTipoTarjeta.EditValue)
            ' An id of 0 is read as a duplicate card number, and the form stays open for another
            ' number.
            If Id_Registro = 0 Then
                AlertControl1.Show(Me, "Denegado", "El número de tarjeta ya existe.", "", My.Resources.problema)
                txtNumeroTarjeta.Focus()
                Exit Sub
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
