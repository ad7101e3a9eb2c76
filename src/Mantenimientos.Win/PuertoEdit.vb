' A Windows dialog for creating or editing one port record. On load, an Id of 0 sets the status
' check to "01"; any other Id fills the description, abbreviation and status editors from the
' record fetched by that Id. Saving checks the description, copies the three editors into the
' shared BE entity, then inserts or updates depending on Id. On success it sets Tag to "1" and
' closes; refusals and exceptions are shown through the alert control. Id must be set before the
' form loads.
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class PuertoEdit
    ''' <summary>
    ''' BE is shared by inicio and guardar: when editing, inicio replaces it with the fetched
    ''' entity, so preparar overwrites only concepto, abreviado and codigo_estado and any other
    ''' fields it holds go unchanged to actualizar.
    ''' </summary>
    Dim BE As New Puerto_BE
    Dim TB As New DataTable
    Dim BL As New Puerto_BL
    Dim _id As Integer

    Public Property Id As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Sub inicio()
        Try

            If Id = 0 Then
                Me.chkActivo.EditValue = "01"
            Else

                BE = BL.traerPoriD(Id)

                Me.txtDescripción.EditValue = BE.concepto
                Me.txtAbreviado.EditValue = BE.abreviado
                Me.chkActivo.EditValue = BE.codigo_estado


            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True when the input is rejected, which is why guardar exits on True; an empty
    ''' description shows an alert and moves focus to that field.
    ''' </summary>
    Function validar() As Boolean
        Dim blContinua As Boolean = False
        If Me.txtDescripción.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Concepto", "", My.Resources.problema)
            Me.txtDescripción.Focus()
            blContinua = True
        End If


        Return blContinua
    End Function
    Sub guardar()
        Try
            If validar() = True Then Exit Sub
            preparar()
            ' Id 0 means a new record, so nuevo inserts; any other Id updates the record loaded in
            ' inicio.
            If Id = 0 Then
                If BL.nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag becomes "1" only after a successful save; closing through salir leaves
                    ' it as it was.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BL.actualizar(BE) = True Then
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
    Sub preparar()
        BE.concepto = Me.txtDescripción.EditValue
        BE.abreviado = Me.txtAbreviado.EditValue
        BE.codigo_estado = Me.chkActivo.EditValue

    End Sub
    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
End Class
