''' <summary>
''' Edits one reposition parameter that pairs a color characteristic with a size characteristic. On
''' load, Inicio fetches the record for IdParametro through the business layer and shows its two
''' codes in the combos. Grabar copies the combos back into that same BE and calls Nuevo or
''' Actualiza depending on flag_nuevo. It closes the form only when that call returns True. The
''' caller must set IdParametro and flag_nuevo before the form loads, and errors appear in
''' AlertControl1 rather than propagating.
''' </summary>
Public Class ReposicionesParametrosEdit
#Region "Declaraciones"
    ''' <summary>
    ''' Kept from Inicio to Grabar, so any fields Obtener returned that this form does not edit are
    ''' sent back unchanged.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.ReposicionesParametros_BE
    Dim IdAuditoria As Integer

    Public Property IdCaracteristica_Color() As Integer
    Public Property IdCaracteristica_Talla() As Integer
    Public Property IdParametro() As Integer
    Public Property flag_nuevo() As Boolean
#End Region

#Region "Eventos"


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Almacen_Edit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

#End Region

#Region "Validaciones"


    Public Sub ValidaUsuario()
        Try

        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Salir()
        Me.Close()
    End Sub

#End Region

#Region "Mantenimiento de un Almacen"


    Public Sub Inicio()
        Try

            ' Runs even when flag_nuevo is True, so whatever Obtener returns becomes the object
            ' Grabar saves.
            BE = TelviZo.BusinessLogic.ReposicionesParametros_BL.Obtener(Me.IdParametro)
            ' Codes travel as strings here, and Grabar converts them back with CInt.
            cboColor.Codigo = CStr(BE.IdCaracteristica_Color)
            cboTalla.Codigo = CStr(BE.IdCaracteristica_Talla)

        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' A failed validation leaves the form open with nothing saved.
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If

            ' The key comes from the property, not from the loaded record.
            BE.IdParametro = Me.IdParametro
            BE.IdCaracteristica_Color = CInt(cboColor.Codigo)
            BE.IdCaracteristica_Talla = CInt(cboTalla.Codigo)

            If Me.flag_nuevo = True Then
                If TelviZo.BusinessLogic.ReposicionesParametros_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el parámetro", "Ok", My.Resources.ok)
                    ' Only a True result closes the form, while False keeps it open for another
                    ' attempt.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If TelviZo.BusinessLogic.ReposicionesParametros_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el parámetro ", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As System.Exception
            ' A non-numeric combo code makes CInt throw, and that also lands here with the form
            ' still open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
