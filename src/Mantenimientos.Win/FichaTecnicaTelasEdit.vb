' Loads a fabric product and its technical sheet by Codigo_padre, shows the sheet's fields in the
' editors, and attaches the sheet to the product entity BE. Grabar writes the editors back into
' that sheet and saves the whole product through Producto_BL.Actualiza. Tag starts as "0" and
' becomes "1" only after a successful save, so the caller can tell whether anything was stored.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

''' <summary>Edits the technical sheet of a fabric (Codigo_padre): width, generic code, density, yield, tubular/open and
''' notes; it is saved with the product.</summary>
Public Class FichaTecnicaTelasEdit

    Public Property Codigo_padre As String
    Private BE As Producto_BE

    Private Sub FichaTecnicaTelasEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' "0" stands until Grabar succeeds, so closing by Salir or after an error reports no save.
        Me.Tag = "0"
        Try
            BE = Producto_BL.Obtener(Codigo_padre)
            Dim F = Producto_BL.traerFichaTecnicaTelas(Codigo_padre)
            txtProducto.EditValue = Codigo_padre & " - " & BE.Producto
            txtAncho.EditValue = F.Ancho
            txtGenerico.EditValue = F.Codigo_generico
            txtDensidad.EditValue = F.Densidad
            txtRendimiento.EditValue = F.Rendimiento
            txtTubular.EditValue = F.Tubular_abierta
            memObservacion.EditValue = F.Observacion
            ' The sheet is attached last, so if an earlier step throws, BE.FichaTecnica is not set
            ' from this load.
            BE.FichaTecnica = F
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            ' An empty product code is taken as no fabric with that code, and nothing is saved.
            If String.IsNullOrEmpty(BE.Codigo_Producto) Then
                AlertControl1.Show(Me, "Denegado", "No existe la tela " & Codigo_padre, "", My.Resources.problema)
                Exit Sub
            End If
            With BE.FichaTecnica
                ' If(value, "") turns an empty editor's Nothing into "", so every field is stored
                ' as text.
                .Ancho = CStr(If(txtAncho.EditValue, ""))
                .Codigo_generico = CStr(If(txtGenerico.EditValue, ""))
                .Densidad = CStr(If(txtDensidad.EditValue, ""))
                .Rendimiento = CStr(If(txtRendimiento.EditValue, ""))
                .Tubular_abierta = CStr(If(txtTubular.EditValue, ""))
                .Observacion = CStr(If(memObservacion.EditValue, ""))
            End With
            ' On False the form stays open and keeps the edits for another try.
            If Producto_BL.Actualiza(BE) Then
                AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la ficha de " & Codigo_padre, "Ok", My.Resources.ok)
                Me.Tag = "1"
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
            End If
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
