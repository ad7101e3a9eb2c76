' Builds and previews a purchase-order summary report for the supplier and date range chosen on
' the form. On load the range defaults to the first of the current month through now. Printing
' fetches the summary rows, adds the supplier name, unit abbreviation and order header fields to
' each row through separate lookups, and copies the rows into the report's dataset before showing
' the preview. Any exception along that path is shown in an alert rather than raised.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Public Class ResumenCompras
    ''' <summary>
    ''' Form-level table that is replaced by the freshly fetched rows on each print.
    ''' </summary>
    Dim TB As New DataTable

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Public Sub inicio()
        ' On 15 March, for example, the range starts on 1 March at midnight.
        deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
        deHasta.EditValue = Now()
    End Sub

    Public Sub imprimir()
        Try
            Dim RPT As New Reportes.Win.RPTResumenOC, DS As New DataSet, proveedor As New Persona_BE, _
                compra_orden As New Compra_Orden_BE, umed As New Unidad_Medida_BE
            DS = Rpt_Logistica_BL.resumenCompras
            ' Val reads the leading digits of the supplier code, so "12abc" gives 12 and text
            ' without leading digits gives 0.
            TB = Compra_Orden_BL.resumenCompras(Val(cboProveedor.Codigo), deDesde.EditValue, deHasta.EditValue)
            For Each row As DataRow In TB.Rows
                ' The new row takes the schema of the report dataset's first table, so every
                ' column assigned below must exist there.
                Dim dr As DataRow = DS.Tables(0).NewRow
                dr("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                dr("empresa_telefono") = System.Configuration.ConfigurationManager.AppSettings("telefono_empresa")
                dr("empresa_direccion") = System.Configuration.ConfigurationManager.AppSettings("direccion_empresa")

                ' Each source row triggers its own supplier, unit and order lookups.
                proveedor = Persona_BL.Obtener(row("idpersona"))
                dr("proveedor") = proveedor.Persona

                dr("codigo_producto") = row("codigo_producto")
                umed = Unidad_Medida_BL.Obetener(row("codigo_unimed"))
                dr("unidad_medida") = umed.Abreviado

                dr("cantidad") = row("cantidad")
                dr("categoria") = row("categoria")
                dr("linea") = row("linea")

                compra_orden = Compra_Orden_BL.Obtener_Cabecera(row("idorden"))
                dr("numero_orden") = compra_orden.Numero_Orden
                dr("fecha_emision") = compra_orden.Fecha_Emision
                dr("forma_pago") = row("forma_pago")
                ' The range is repeated on every row so the report can show it.
                dr("fecha_desde") = deDesde.EditValue
                dr("fecha_hasta") = deHasta.EditValue
                dr("descripcion") = row("producto")
                dr("precio_unitario") = row("precio_unitario")
                dr("descuento") = row("porc_descuento")
                dr("precio_total") = row("importe_total")
                DS.Tables(0).Rows.Add(dr)
            Next
            DS.Tables(0).AcceptChanges()
            RPT.SqlConnection1.ConnectionString = General.Conexion()
            RPT.DataSource = DS
            RPT.ShowPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub

    Private Sub ResumenCompras_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
