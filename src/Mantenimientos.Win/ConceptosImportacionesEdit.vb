' Edits one import concept record, creating it when Id is 0 and updating it otherwise. On load,
' inicio either sets a default status or fills the controls from the entity fetched by Id into the
' shared BE field. Saving runs validar, then preparar copies the controls back into that same BE,
' and nuevo or actualizar persists it. Id must be set before the form loads, because loading and
' saving both branch on it.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class ConceptosImportacionesEdit
    ''' <summary>
    ''' BE is shared between loading and saving, so in edit mode actualizar receives the loaded
    ''' entity, including any fields this form doesn't show.
    ''' </summary>
    Dim BE As New ConceptosImportaciones_BE, TB As New DataTable, BL As New ConceptosImportaciones_BL
    Private _id As Integer

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Sub inicio()
        Try

            ' Zero marks a new record; any other value is fetched from the business layer.
            If Id = 0 Then
                ' New records start with status "01" in the checkbox.
                chkActivo.EditValue = "01"

            Else

                BE = BL.traerPoriD(Id)
                txtDescripción.EditValue = BE.concepto
                txtAbreviado.EditValue = BE.abreviado
                chkActivo.EditValue = BE.codigo_estado

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns True when the input is rejected; with a description present it returns False.
    ''' </summary>
    Function validar() As Boolean
        validar = False


        If txtDescripción.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Conceptop", "", My.Resources.problema)
            txtDescripción.Focus()
            Return True

        End If



    End Function

    Sub guardar()
        Try
            ' A True from validar means rejected, so the save stops here.
            If validar() = True Then Exit Sub

            preparar()


            If Id = 0 Then
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag becomes "1" only after a successful save, just before closing; the
                    ' update branch does the same.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)

                End If
            Else
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)

                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites only these three fields of BE; its other fields keep whatever inicio loaded.
    ''' </summary>
    Sub preparar()
        BE.concepto = txtDescripción.EditValue
        BE.abreviado = txtAbreviado.EditValue
        BE.codigo_estado = chkActivo.EditValue
    End Sub

    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub plantilla_editar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

End Class
