' Shows one provision's document and outstanding balance, and lets the user enter an amount on
' account. Before showing the form, the caller sets IdProvision, Codigo_Moneda and
' Importe_Acuenta. After it closes, the caller reads Tag: "1" means Importe_Acuenta holds the
' entered amount, "0" means the user cancelled.
Imports TelviZo.BusinessLogic

Public Class Tran_Provision_Registrado_Edit
    Dim TB As New DataTable
    Public Property IdProvision As Integer
    Public Property Codigo_Moneda As String
    Public Property Importe_Acuenta As Decimal

    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Cancelling leaves Importe_Acuenta at the value the caller passed in.
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Sub Inicio()
        Try
            ' The id is joined into the filter text, and only the first returned row is read.
            TB = Provision_BL.Listar_Todos_Cabecera(0, 0, "a.idprovision='" & IdProvision & "'", False, False, False)
            If TB.Rows.Count > 0 Then
                lbMarca.Caption = (TB.Rows(0).Item("doc"))
                Me.Text = (TB.Rows(0).Item("doc"))
                txtImporteAcuenta.EditValue = _Importe_Acuenta
                ' The balance is shown in the caller's currency. For "02" with a provision in
                ' another currency, soles are divided by tipo_cambio (370 / 3.70 = 100). For "01",
                ' dollars are multiplied (100 × 3.70 = 370). Any other code leaves txtImporte
                ' unset.
                If _Codigo_Moneda = "02" Then
                    If TB.Rows(0).Item("codigo_moneda") = "02" Then
                        txtImporte.EditValue = (TB.Rows(0).Item("saldo_dolares"))
                    Else
                        txtImporte.EditValue = TB.Rows(0).Item("saldo_soles") / TB.Rows(0).Item("tipo_cambio")
                    End If
                ElseIf _Codigo_Moneda = "01" Then
                    If TB.Rows(0).Item("codigo_moneda") = "01" Then
                        txtImporte.EditValue = (TB.Rows(0).Item("saldo_soles"))
                    Else
                        txtImporte.EditValue = TB.Rows(0).Item("saldo_dolares") * TB.Rows(0).Item("tipo_cambio")
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Grabar()
        ' Only zero is rejected, so negative amounts pass.
        If txtImporteAcuenta.EditValue = 0.0 Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Importe Acuenta", "error", My.Resources.problema)
            txtImporteAcuenta.Focus()
            Exit Sub
        End If
        _Importe_Acuenta = CDec(txtImporteAcuenta.EditValue)
        ' Tag "1" is set only after Importe_Acuenta is stored.
        Me.Tag = "1"
        Me.Close()
    End Sub

End Class
