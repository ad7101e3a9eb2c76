' An edit form that creates or updates a single modalidad record through Modalidad_BL. The caller
' sets Id_Registro and TBmodalidad before the form loads, because the Load handler calls Inicio,
' which reads the key and, for an existing record, fills the fields from Modalidad_BL.Obtener.
' Grabar validates the input and rejects names already present in TBmodalidad. It then calls Nuevo
' or Actualiza and closes the form on success.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Mantenimiento_BE
Public Class MantenimientoModalidadEdit
    ''' <summary>
    ''' Holds the entity being edited: replaced by the loaded record in Inicio, then overwritten
    ''' with the form values in Grabar before being passed to the business layer.
    ''' </summary>
    Dim BE As New ModalidadBE
    Private IdAuditoria As Integer

    ''' <summary>
    ''' Holds the caller's table of existing rows, used only for the duplicate check; when it is
    ''' Nothing, that check is skipped.
    ''' </summary>
    Private _TBModalidad As DataTable
    ''' <summary>
    ''' Zero means a new record; any other value is the key to load and update.
    ''' </summary>
    Public Property Id_Registro As Integer
    Public Property TBmodalidad() As DataTable
        Get
            Return _TBModalidad
        End Get
        Set(ByVal value As DataTable)
            _TBModalidad = value
        End Set
    End Property

    Public Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()

        Close()
    End Sub
    Public Sub Inicio()
        Try
            ValidaUsuario()
            ' _id_Registro is the backing field of Id_Registro, since Visual Basic names are
            ' case-insensitive.
            If _id_Registro = 0 Then
                lbmodalidad.Caption = "modalidad"
                Me.Text = "modalidad"
            Else
                lbmodalidad.Caption = "modalidad (# " & _id_Registro & ")"
                Me.Text = "modalidad (# " & _id_Registro & ")"

                BE = Modalidad_BL.Obtener(_id_Registro)
                txtModalidad.EditValue = BE.Modalidad
                txtCodigo.EditValue = BE.Idmodalidad

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()

        Try
            ' Returns before anything is copied or saved when a validation rule fails.
            If Not DxValidationProvider1.Validate() Then Exit Sub


            BE.Idmodalidad = _id_Registro
            BE.Modalidad = txtModalidad.EditValue
            If Id_Registro = 0 Then
                If Not IsNothing(TBmodalidad) Then
                    Dim RevisarMarca() As DataRow
                    ' Single quotes are doubled for the filter syntax, so a name like O'Neil
                    ' becomes the filter modalidad='O''Neil'; any matching row aborts the save.
                    RevisarMarca = TBmodalidad.Select("modalidad='" & Replace(txtModalidad.EditValue & "", "'", "''") & "'")
                    For Each fila As DataRow In RevisarMarca
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una modalidad duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If

            Else


                If Not IsNothing(TBmodalidad) Then
                    Dim RevisarMarca() As DataRow
                    ' Excludes the record being edited, so keeping its own name is allowed; for id
                    ' 5 the filter reads "... and IDmodalidad <> 5".
                    RevisarMarca = TBmodalidad.Select("modalidad='" & Replace(txtModalidad.EditValue & "", "'", "''") & "' and IDmodalidad <> " & txtCodigo.EditValue)
                    For Each fila As DataRow In RevisarMarca
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una modalidad duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If
            ' On success the form closes; on failure it stays open so the user can retry.
            If Id_Registro = 0 Then
                'Nuevo
                If Modalidad_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva modalidad: " & txtModalidad.EditValue, "Ok", My.Resources.ok)


                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                'Actualiza
                If Modalidad_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la modalidad: " & txtModalidad.EditValue, "Ok", My.Resources.ok)


                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub MantenimientomodalidadEdit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

End Class
