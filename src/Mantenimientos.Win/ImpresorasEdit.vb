' Loads a printer record into the edit fields when the form opens, and on save writes the fields
' back into that same BE object. A positive Idimpresora fetches the stored record at load and
' sends Grabar to BL.actualizar. Otherwise BE keeps its new instance and BL.nuevo returns the id,
' which is stored back in Idimpresora.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Creates (Idimpresora 0) or edits a printer; after saving it reloads Padre's list.</summary>
Public Class ImpresorasEdit

    Public Property Idimpresora As Integer
    Public Property Padre As Object  ' the Impresoras list (late bound: its actualizar reloads it)

    Private ReadOnly BL As New Impresoras_BL
    Private BE As New Impresoras_BE

    Private Sub ImpresorasEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' With Idimpresora 0 or less, BE stays the object from its field initializer, so the
            ' fields show whatever that new object holds.
            If Idimpresora > 0 Then BE = BL.traerimpresoraPoriD(Idimpresora)
            txtCodigo.EditValue = BE.Codigo
            txtMarca.EditValue = BE.Marca
            txtRuta.EditValue = BE.Ruta
            txtUso.EditValue = BE.Uso
            txtColumnas.EditValue = BE.Cantidad_columnas
            txtObservaciones.EditValue = BE.Observaciones
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        ' If(..., "") turns a Nothing EditValue into "" before Trim, so an empty or spaces-only
        ' Marca stops the save before anything is written.
        If CStr(If(txtMarca.EditValue, "")).Trim() = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Marca.", "", My.Resources.problema)
            txtMarca.Focus()
            Exit Sub
        End If
        Try
            BE.Codigo = CStr(If(txtCodigo.EditValue, "")).Trim()
            BE.Marca = CStr(txtMarca.EditValue).Trim()
            BE.Ruta = CStr(If(txtRuta.EditValue, "")).Trim()
            ' Val reads leading digits and ignores the rest, so "12ab" gives 12 and "ab" gives 0.
            ' A number beyond Integer range makes CInt throw, and the Catch reports it.
            BE.Uso = CInt(Val(txtUso.EditValue))
            BE.Cantidad_columnas = CInt(Val(txtColumnas.EditValue))
            BE.Observaciones = CStr(If(txtObservaciones.EditValue, ""))
            If Idimpresora > 0 Then
                BE.Idimpresora = Idimpresora
                BL.actualizar(BE)
            Else
                Idimpresora = BL.nuevo(BE)
            End If
            ' Padre is late bound, so a parent without actualizar throws here after the record is
            ' already saved, and the form stays open.
            If Padre IsNot Nothing Then Padre.actualizar()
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
