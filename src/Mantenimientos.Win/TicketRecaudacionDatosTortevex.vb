' Dialog that collects a Tortevex transaction number and cash register number for a ticket. The
' caller sets idpersona, idvendedor and idticket before showing it, and CargarDatos displays them
' on load. Grabar validates both numbers, stores them in nrotrx and nrocaja, sets Tag to "1" and
' closes, so the caller reads Tag and these properties once the form closes.
Imports Newtonsoft.Json
Public Class TicketRecaudacionDatosTortevex
    Dim TB As DataTable
    Public Property idpersona As Integer
    Public Property idvendedor As Integer
    Public Property idticket As Integer
    Public Property nrotrx As Integer
    Public Property nrocaja As Integer

#Region "Eventos"

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub TicketRecaudacionDatosTortevex_Load(sender As Object, e As EventArgs) Handles Me.Load
        CargarDatos()
    End Sub


#End Region

#Region "Funciones"

    Sub Salir()
        Me.Close()
    End Sub

    Sub CargarDatos()
        Try
            ' Both inputs start empty so Validar forces the user to type them each time the form
            ' opens.
            txtNroTrx.EditValue = Nothing
            txtNroCaja.EditValue = Nothing
            txtPF.EditValue = idticket
            deFecha.EditValue = Now
            ' The lookup controls take the numeric ids as text codes.
            bus_cliente.Codigo = CStr(idpersona)
            bus_vendedor.Codigo = CStr(idvendedor)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            If Validar() Then
                ' CInt throws on non-numeric text such as "12a"; the catch below shows the alert
                ' and the form stays open.
                nrotrx = CInt(txtNroTrx.EditValue)
                nrocaja = CInt(txtNroCaja.EditValue)
                ' Tag "1" marks a confirmed save; closing through either exit button leaves Tag
                ' untouched, which the caller can treat as a cancel.
                Me.Tag = "1"
                Salir()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Function Validar() As Boolean
        ' Rejects a field that is empty or whitespace only; numeric format is checked only by the
        ' conversion in Grabar.
        If txtNroTrx.EditValue = Nothing Or Trim(txtNroTrx.EditValue) = "" Then
            AlertControl1.Show(Me, "Error", "Debe registrar el Número de Transacción - Tortevex", "error", My.Resources.problema)
            Return False
        End If

        If txtNroCaja.EditValue = Nothing Or Trim(txtNroCaja.EditValue) = "" Then
            AlertControl1.Show(Me, "Error", "Debe registrar el Número de Caja - Tortevex", "error", My.Resources.problema)
            Return False
        End If

        Return True
    End Function

#End Region

End Class
