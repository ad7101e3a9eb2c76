''' <summary>
''' Edits a single brand record. When loaded with a nonzero Id_Registro, the form fills the
''' description, abbreviation and status editors from Marca_BL.Obtener; with zero it starts blank
''' for a new brand. Saving validates the editors and copies their values, plus the audit id
''' captured at load, into the shared BE entity. It then either inserts, after checking TBMarcas for
''' a brand with the same name, or updates, closing the form on success. Callers set Id_Registro
''' and, for new records, TBMarcas before the form loads, because the Load handler reads them and
''' any error is shown through AlertControl1 instead of being thrown.
''' </summary>
Public Class Man_Marca_Edit
    ''' <summary>
    ''' Grabar reuses this instance, so any properties it does not set keep what Obtener returned
    ''' when editing.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.Marca_BE
    Public Property Id_Registro() As Integer
    Public Property TBMarcas() As DataTable
    ''' <summary>
    ''' Taken from the loaded record and written back on save; it stays 0 for a new brand.
    ''' </summary>
    Private IdAuditoria As Integer

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Public Sub ValidaUsuario()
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
            ' Zero means a new record; any other value loads that brand, so 15 gives the caption
            ' "Marca (# 15)".
            If _Id_Registro = 0 Then
                Me.lbMarca.Caption = "Marca"
                Me.Text = "Marca"
            Else
                Me.lbMarca.Caption = "Marca (# " & _Id_Registro & ")"
                Me.Text = "Marca (# " & _Id_Registro & ")"
                BE = TelviZo.BusinessLogic.Marca_BL.Obtener(_Id_Registro, False)
                Me.txtDesc.EditValue = BE.Marca
                Me.txtAbrev.EditValue = BE.Abreviado
                Me.chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try
            ' When any editor fails its rules, the save stops before BE is changed.
            If Not DxValidationProvider1.Validate() Then Exit Sub
            BE.Codigo_Marca = _Id_Registro
            BE.Marca = Me.txtDesc.EditValue
            BE.Abreviado = Me.txtAbrev.EditValue
            BE.Codigo_Estado = Me.chEstado.EditValue
            BE.IdAuditoria = Me.IdAuditoria

            If Id_Registro = 0 Then
                ' Without a TBMarcas table the duplicate check is skipped and the insert goes
                ' ahead.
                If Not IsNothing(TBMarcas) Then
                    Dim RowsFind() As DataRow
                    ' Quotes are doubled so the text stays a valid filter literal, e.g. O'Neil
                    ' becomes marca='O''Neil'. The first match found aborts the save.
                    RowsFind = TBMarcas.Select("marca='" & Replace(CStr(Me.txtDesc.EditValue), "'", "''") & "'")
                    For Each Row As DataRow In RowsFind
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Marca duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            If Id_Registro = 0 Then
                Dim Resultado As Boolean
                Resultado = TelviZo.BusinessLogic.Marca_BL.Nuevo(BE, False)
                If Resultado Then
                    EnviarMarcaEC()
                    GetMarcaEC()
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Marca: " & Me.txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                Dim Resultado As Boolean
                ' Updates run no duplicate check, so renaming to an existing brand name is not
                ' caught here.
                Resultado = TelviZo.BusinessLogic.Marca_BL.Actualiza(BE)
                If Resultado Then
                    UpdMarcaEC()
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Marca: " & Me.txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub GetMarcaEC()

    End Sub
    Private Sub EnviarMarcaEC()

    End Sub
    Private Sub UpdMarcaEC()

    End Sub

End Class
