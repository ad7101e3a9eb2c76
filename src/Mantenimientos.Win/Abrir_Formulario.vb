' Opens a form as an MDI child or as a modal dialog, and focuses an already-open child with the
' same caption instead of opening it again.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities.General
Imports Mantenimientos.Win.General

Module Abrir_Formulario

    Public Sub LlamarForm(ByVal formulario As Form, ByVal mdi As Form, ByVal Popup As Boolean, ByVal ID As String)

        Dim form As New Form
        Dim Activado As Boolean
        Dim forms() As Form
        Dim x As Integer

        Try

            Activado = False
            forms = mdi.MdiChildren

            ' Children are matched by caption text only, so two different forms with the same
            ' title count as one window.
            For x = 0 To forms.Length - 1 Step 1
                form = forms(x)
                If form.Text = formulario.Text Then
                    Activado = True
                    Exit For
                End If
            Next
            ' ID is stored in Tag before the form is shown, so it is there when the form loads.
            If Not IsNothing(ID) Then formulario.Tag = ID

            If Activado = False Then
                ' A popup is left without an MDI parent because an MDI child cannot be shown as a
                ' modal dialog.
                If Popup = False Then
                    formulario.MdiParent = mdi
                End If
                If Popup = True Then
                    formulario.ShowDialog()
                Else
                    formulario.Show()
                End If
            ElseIf Activado = True Then
                form.Focus()
            End If

        Catch ex As Exception
            ' Any exception is shown to the user and swallowed, so callers get no signal that
            ' opening failed.
            MsgBox(ex.Message & vbCrLf & ex.Source & vbCrLf & ex.StackTrace, MsgBoxStyle.Critical, "Error")
        End Try

        formulario = Nothing
        form = Nothing

    End Sub


    Public Sub mostrarForm(ByVal nombreform As String, ByVal ID As String, ByVal Modulo As eModulo)
        If Modulo = eModulo.Producción Then

        ElseIf Modulo = eModulo.Cliente Then

        ElseIf Modulo = eModulo.Pedidos Then

        ElseIf Modulo = eModulo.Factura Then

        ElseIf Modulo = eModulo.Inventario Then

        ElseIf Modulo = eModulo.NoDefinido Then


        End If

    End Sub

End Module
