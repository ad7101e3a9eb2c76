Imports TelviZo.BusinessLogic

''' <summary>
''' The search of gift cards that VentaRapidaGiftCardRemoto opens from Buscar [F2]: the head office's
''' cards that still have balance (corporate cards when flag_corporativo is "S"), found by number or
''' beneficiary. Tag "1" means a card was picked and Gift_Card holds it; "0" that none was.
''' </summary>
Public Class VentaRapidaGiftCardRemotoEdit

    Dim TB As DataTable

    Public Property flag_corporativo As String
    Public Property Gift_Card As String

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

    Private Sub gcPrincipal_DoubleClick(sender As Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        Aceptar()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub VentaRapidaGiftCardRemotoEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If flag_corporativo = "S" Then
            lbReferencia.Caption = "Buscar Tarjeta Corporativa"
            Me.Text = "Buscar Tarjeta Corporativa"
        End If
        Buscar()
    End Sub

    ''' <summary>
    ''' Cards not voided, with Ingresos above Egresos, of the kind asked for, whose number or
    ''' beneficiary holds the text typed (all of them when it is empty).
    ''' </summary>
    Sub Buscar()
        Try
            TB = Gift_Card_Sede_Central_BL.ListaCabecera()
            Dim filtro = "codigo_estado <> '05' AND saldo > 0 AND ISNULL(flag_corporativo, 'N') " & If(flag_corporativo = "S", "=", "<>") & " 'S'"
            Dim texto = CStr(If(txtBuscar.EditValue, "")).Trim()
            For Each c In {"[", "]", "%", "*"}
                texto = texto.Replace(c, "")
            Next
            If texto <> "" Then
                texto = texto.Replace("'", "''")
                filtro &= " AND (gift_card LIKE '%" & texto & "%' OR ISNULL(beneficiario, '') LIKE '%" & texto & "%')"
            End If
            gcPrincipal.DataSource = New DataView(TB, filtro, "fecha DESC", DataViewRowState.CurrentRows)
            gvPrincipal.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central, vuelva a intentarlo", "error", My.Resources.problema)
        End Try
    End Sub

    Sub Aceptar()
        Dim gc = gvPrincipal.GetFocusedRowCellValue("gift_card")
        If IsNothing(gc) OrElse IsDBNull(gc) OrElse CStr(gc) = "" Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        Gift_Card = CStr(gc)
        Me.Tag = "1"
        Me.Close()
    End Sub

    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

End Class
