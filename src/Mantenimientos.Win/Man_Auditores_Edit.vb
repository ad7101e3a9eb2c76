' Provides the add-and-edit form for one auditor record. The caller sets Id_Registro, and
' optionally TBauditores, before the form loads. On load, Inicio fills the editors from the stored
' record, or leaves them empty when Id_Registro is zero. Grabar copies the editors back into the
' same BE object and inserts or updates it through Auditores_BL. Exceptions are caught and shown
' in AlertControl1 instead of being passed to the caller.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_Auditores_Edit

    ''' <summary>
    ''' The same object is loaded by Inicio and sent by Grabar, so on an update any property the
    ''' form does not edit goes back unchanged.
    ''' </summary>
    Private BE As New Auditores_BE
    ''' <summary>
    ''' Taken from the loaded record and written back on save; for a new record it keeps the Integer
    ''' default of 0.
    ''' </summary>
    Private IdAuditoria As Integer

#Region " Propiedades Heredadas "
    Private _TBauditores As DataTable
    Private _Id_Registro As Integer

    ''' <summary>
    ''' Zero means a new record; any other value is the code that Inicio loads and Grabar updates,
    ''' so it must be set before the form's Load event.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' Optional table of existing auditors with an "auditor" column; it is read only by the
    ''' duplicate check for new records, and Nothing skips that check.
    ''' </summary>
    Public Property TBauditores() As DataTable
        Get
            Return _TBauditores
        End Get
        Set(ByVal value As DataTable)
            _TBauditores = value
        End Set
    End Property
#End Region


#Region " Botones en Menú "


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick

        Grabar()

    End Sub

#End Region

    Private Sub Man_Marca_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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


            ' The title shows the record number only when editing, for example "Auditor (# 12)".
            If _Id_Registro = 0 Then
                lbAuditor.Caption = "Auditor"
                Me.Text = "Auditor"
            Else
                lbAuditor.Caption = "Auditor (# " & _Id_Registro & ")"
                Me.Text = "Auditor (# " & _Id_Registro & ")"
                BE = Auditores_BL.Obtener(_Id_Registro, False)
                txtDesc.EditValue = BE.auditor
                txtAbrev.EditValue = BE.abreviado
                chEstado.EditValue = BE.codigo_estado
                IdAuditoria = BE.idauditoria
            End If

         
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Grabar()

        Try

            ' If validation fails, the method returns without alerting or saving, leaving the form
            ' open.
            If Not DxValidationProvider1.Validate Then Exit Sub
            BE.codigo_auditor = _Id_Registro
            BE.auditor = txtDesc.EditValue
            BE.abreviado = txtAbrev.EditValue
            BE.codigo_estado = chEstado.EditValue
            BE.idauditoria = IdAuditoria
            If (Id_Registro = 0) Then
                If Not IsNothing(TBauditores) Then
                    ' Appending "" turns a Nothing value into an empty string, and doubling quotes
                    ' keeps the filter valid, so O'Brien becomes auditor='O''Brien'.
                    Dim rows As DataRow() = TBauditores.Select("auditor='" & Replace(txtDesc.EditValue & "", "'", "''") & "'")

                    ' The loop acts as an "any match" test, because the first matching row shows
                    ' the alert and leaves before anything is saved.
                    For Each row As DataRow In rows
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un Auditor duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            If Id_Registro = 0 Then
                ' The form closes only when the save succeeds; on failure it stays open with the
                ' entered values so the user can retry.
                If Auditores_BL.Nuevo(BE, False) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Auditor: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Auditores_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Auditor: " & txtDesc.EditValue, "Ok", My.Resources.ok)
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
