' Provides an editor form for one location-type record, where Id_Registro 0 means a new record and
' any other value loads the existing one. The caller sets Id_Registro, and optionally
' TBTipoDocumento, before the form loads, because the Load handler reads the id to fill the
' fields. Inicio loads the entity into the shared BE field. Grabar writes the edited fields back
' into that same object, rejects a description already present in TBTipoDocumento, then inserts or
' updates through the business layer. The form closes only after a successful save.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Tipo_Doc_Edit
    ''' <summary>
    ''' Shared by Inicio and Grabar. In edit mode Grabar reuses the loaded object, so properties the
    ''' form does not overwrite keep their loaded values.
    ''' </summary>
    Dim BE As New Archivo_Ubicacion_Tipo_BE
    Private IdAuditoria As Integer

    ''' <summary>
    ''' Rows already on the caller's list, used only for duplicate checks. When it is left as
    ''' Nothing, Grabar skips the check.
    ''' </summary>
    Private _TBTipoDocumento As System.Data.DataTable
    Property TBTipoDocumento() As System.Data.DataTable
        Get
            Return Me._TBTipoDocumento
        End Get
        Set(Value As System.Data.DataTable)
            Me._TBTipoDocumento = Value
        End Set
    End Property

    Private _Id_Registro As Int32
    Property Id_Registro() As Integer
        Get
            Return Me._Id_Registro
        End Get
        Set(Value As Integer)
            Me._Id_Registro = Value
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

    Private Sub Man_Zona_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
        'Mensaje de Validacion al Usuario
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub Salir()
        Me.Close()

    End Sub

    Sub Inicio()
        Try
            ValidaUsuario()
            ' Zero selects new-record mode: captions stay generic and no fields are loaded.
            If _Id_Registro = 0 Then
                lbTipo.Caption = "Tipo"
                Me.Text = "Tipo"
            Else
                lbTipo.Caption = "Tipo (# " & _Id_Registro & ")"
                Me.Text = "Tipo (# " & _Id_Registro & ")"
                BE = Archivo_Ubicacion_Tipo_BL.Obtener(_Id_Registro)
                txtDescripcion.EditValue = (BE.Ubicacion_Tipo)
                txtCodigo.EditValue = (BE.IdUbicacion_Tipo)
                txtAbreviado.EditValue = (BE.Abreviado)

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            If DxValidationProvider1.Validate = False Then Exit Sub

            BE.IdUbicacion_Tipo = _Id_Registro
            BE.Ubicacion_Tipo = txtDescripcion.EditValue
            BE.Abreviado = txtAbreviado.EditValue

            If Id_Registro = 0 Then

                If Not IsNothing(TBTipoDocumento) Then
                    ' Single quotes are doubled for the DataTable.Select filter, so a description
                    ' O'Neil becomes 'O''Neil'. The first matching row aborts the save.
                    For Each row As System.Data.DataRow In TBTipoDocumento.Select("ubicacion_tipo='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "'")
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un Tipo duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next

                End If
            Else
                If Not IsNothing(TBTipoDocumento) Then
                    ' Same check, but the row whose id equals txtCodigo is excluded, so re-saving
                    ' a record with its own unchanged description is not flagged.
                    For Each row As System.Data.DataRow In TBTipoDocumento.Select("ubicacion_tipo='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "' and idubicacion_tipo <> " & txtCodigo.EditValue)
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un Tipo duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next

                End If
            End If

            If Id_Registro = 0 Then
                If Archivo_Ubicacion_Tipo_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nueva Tipo: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)

                    ' On failure the form stays open with the entered values so the user can
                    ' retry.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Archivo_Ubicacion_Tipo_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Tipo: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)

                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)

                End If

            End If
        Catch ex As Exception
            ' Exceptions from validation, the filter or the business layer end here and leave the
            ' form open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub


End Class
