' Edits one cuota record for a local in a form. On load it fetches the record by idcuota through
' the business layer and fills the controls. On save it copies the controls back into the same
' entity and calls either the insert or the update operation, depending on flag_nuevo. The caller
' must set idcuota and flag_nuevo before the form loads. A successful save sets Tag to "1" and
' closes the form, so the caller can tell a save from a plain close.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class ReposicionesLocalCuotaEdit

    ''' <summary>
    ''' BE is replaced by the fetched entity in Inicio and then reused by Grabar, so entity fields
    ''' that Grabar does not assign keep their loaded values when saved.
    ''' </summary>
    Private BE As New ReposicionesLocalCuota_BE
    Private TBLocal As New DataTable

    Public Property idcuota As Integer
    Public Property cuota As String
    Public Property fecha As Date
    Public Property importe As Double
    Public Property idlocal As Integer
    Public Property local As String
    Public Property codigomoneda As String
    Public Property moneda As String
    ''' <summary>
    ''' Grabar calls Nuevo when this is True and Actualiza when it is False.
    ''' </summary>
    Public Property flag_nuevo As Boolean

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Almacen_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try

            ' Any exception here is shown as an alert, and the controls after the failing step are
            ' left unfilled.
            BE = ReposicionesLocalCuota_BL.Obtener(idcuota)

            txtCodigo.EditValue = idcuota
            cboMoneda.Codigo = BE.Codigo_Moneda
            cboLocal.Codigo = CStr(BE.IdLocal)
            txtImporte.EditValue = BE.Importe
            txtContribucion.EditValue = BE.Contribucion
            dtkFecha.EditValue = BE.Fecha

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            cboLocal.Focus()
            ' If any validation rule fails, nothing is copied into BE and the form stays open.
            If DxValidationProvider1.Validate = False Then Exit Sub

            BE.IdLocal = CInt(cboLocal.Codigo)
            BE.IdCuota = idcuota
            BE.Importe = CDec(txtImporte.EditValue)
            BE.Contribucion = CDec(txtContribucion.EditValue)
            BE.Fecha = CDate(dtkFecha.EditValue)
            BE.Codigo_Moneda = cboMoneda.Codigo

            If flag_nuevo Then
                If ReposicionesLocalCuota_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el local: " & cboLocal.Descripcion, "Ok", My.Resources.ok)
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If ReposicionesLocalCuota_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el local: " & cboLocal.Descripcion, "Ok", My.Resources.ok)
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' A message containing DUPLICA in any letter case is reported as the fecha already
            ' existing for the cuota, and every other error gets the generic support message.
            If ex.Message.ToUpper.Contains("DUPLICA") Then
                AlertControl1.Show(Me, "Error", "Ya existe la fecha para la cuota modificada", ex.Message, My.Resources.problema)
            Else
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End If

        End Try

    End Sub

End Class
