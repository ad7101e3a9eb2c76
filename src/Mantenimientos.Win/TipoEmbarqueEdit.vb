' Lets the user create or edit one record with a description, an abbreviation and a status code.
' The Id property selects the mode: 0 means a new record, and any other value loads the existing
' record when the form loads. Saving validates the description, copies the controls into the
' shared BE entity, then inserts or updates through BL. A successful save sets Tag to "1" and
' closes the form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class TipoEmbarqueEdit
    Dim BE As New TipoEmbarque_BE
    Dim TB As New DataTable
    Dim BL As New TipoEmbarque_BL
    ''' <summary>
    ''' Must be set before the form is shown, because the Load handler reads it through inicio.
    ''' </summary>
    Dim _id As Integer
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Public Sub inicio()
        Try
            If Id = 0 Then
                ' New records start with status "01".
                chkActivo.EditValue = "01"
            Else
                ' Replaces BE with the loaded entity, so any fields that preparar does not
                ' overwrite are still present when actualizar runs.
                BE = BL.traerPoriD(Id)
                txtDescripción.EditValue = BE.concepto
                txtAbreviado.EditValue = BE.abreviado
                chkActivo.EditValue = BE.codigo_estado
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns True when the input is invalid, so guardar stops before saving.
    ''' </summary>
    Public Function validar() As Boolean
        Dim vali As Boolean = False
        If txtDescripción.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Concepto", "", My.Resources.problema)
            txtDescripción.Focus()
            vali = True
        End If

        Return vali

    End Function
    Public Sub guardar()
        Try
            ' Validation runs before preparar, so a rejected save leaves BE unchanged.
            If validar() Then
                Exit Sub
            End If
            preparar()
            Dim exito As Boolean
            If Id = 0 Then
                exito = BL.nuevo(BE)
                If exito Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Lets whoever opened the form tell a completed save apart from a plain close.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    ' On failure the form stays open with its values, so the user can retry.
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                exito = BL.actualizar(BE)
                If exito Then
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
    ''' Writes only these three fields into BE. For a new record the remaining fields keep the
    ''' values from the freshly created entity.
    ''' </summary>
    Public Sub preparar()
        BE.concepto = CStr(txtDescripción.EditValue)
        BE.abreviado = CStr(txtAbreviado.EditValue)
        BE.codigo_estado = CStr(chkActivo.EditValue)
    End Sub


    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
End Class
