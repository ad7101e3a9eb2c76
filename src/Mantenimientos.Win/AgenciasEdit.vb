' Edits a transport agency in a dialog. Load sets casing and length limits on the editors. Grabar
' checks the agency name and document number, copies the trimmed editor values into a
' Pedido_Agencia_BE, and then inserts it or updates it through Pedidos_BL depending on Nuevo. The
' form closes only after a successful save; a refused insert or an exception leaves it open and
' shows an alert.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Creates (Nuevo, under the ID the list proposes in txtID) or edits a transport agency; the list fills the
''' editors before showing it and reloads after it closes.</summary>
Public Class AgenciasEdit

    ''' <summary>
    ''' Grabar reads this only when saving, so the caller has to set it before the user presses
    ''' save.
    ''' </summary>
    Public Property Nuevo As Boolean

    Private ReadOnly BL As New Pedidos_BL

    Private Sub AgenciasEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The ID comes from the caller, and Grabar reads it with Val, so an empty or non-numeric
        ' ID becomes 0.
        txtID.Properties.ReadOnly = True
        txtAgencia.Properties.CharacterCasing = CharacterCasing.Upper
        txtIdentificado.Properties.CharacterCasing = CharacterCasing.Upper
        txtDireccion.Properties.CharacterCasing = CharacterCasing.Upper
        ' These caps limit what can be typed; Grabar's Trim can only shorten the stored text
        ' further.
        txtAgencia.Properties.MaxLength = 150
        txtIdentificado.Properties.MaxLength = 150
        txtDoc.Properties.MaxLength = 20
        txtDireccion.Properties.MaxLength = 250
        txtGlosa.Properties.MaxLength = 500
    End Sub

    Public Sub Grabar()
        ' If(value, "") turns an unset editor into "" before CStr and Trim, so a value made only
        ' of spaces is treated as empty too.
        If CStr(If(txtAgencia.EditValue, "")).Trim() = "" OrElse CStr(If(txtDoc.EditValue, "")).Trim() = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Agencia y su Nro. de Documento.", "", My.Resources.problema)
            Exit Sub
        End If
        Dim BE As New Pedido_Agencia_BE
        BE.idagencia = CInt(Val(txtID.EditValue))
        BE.identificado = CStr(If(txtIdentificado.EditValue, "")).Trim()
        ' No Nothing guard is needed here or for txtAgencia, because the check above already
        ' returned when either was empty.
        BE.numero_identidad = CStr(txtDoc.EditValue).Trim()
        BE.agencia = CStr(txtAgencia.EditValue).Trim()
        BE.direccion = CStr(If(txtDireccion.EditValue, "")).Trim()
        BE.glosa = CStr(If(txtGlosa.EditValue, ""))
        Try
            If Nuevo Then
                ' A False return from Nuevo_Agencia is reported as a duplicate ID and keeps the
                ' dialog open for another attempt.
                If Not BL.Nuevo_Agencia(BE) Then
                    AlertControl1.Show(Me, "Denegado", "El ID " & BE.idagencia & " ya existe.", "", My.Resources.problema)
                    Exit Sub
                End If
            Else
                BL.Actualiza_Agencia(BE)
            End If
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
