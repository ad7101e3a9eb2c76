' Edits one shopping-centre record in a form. The caller sets Id_Registro (zero means a new
' record) and may pass TBCentroComercial, the already-loaded list used for duplicate checks,
' before the form loads. On load, Inicio sets the captions and, in edit mode, fetches the record
' through CentrosComerciales_BL.Obtener and fills the text boxes. Grabar validates the fields,
' rejects a description already in the list, then calls Nuevo or Actualiza and closes the form
' only if that call returns True.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_CentrosComerciales_Edit
    ''' <summary>
    ''' In edit mode Inicio replaces this with the fetched entity, so fields the form never shows
    ''' keep their loaded values when Actualiza runs.
    ''' </summary>
    Dim BE As New CentrosComerciales_BE
    Dim IdAuditoria As Integer
    Dim _TBCentroComercial As DataTable
    Dim _Id_Registro As Integer

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
    Public Property TBCentroComercial() As DataTable
        Get
            Return _TBCentroComercial
        End Get
        Set(ByVal value As DataTable)
            _TBCentroComercial = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_CentrosComerciales_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            ValidaUsuario()
            ' For an Integer, comparing with Nothing means comparing with zero, so an Id_Registro
            ' of 0 selects new-record mode.
            If _Id_Registro = Nothing Then
                lbOpcion.Caption = "Centro Comercial"
                Me.Text = "Centro Comercial"
            Else
                lbOpcion.Caption = "Centro Comercial (# " & _Id_Registro & ")"
                Me.Text = "Centro Comercial (# " & _Id_Registro & ")"

                BE = CentrosComerciales_BL.Obtener(_Id_Registro)

                txtDescripcion.EditValue = BE.Centro_comercial
                txtCodigo.EditValue = BE.Idcentro_comercial
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try

            ' If a validation rule fails, the save stops here and this method shows no alert of
            ' its own.
            If Not DxValidationProvider1.Validate Then

                Exit Sub

            End If

            ' In new mode this writes 0 into the entity's id.
            BE.Idcentro_comercial = _Id_Registro
            BE.Centro_comercial = txtDescripcion.EditValue


            If Id_Registro = Nothing Then
                ' When no table was supplied, the duplicate check is skipped entirely.
                If Not IsNothing(TBCentroComercial) Then
                    ' Single quotes are doubled so that a name with an apostrophe stays inside the
                    ' filter string, e.g. Plaza O'Neil becomes 'Plaza O''Neil'.
                    Dim f() As DataRow = TBCentroComercial.Select("centro_comercial='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "'")

                    ' The loop body runs only if a row matched, and the first match aborts the
                    ' save.
                    For Each fila As DataRow In f
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un centro comercial duplicado, verifique.", "", My.Resources.problema)

                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(TBCentroComercial) Then
                    ' The record's own id is excluded, so saving an edit with its unchanged name
                    ' is not counted as a duplicate. The id comes from txtCodigo, which Inicio
                    ' filled from the loaded entity.
                    Dim f() As DataRow = TBCentroComercial.Select("centro_comercial='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "' and idcentro_comercial <> " & txtCodigo.EditValue)

                    For Each fila As DataRow In f
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un centro comercial duplicado, verifique.", "", My.Resources.problema)

                        Exit Sub
                    Next
                End If
            End If


            If Id_Registro = Nothing Then

                If CentrosComerciales_BL.Nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el centro comercial: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    ' The form closes only after a successful insert; on failure it stays open so
                    ' the user can retry.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If CentrosComerciales_BL.Actualiza(BE) = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el centro comercial: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
