' Previews a daily cash-settlement summary report for one chosen cash box and date. On load, the
' cash-box lookup is filled from a bank-account list, and each row gets a running indice so the
' lookup's selected value can be matched back to that row. On preview, the matched row supplies
' the account and bank codes, which are queried with the date. Each result row is copied, together
' with the date, company settings and the cash-box text, into the report's dataset before the
' preview opens.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports.UI

Public Class ResumenLiquidacionCajaDiario
    ''' <summary>
    ''' Holds the last fetched summary rows and is replaced on every preview.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBCajas As New DataTable, TBMonedas As New DataTable, TBClientes As New DataTable
    Private contador As Integer
    Private Sub btnVistaPrevia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        Try
            Dim DS As New DataSet, Caja As String = "", CCaja As String = ""
            If cbCaja.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Caja.", "", My.Resources.problema)
                cbCaja.Focus()
                Exit Sub
            End If
            ' If no row's indice matches, Caja and CCaja stay empty strings and the query still
            ' runs with them.
            For Each x As DataRow In TBCajas.Rows
                If x!indice = cbCaja.EditValue Then
                    CCaja = x!cuenta_banco
                    Caja = x!codigo_banco
                    Exit For
                End If
            Next

            ' Only its first table is used here, as the report's data table; the summary rows are
            ' appended to it below.
            DS = OrdenDistribucion_BL.RPTResumenLiquidacionCajaDiario()
            TB = OrdenDistribucion_BL.resumenLiquidacionCajaDiario(deFecha.EditValue, Caja, CCaja)
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Advertencia", "No se encontraron registros, por favor ingrese otra fecha.", "", My.Resources.warning)
                Exit Sub
            End If
            Dim row As DataRow
            For Each r As DataRow In TB.Rows
                row = DS.Tables(0).NewRow
                row("fecha") = deFecha.EditValue
                row("empresa_rs") = Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                row("empresa_ruc") = Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                row("caja") = cbCaja.Text
                row("vendedor") = r("vendedor")
                row("efectivo") = r("efectivo")
                row("cheques") = r("cheques")
                row("regularizacion") = r("regularizacion")
                row("adelantos") = r("adelantos")
                DS.Tables(0).Rows.Add(row)
            Next
            DS.Tables(0).AcceptChanges()
            Dim Rpt As New Reportes.Win.RPTResumenLiquidacionCajaDiario
            Rpt.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
            Rpt.DataSource = DS
            Rpt.ShowPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub ResumenLiquidacionCajaDiario_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Sub inicio()
        deFecha.EditValue = Now

        TBCajas = Cuenta_Banco_BL.Lista_CB("")
        ' Reset to 0 so the first account gets indice 1; three accounts get 1, 2 and 3 in list
        ' order.
        contador = 0
        For Each f As DataRow In TBCajas.Rows
            contador = contador + 1
            f!indice = contador
        Next
        cbCaja.Properties.DataSource = TBCajas

    End Sub

End Class
