' An edit form for one location-area record. When Id_Registro is zero, loading sets up a blank
' entry; otherwise it loads that record by id into the description, code and abbreviation fields.
' Saving validates the inputs and rejects a description already present in the caller-supplied
' TBUbicacion_Area table. It then inserts or updates through the business layer and closes on
' success. Callers set Id_Registro, and optionally TBUbicacion_Area, before the form loads,
' because Inicio reads the id only once.
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class Man_AreaUbicacion_Doc_Edit

#Region " Variables "

    ''' <summary>
    ''' Entity shared by load and save; when editing, it is replaced by the loaded record, so any
    ''' fields Grabar does not set keep their loaded values on update.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.Archivo_Ubicacion_Area_BE
    Dim IdAuditoria As Int32

    ''' <summary>
    ''' Optional table of existing areas, used only for the duplicate-description check; when it is
    ''' Nothing, that check is skipped.
    ''' </summary>
    Private _TBUbicacion_Area As DataTable
    Private _Id_Registro As Integer

#End Region

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As Integer)
            _Id_Registro = Value
        End Set
    End Property

    Public Property TBUbicacion_Area() As DataTable
        Get
            Return _TBUbicacion_Area
        End Get
        Set(ByVal Value As DataTable)
            _TBUbicacion_Area = Value
        End Set
    End Property

#Region "Barra de button"

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

#Region "Control de Formulario"

    Private Sub Man_Zona_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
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
            ' Zero marks a new record; any other value is treated as an existing id to load.
            If (_Id_Registro = 0) Then
                lbAreaUbicacion.Caption = "Área Ubicación"
                Me.Text = "Área Ubicación"
            Else
                lbAreaUbicacion.Caption = "Área Ubicación (# " & _Id_Registro & ")"
                Me.Text = "Área Ubicación (# " & _Id_Registro & ")"

                BE = TelviZo.BusinessLogic.Archivo_Ubicacion_Area_BL.Obtener(_Id_Registro)
                txtDescripcion.EditValue = BE.Ubicacion_Area
                txtCodigo.EditValue = BE.IdUbicacion_Area
                txtAbreviado.EditValue = BE.Abreviado

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


#End Region

#Region "Grabar"

    Sub Grabar()
        Try
            ' Stops without saving if any validation rule bound to the provider fails.
            If DxValidationProvider1.Validate = False Then Exit Sub

            ' For a new record this writes zero into the id before the entity is passed to Nuevo.
            BE.IdUbicacion_Area = _Id_Registro
            BE.Ubicacion_Area = txtDescripcion.EditValue
            BE.Abreviado = txtAbreviado.EditValue

            'Nuevo
            If Id_Registro = 0 Then

                If Not IsNothing(Me.TBUbicacion_Area) Then
                    ' Single quotes are doubled so the filter stays a valid string literal, e.g.
                    ' O'Neil becomes 'O''Neil'. Any matching row is a duplicate, so the loop exits
                    ' on its first iteration.
                    Dim IdRows As DataRow() = TBUbicacion_Area.Select("ubicacion_area='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "'")
                    For Each idrow As DataRow In IdRows
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Área Ubicación duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If

            Else

                If Not IsNothing(Me.TBUbicacion_Area) Then
                    ' Excludes the row with this record's own code, so saving an unchanged
                    ' description is not rejected; the code is appended unquoted, so it must hold
                    ' the numeric id loaded in Inicio.
                    Dim IdRows As DataRow() = TBUbicacion_Area.Select("ubicacion_area='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "' and idubicacion_area <> " & txtCodigo.EditValue)
                    For Each idrow As DataRow In IdRows
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Área Ubicación duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If

            End If

            ' On success the form closes; on failure it stays open with the entered values so the
            ' user can retry.
            If Id_Registro = 0 Then
                If TelviZo.BusinessLogic.Archivo_Ubicacion_Area_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Área Ubicación: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If TelviZo.BusinessLogic.Archivo_Ubicacion_Area_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Área Ubicación: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any exception, including one from the business layer, is shown as an alert instead
            ' of propagating to the caller.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
