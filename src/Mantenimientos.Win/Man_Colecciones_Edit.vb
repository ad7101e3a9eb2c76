''' <summary>
''' Edit form for one collection record: a zero Id_Registro means a new record, any other value
''' loads and updates the existing one. Inicio fills the editors from the entity fetched by id and
''' keeps its audit id; Grabar copies the editors back into that same entity, rejects a new
''' description already present in TBColecciones, then calls Nuevo or Actualiza and closes on
''' success. Callers set Id_Registro, and optionally TBColecciones, before the form loads, because
''' Inicio reads them only once. Errors are reported through AlertControl1 rather than thrown.
''' </summary>
Public Class Man_Colecciones_Edit
    ''' <summary>
    ''' Shared by Inicio and Grabar; on an edit, properties that Grabar does not set keep the values
    ''' Obtener returned and are sent back with the update.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.Colecciones_BE
    ''' <summary>
    ''' Audit id read in Inicio and written back in Grabar; stays 0 for new records.
    ''' </summary>
    Dim IdAuditoria As Integer
#Region "Propiedades"
    Private _TBColecciones As DataTable
    Private _Id_Registro As Integer

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
    Public Property TBColecciones() As DataTable
        Get
            Return Me._TBColecciones
        End Get
        Set(ByVal value As DataTable)
            Me._TBColecciones = value
        End Set
    End Property
#End Region

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
            ' Zero means a new record: only the captions are set, and the editors keep their
            ' designer defaults.
            If _Id_Registro = 0 Then
                lbColeccion.Caption = "Coleccion"
                Me.Text = "Coleccion"
            Else
                lbColeccion.Caption = "Coleccion (# " & _Id_Registro & ")"
                Me.Text = "Coleccion (# " & _Id_Registro & ")"
                ' Id 7 gives the caption "Coleccion (# 7)" and loads record 7 into the editors.
                BE = TelviZo.BusinessLogic.Colecciones_BL.Obtener(_Id_Registro, False)
                txtDesc.EditValue = BE.coleccion
                txtAbrev.EditValue = BE.abreviado
                chEstado.EditValue = BE.codigo_estado
                IdAuditoria = BE.idauditoria
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            ' Validate returns False when any rule on DxValidationProvider1 fails, so nothing is
            ' saved.
            If DxValidationProvider1.Validate = False Then
                Exit Sub
            End If
            BE.idcoleccion = _Id_Registro
            BE.coleccion = txtDesc.EditValue
            BE.abreviado = txtAbrev.EditValue
            BE.codigo_estado = chEstado.EditValue
            BE.idauditoria = IdAuditoria

            If Id_Registro = 0 Then
                If Not IsNothing(TBColecciones) Then
                    ' Single quotes are doubled, so O'Neil builds the filter Coleccion='O''Neil'
                    ' instead of breaking the expression.
                    Dim Fila() As DataRow = TBColecciones.Select("Coleccion='" & Replace(CStr(txtDesc.EditValue), "'", "''") & "'")
                    ' Any matching row is a duplicate; the first one exits, so at most one alert
                    ' appears. Edits skip this check.
                    For Each dr As DataRow In Fila
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Colección duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            If Id_Registro = 0 Then
                ' The form closes only after a successful save; on False it stays open with the
                ' entered values so the user can retry.
                If TelviZo.BusinessLogic.Colecciones_BL.Nuevo(BE, False) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Colección: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If TelviZo.BusinessLogic.Colecciones_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Colección: " & txtDesc.EditValue, "Ok", My.Resources.ok)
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
