' Edits one location zone record, creating it when Id_Registro is 0 and updating it otherwise. The
' caller sets Id_Registro and, optionally, TBZonas before the form loads. On load, Inicio fills
' the fields from the record. Grabar validates the input and rejects a description already present
' in TBZonas. It then saves through the business layer and closes the form on success.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class Man_Zona_Doc_Edit
    ''' <summary>
    ''' Shared by Inicio and Grabar: in edit mode it holds the record loaded in Inicio, and Grabar
    ''' overwrites its fields before passing it to Nuevo or Actualiza.
    ''' </summary>
    Dim BE As New Archivo_Ubicacion_Zona_BE
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Used only for the duplicate-description check in Grabar; when it is Nothing, that check is
    ''' skipped.
    ''' </summary>
    Private _TBZonas As DataTable
    ''' <summary>
    ''' Zero means a new record; any other value is the id of the zone being edited.
    ''' </summary>
    Private _Id_Registro As Integer

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As Integer)
            _Id_Registro = Value
        End Set
    End Property
    Public Property TBZonas() As DataTable
        Get
            Return _TBZonas
        End Get
        Set(ByVal Value As DataTable)
            _TBZonas = Value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub Man_Zona_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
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

            ' A new record leaves the fields empty and puts no number in the captions.
            If _Id_Registro = 0 Then
                lbZona.Caption = "Zona"
                Me.Text = "Zona"


            Else
                ' For example, an id of 7 gives the caption "Zona (# 7)".
                lbZona.Caption = "Zona " + "(# " & _Id_Registro & ")"
                Me.Text = "Zona " + "(# " & _Id_Registro & ")"
                BE = Archivo_Ubicacion_Zona_BL.Obtener(_Id_Registro)
                txtDescripcion.EditValue = BE.Ubicacion_Zona
                txtCodigo.EditValue = BE.IdUbicacion_Zona
                txtAbreviado.Text = BE.Abreviado


            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            ' Failed validation leaves the form open without any alert from this method.
            If Not DxValidationProvider1.Validate() Then Exit Sub

            ' For a new record this assigns 0 as the id.
            BE.IdUbicacion_Zona = _Id_Registro
            BE.Ubicacion_Zona = txtDescripcion.EditValue
            BE.Abreviado = txtAbreviado.EditValue

            If Id_Registro = 0 Then
                If Not IsNothing(TBZonas) Then
                    ' Single quotes are doubled so the text stays a valid DataTable.Select
                    ' literal, e.g. O'Brien becomes 'O''Brien'. Any matching row blocks the save.
                    Dim filas_ As DataRow() = TBZonas.Select("ubicacion_zona='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "'")
                    For Each fila As DataRow In filas_
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una zona duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(TBZonas) Then
                    ' Rows with the edited record's own id are excluded, so saving the same
                    ' description unchanged is not a duplicate. txtCodigo holds the id loaded in
                    ' Inicio.
                    Dim filas_ As DataRow() = TBZonas.Select("ubicacion_zona='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "' and idubicacion_zona <> " & txtCodigo.EditValue)
                    For Each fila As DataRow In filas_
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una zona duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            ' The form closes only after a successful save; on failure it stays open so the user
            ' can retry.
            If Id_Registro = 0 Then
                If Archivo_Ubicacion_Zona_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Zona: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Archivo_Ubicacion_Zona_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Zona: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If


        Catch ex As Exception
            ' Any exception during validation, the duplicate check or saving ends here, and its
            ' message is shown in the alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
