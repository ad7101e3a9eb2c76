' Checks the RUC and the two codes, wraps them in one SkuCliente_BE, and saves it through
' nuevoVarios as a one-item list. On success it asks Padre to reload and then closes.
Imports System.Collections.Generic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Adds one customer sku (customer RUC, the customer's code, our product code) and reloads Padre's list.</summary>
Public Class SkuClientesEditSimple

    ''' <summary>
    ''' The call is resolved at run time. If actualizar is missing, Grabar's Catch shows the error
    ''' after the record is already saved.
    ''' </summary>
    Public Property Padre As Object  ' the SkuClientes list (late bound: its actualizar reloads it)

    Private ReadOnly BLSkuClientes As New SkuClientes_BL

    Private Sub SkuClientesEditSimple_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The 11-character limit matches the length check in Grabar. Only the two codes are forced
        ' to upper case.
        txtRuc.Properties.MaxLength = 11
        txtSku.Properties.MaxLength = 50
        txtCodigo.Properties.MaxLength = 50
        txtSku.Properties.CharacterCasing = CharacterCasing.Upper
        txtCodigo.Properties.CharacterCasing = CharacterCasing.Upper
    End Sub

    Public Sub Grabar()
        ' If turns a null EditValue into "" before Trim. Surrounding spaces are removed before the
        ' length is counted.
        Dim ruc = CStr(If(txtRuc.EditValue, "")).Trim()
        If ruc.Length <> 11 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Ruc válido.", "", My.Resources.problema)
            Exit Sub
        End If
        Dim BE As New SkuCliente_BE
        BE.Ruc_cliente = ruc
        BE.Sku_cliente = CStr(If(txtSku.EditValue, "")).Trim()
        BE.Codigo_producto = CStr(If(txtCodigo.EditValue, "")).Trim()
        ' This check runs after trimming, so codes made only of spaces count as empty.
        If BE.Sku_cliente = "" OrElse BE.Codigo_producto = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Sku del Cliente y el Codigo del Producto.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            ' When nuevoVarios returns False, no message appears and the form stays open.
            If BLSkuClientes.nuevoVarios(New List(Of SkuCliente_BE) From {BE}) Then
                If Padre IsNot Nothing Then Padre.actualizar()
                Me.Close()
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
