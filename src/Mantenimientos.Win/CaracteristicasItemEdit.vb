' Shows a DevExpress form that creates or edits one item belonging to a characteristic. The caller
' sets the public properties before showing it. On load, an Iditem of zero means a new item; any
' other value loads that item through the business-logic object and fills the editors. Saving
' copies the editor values into the shared entity and calls insert or update, again chosen by
' Iditem. On success, Tag is set to 1 and the form closes.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Public Class CaracteristicasItemEdit
    ''' <summary>
    ''' In edit mode this entity is replaced by the loaded item, so saving overwrites that same
    ''' object with the editor values.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.Caracteristicas_BE.ItemBE
    Dim BLCaracteristicas As New TelviZo.BusinessLogic.Caracteristicas_BL
    Public Property DescripcionCaracteristica As String
    Public Property Idcaracteristica As Integer
    Public Property Abreviado As String
    Public Property Iditem As Integer
    Public Property Item As String
    Private Sub CaracteristicasItemEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub inicio()

        If Iditem = 0 Then
            txtDescripcionCaracteristica.EditValue = DescripcionCaracteristica
            txtDescripcion.Focus()
        Else
            BE = BLCaracteristicas.traerItemPorCaracteristicaPorItem(Idcaracteristica, Iditem)
            txtDescripcionCaracteristica.EditValue = DescripcionCaracteristica
            txtDescripcion.EditValue = BE.item
            txtAbreviado.EditValue = BE.abreviado
            chkEstado.EditValue = BE.Codigo_estado
        End If

    End Sub

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        Try
            If valida() = True Then
                Exit Sub
            End If
            BE.item = txtDescripcion.EditValue
            BE.abreviado = txtAbreviado.EditValue
            BE.idcaracteristicas = Idcaracteristica
            BE.Codigo_estado = chkEstado.EditValue
            ' Zero inserts a new item; any other value updates the item loaded in inicio.
            If Iditem = 0 Then
                If BLCaracteristicas.nuevoItem(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se guardo el nuevo Item.", "", My.Resources.accept)
                    Me.Tag = 1
                    Me.Close()
                End If
            Else

                If BLCaracteristicas.actualizarItem(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizo el Item.", "", My.Resources.accept)
                    Me.Tag = 1
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            ' Any exception from the editors or the business call only raises an alert, so the
            ' form stays open and Tag stays unset.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Returns True when the input is rejected, after showing its own alert. Only the description
    ''' is checked.
    ''' </summary>
    Public Function valida() As Boolean
        Dim Respuesta As Boolean = False
        If txtDescripcion.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una descripción.", "", My.Resources.problema)
            Respuesta = True
        End If

        Return Respuesta
    End Function
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
