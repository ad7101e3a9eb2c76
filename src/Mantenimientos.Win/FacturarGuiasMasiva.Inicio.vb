' Prepares the mass invoicing form by loading lookup tables and combo data sources, defaulting
' dates, exchange rate and company, and checking that a sales movement is configured. The init
' flag stays False while this runs, so other handlers can tell that setup is in progress.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports Google.Apis.Drive.v3.Data
Imports System.Runtime.InteropServices

Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub inicio()
        init = False
        Dim dt As DataTable
        Try
            TB_Det_Cred = Credito_BL.Listar_Todos_Detalles(0)
            TB_Cuota = Credito_BL.Listar_Todos_Cuotas(0)
            ' Clearing rows keeps each table's columns but starts the form with no entries.
            TB.Rows.Clear()
            TB_Cuota.Rows.Clear()


            TBMonedas = Varios_BL.ListaCBMonedas("", "")

            'Inicio - Agregado 20/02/2019
            busDocumento.Filtro = "ISNULL(flag_venta,'N')='S'"
            busAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            Tasa_IGV(Now.Year, Now.Month)
            'Fin - Agregado 20/02/2019
            TBFormaPago = FormaPagoBL.listarTodos()

            cbFormaPago.Properties.DataSource = TBFormaPago
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now) 'Se actualizo para que obtenga el tipo de cambio para doalres segun lo configurado en TIPO CAMBIOS DE MONEDA

            deFechaEmision.EditValue = Now

            dt = New DataTable
            dt = Empresa_BL.Lista_CB("")
            cboEmpresas.Properties.DataSource = dt
            cboEmpresas.EditValue = System.Configuration.ConfigurationManager.AppSettings()("idempresa")

            ' A company row flagged 'S' overrides the configured idempresa, and if several rows
            ' are flagged, the last one wins.
            For Each dr As DataRow In dt.Select("flag_default='S'")
                cboEmpresas.EditValue = dr.Item("idempresa")
            Next

            Tabla_FPV = Documento_Transaccion_BL.Listar_Todos_Movimientos(0)
            idmovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_venta", "S", "S")
            deFechaInicio.EditValue = Now
            deFechaFin.EditValue = Now
            ' Leaving here skips the final assignment, so init stays False when no sales movement
            ' is configured.
            If idmovimiento = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe configurar el movimiento por Venta.",
                                   "", My.Resources.problema)
                Exit Sub
            End If
        Catch ex As Exception
            ' After any error the alert is shown and execution continues, so init still becomes
            ' True.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        init = True
    End Sub
End Class
