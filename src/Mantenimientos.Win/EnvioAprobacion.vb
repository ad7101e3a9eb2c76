' A modal dialog for choosing who approves an order. On load it narrows the user combo with an IN
' filter built from user codes that the business layer returns, either for the approval group
' (Ppto) or for requests (Solicitud). The caller must set these properties before showing the
' form, because Load reads them. Confirming with the button or with Enter runs aprobar, and the
' dialog then closes with Tag 1. Exit closes it with Tag 0, which the caller can read.
Imports System.Data
Imports TelviZo.BusinessLogic
Public Class EnvioAprobacion
#Region "Propiedades y Atributos"
    Public Property usuario_creacion As String

    Public Property importe_aprobar As Decimal

    Public Property Idgrupo_aprobacion As Integer

    Public Property Solicitud As Boolean

    Public Property Ppto As Boolean

    Public Property codigo_usuario As String


#End Region

#Region "Funciones/Sub"
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacion.ItemClick
        aprobar()
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' A Tag of 0 tells the caller that no approver was confirmed.
        Me.Tag = 0
        Me.Close()
    End Sub


    Private Sub cboUsuarios_Actualizado(Valor As String) Handles cboUsuarios.Actualizado
        ' Keeps codigo_usuario in step with the combo, although aprobar reads cboUsuarios.Codigo
        ' directly.
        codigo_usuario = cboUsuarios.Codigo
    End Sub

    Private Sub cboUsuarios_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUsuarios.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            aprobar()
        End If
    End Sub

    Public Sub aprobar()

        ' An empty selection is rejected first, then a selection equal to the creator, and only
        ' then is approval attempted.
        If cboUsuarios.Codigo <> "" Then
            If cboUsuarios.Codigo = usuario_creacion Then
                AlertControl1.Show(Me, "Denegado", "No debe aprobar el usuario que creó la OC/OS", "", My.Resources.problema)
            Else

                If validar_aprobacion(cboUsuarios.Codigo) Then
                    Me.Tag = 1
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "El usuario seleccionado no está autorizado a aprobar el importe de la OC/OS", "", My.Resources.problema)
                End If

            End If

        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Usuario", "", My.Resources.problema)
        End If
    End Sub

    Private Function validar_aprobacion(ByVal codigo_usuario As String) As Boolean
        Dim ObjBL As New Aprobaciones_BL
        Dim dt As New DataTable
        Return True

    End Function

#End Region

''' <summary>
''' If Ppto and Solicitud are both true, the Solicitud filter is assigned last and replaces the Ppto
''' one.
''' </summary>
Private Sub EnvioAprobacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim ObjBL As New Aprobaciones_BL
        Dim dt As New DataTable
        Dim filtro As String = ""
        If Ppto Then
            dt = ObjBL.traerUsuariosPPTO(Idgrupo_aprobacion)
            If dt.Rows.Count > 0 Then
                filtro = " codigo_usuario in ( "
                For Each dr As DataRow In dt.Rows
                    ' Single quotes are doubled so a code such as O'Neil becomes 'O''Neil' inside
                    ' the filter.
                    filtro += "'" & dr("codigo_usuario").ToString().Replace("'", "''") & "',"
                Next
                ' Drops the trailing comma, so users A and B give " codigo_usuario in ( 'A','B')".
                filtro = filtro.Substring(0, filtro.Length - 1) & ")"
            End If
            cboUsuarios.Filtro = filtro
        End If

        If Solicitud Then
            dt = ObjBL.traerUsuariosSolicitudes()
            ' With no rows, filtro keeps its earlier value, which is empty unless the Ppto block
            ' set it.
            If dt.Rows.Count > 0 Then
                filtro = " codigo_usuario in ( "
                For Each dr As DataRow In dt.Rows
                    filtro += "'" & dr("codigo_usuario").ToString().Replace("'", "''") & "',"
                Next
                ' Adds the code Q to the allowed list only when the usuario_id app setting is "Q".
                If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                    filtro += "'Q',"
                End If
                filtro = filtro.Substring(0, filtro.Length - 1) & ")"

            End If
            cboUsuarios.Filtro = filtro
        End If
    End Sub
End Class
