' A dialog that shows a balance for a provision or a transaction and captures an amount on
' account. The caller sets IdProvision or Idtransaccion, Importe and FG_T before showing it, and
' Load runs Inicio to fill the fields from them. After it closes, the caller reads Tag ("1" saved,
' "0" left) and, when saved, the entered amount from Importe.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Tran_Registrado_Edit
    ''' <summary>
    ''' Holds the provision header rows loaded in Inicio; only the first row is read.
    ''' </summary>
    Dim TB As New DataTable

    Public Property Idtransaccion As Integer
    Public Property IdProvision As Integer
    Public Property Importe As Decimal
    ''' <summary>
    ''' When FG_T is "FG", Inicio shows the guarantee-fund balance instead of the total balance.
    ''' </summary>
    Public Property FG_T As String


    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" tells the caller the dialog was left without saving; Grabar sets "1".
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Public Sub Inicio()

        Try
            ' A nonzero IdProvision takes precedence, and Idtransaccion is only consulted when
            ' IdProvision is 0.
            If Not IdProvision = 0 Then
                TB = Provision_BL.Listar_Todos_Cabecera(0, 0, "a.idprovision='" & IdProvision & "'", True, True, True)
                If TB.Rows.Count > 0 Then
                    lbMarca.Caption = TB.Rows(0)("doc") & " " & TB.Rows(0)("mon")
                    Text = TB.Rows(0)("doc") & " " & TB.Rows(0)("mon")
                    txtImporteAcuenta.EditValue = _Importe


                    ' Code "02" picks the dollar columns and any other code picks the soles
                    ' columns; for example, FG_T "FG" with "02" shows
                    ' saldo_fondo_garantia_dolares.
                    If TB.Rows(0)("codigo_moneda") = "02" Then
                        If _FG_T = "FG" Then
                            txtImporte.EditValue = TB.Rows(0)("saldo_fondo_garantia_dolares")
                        Else
                            txtImporte.EditValue = TB.Rows(0)("saldo_total_dolares")
                        End If
                    Else
                        If _FG_T = "FG" Then
                            txtImporte.EditValue = TB.Rows(0)("saldo_fondo_garantia_soles")
                        Else
                            txtImporte.EditValue = TB.Rows(0)("saldo_total_soles")

                        End If
                    End If
                End If
            Else
                If Not Idtransaccion = 0 Then
                    Dim obj As New Documento_Transaccion_BE


                    obj = Documento_Transaccion_BL.Obtener_Cabecera(Idtransaccion)

                    ' The title shows the transaction's total, and txtImporte shows the amount
                    ' already on account.
                    Me.Text = obj.Importe_Total
                    txtImporte.EditValue = obj.Importe_ACuenta
                    txtImporteAcuenta.EditValue = Importe

                End If

            End If
        Catch ex As Exception
            ' A failure while loading is reported in an alert, and fields not yet set stay as they
            ' were.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()

        ' A zero amount keeps the dialog open, with focus on the field, so it can be entered.
        If txtImporteAcuenta.EditValue = 0.0 Then

            AlertControl1.Show(Me, "Error", "Falta ingresar el Importe Acuenta", "error", My.Resources.problema)
            txtImporteAcuenta.Focus()
            Exit Sub
        Else


            ' Writes the amount back through Importe's backing field so the caller can read it
            ' after Close.
            _Importe = txtImporteAcuenta.EditValue


            Me.Tag = "1"
            Me.Close()
        End If



    End Sub


End Class
