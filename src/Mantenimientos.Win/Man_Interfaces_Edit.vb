''' <summary>
''' Edits one interface record. On load, when Id_Registro is nonzero, it fetches the record through
''' the business layer and fills the three text boxes. On save, it copies the boxes back into the
''' entity and calls either the insert or the update method. Id_Registro must be set before the form
''' loads, because Inicio reads it once to choose captions and whether to fetch. Errors are shown
''' through AlertControl1 instead of being thrown, and a successful save closes the form.
''' </summary>
Public Class Man_Interfaces_Edit
    ''' <summary>
    ''' Inicio replaces this object with the fetched entity, so when editing, Grabar writes onto
    ''' that same loaded object.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.Interfaces_BE
    Dim BL As New TelviZo.BusinessLogic.Interfaces_BL

    ''' <summary>
    ''' Zero marks a new record; any other value is the key that is loaded and later updated.
    ''' </summary>
    Private _Id_Registro As Integer
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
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

    Private Sub Man_Marca_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
            'Validacion del Usuario
            ValidaUsuario()

            'Si es nuevo Registro el Id_Registro=0
            If _Id_Registro = 0 Then
                lbInterface.Caption = "Interface"
                Me.Text = "Interface"
            Else
                ' For Id_Registro 7 the caption reads "Interface (# 7)".
                lbInterface.Caption = "Interface" & " " & "(#" & " " & _Id_Registro & ")"
                Me.Text = "Interface" & " " & "(#" & " " & _Id_Registro & ")"

                BE = BL.traerInterfacesPorId(_Id_Registro)
                txtAbreviado.EditValue = BE.Abreviado
                txtCodigo.EditValue = BE.IdInterfaces
                txtInterface.EditValue = BE.Interfaces
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            ' Leaves the form open with nothing saved when any validation rule fails.
            If Not DxValidationProvider1.Validate Then Exit Sub

            'Seteamos la propiedades de la entidade con lo que hay en pantalla

            BE.IdInterfaces = _Id_Registro
            BE.Interfaces = txtInterface.EditValue
            BE.Abreviado = txtAbreviado.EditValue

            ' The property returns the same field as _Id_Registro, so a new record is sent with
            ' IdInterfaces set to 0.
            If Id_Registro = 0 Then
                ' The Boolean result decides the outcome: True closes the form, False keeps it
                ' open so the user can try again.
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Interface.", "", My.Resources.ok)
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Interface", "", My.Resources.ok)
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
