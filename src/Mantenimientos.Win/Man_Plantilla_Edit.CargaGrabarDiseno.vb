' Lets the user design a printable report template in a designer panel and store its layout in the
' database. Inicio picks a report class from the Plantilla value and writes its default layout to
' a temporary file. For an existing record it overwrites that file with the stored layout text and
' loads it. It then gives the report a data source and opens it in the designer. Grabar writes the
' designer's report back to the same file and sends the text to Nuevo or Actualiza, so Inicio must
' run first to set Rpt and Ruta_Archivo.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports System.IO
Imports DevExpress.XtraReports.UI

Partial Public Class Man_Plantilla_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Temporary layout file path, set in Inicio and reused by Grabar, so a template always passes
    ''' through disk as text.
    ''' </summary>
    Dim Ruta_Archivo As String
    ''' <summary>
    ''' Record being edited. In edit mode it keeps the loaded values, so properties Grabar does not
    ''' set travel unchanged into Actualiza.
    ''' </summary>
    Dim BE As New Plantilla_BE
    ''' <summary>
    ''' Report instance shown in the designer. It stays Nothing if no Case in Inicio matches and it
    ''' was not set before.
    ''' </summary>
    Dim Rpt As XtraReport


    ''' <summary>
    ''' Audit id read from the loaded record and written back on save. It is 0 for a new template
    ''' because nothing loads it.
    ''' </summary>
    Dim IdAuditoria As Integer

    Friend WithEvents XrDesignPanel1 As DevExpress.XtraReports.UserDesigner.XRDesignPanel

    ''' <summary>
    ''' Builds the report, loads any stored layout, binds data and opens the designer. Every failure
    ''' lands in the single Catch and is shown as an alert, leaving the designer empty.
    ''' </summary>
    Public Sub Inicio()
        Try

            ' Runs first, before any report object or file is created.
            ValidaUsuario()

            ' Several template types share one report class, for example Consumo and
            ' Anterior_x_Cobrar both use RPTVentaMayorista. They differ only in the layout a user
            ' saves and in the data bound below.
            Select Case Plantilla
                Case ePlantilla.Documento_Venta
                    Rpt = New Reportes.Win.RptDocumentoVenta()

                Case ePlantilla.retencion
                    Rpt = New Reportes.Win.Rpt_Comprobante_Retencion_Ecuador()
                Case ePlantilla.cheque
                    Rpt = New Reportes.Win.Rpt_Cheque()
                Case ePlantilla.Letra_x_Cobrar
                    Rpt = New Reportes.Win.Rpt_Letra_x_Cobrar()
                Case ePlantilla.Parte_Trabajo
                    Rpt = New Reportes.Win.Rpt_Parte_Cantidad()

                Case ePlantilla.Parte_Trabajo_Cantidad
                    Rpt = New Reportes.Win.Rpt_Parte_Cantidad()
                Case ePlantilla.Solicitud_Compra
                    Rpt = New Reportes.Win.Rpt_Solicitud()
                Case ePlantilla.Parte_Trabajo_Costo, ePlantilla.Parte_Entrada_Salida
                    Rpt = New Reportes.Win.Rpt_ParteCosto()

                Case ePlantilla.Parte_Diario_Cantidad_y_Precio
                    Rpt = New Reportes.Win.Rpt_Parte_Cantidad()
                Case ePlantilla.Parte_Diario_Cantidad
                    Rpt = New Reportes.Win.Rpt_ParteCosto()
                Case ePlantilla.Letra_x_Pagar
                    Rpt = New Reportes.Win.Rpt_Letra_x_Cobrar()

                Case ePlantilla.Orden_Compra
                    Rpt = New Reportes.Win.RptOrdenCompra()
                Case ePlantilla.ordendeCompraPotencial
                    Rpt = New Reportes.Win.RptOrdenCompra()
                Case ePlantilla.Proforma
                    Rpt = New Reportes.Win.RptProforma()
                Case ePlantilla.Cuadro_Comparativo
                    Rpt = New Reportes.Win.RptCuadroComparativo()

                Case ePlantilla.DocumentoKardex
                    Rpt = New Reportes.Win.RptDocumentoVenta()
                Case ePlantilla.Requerimiento_Kardex
                    Rpt = New Reportes.Win.Rpt_Requerimiento_Kardex()
                Case ePlantilla.Análisis_Ventas
                    Rpt = New Reportes.Win.RPTAnalisisVentas()

                Case ePlantilla.consumo_de_Partidas
                    Rpt = New Reportes.Win.RPTConsumoPartidas()

                Case ePlantilla.detalle_de_movimientos
                    Rpt = New Reportes.Win.RPTDetalleMovimientos()

                Case ePlantilla.rankingProductos
                    Rpt = New Reportes.Win.RPTRankingProducto()

                Case ePlantilla.rankingProveedores
                    Rpt = New Reportes.Win.RPTRankingProveedores()

                Case ePlantilla.bindCardStockNegativo
                    Rpt = New Reportes.Win.RPTBindCard()
                Case ePlantilla.bindCardDosPNP 'plantilla del reporte
                    Rpt = New Reportes.Win.RPTBindCard()
                Case ePlantilla.kardexAlmacen 'plantilla del reporte
                    Rpt = New Reportes.Win.RPTKardexAlmacen()
                Case ePlantilla.percepcion
                    Rpt = New Reportes.Win.RptPercepcion()
                Case ePlantilla.pedido
                    Rpt = New Reportes.Win.RPTPedido()

                Case ePlantilla.Parte_Trabajo_Cantidad_Huancayo
                    Rpt = New Reportes.Win.Rpt_Parte_Cantidad() 'consumir reporte de parte de cantidad

                Case ePlantilla.factura_electronica_peru
                    Rpt = New SPM.Reporte.RptFactura()

                Case ePlantilla.boleta_electronica_peru
                    Rpt = New SPM.Reporte.RptFactura()
                Case ePlantilla.Consumo
                    Rpt = New Reportes.Win.RPTVentaMayorista()
                Case ePlantilla.Anterior_x_Cobrar
                    Rpt = New Reportes.Win.RPTVentaMayorista()
                Case ePlantilla.Imprimir_Rotulo
                    Rpt = New Reportes.Win.Rpt_Imprimir_Rotulo()
                Case ePlantilla.CheckList
                    Rpt = New Reportes.Win.Rpt_CheckList()

            End Select


            Dim Archivo_Existe As Boolean

            ' GetTempFileName creates an empty temp file and returns its path. Appending the
            ' suffix gives a different path, so the existence check below normally finds no file.
            Ruta_Archivo = My.Computer.FileSystem.GetTempFileName() + "_repx"

            Archivo_Existe = My.Computer.FileSystem.FileExists(Ruta_Archivo)

            ' Writes the class's default layout. A new template therefore starts from the built-in
            ' design, and Grabar always has a file to overwrite.
            If Not Archivo_Existe Then Rpt.SaveLayout(Ruta_Archivo)

            ' An id of 0 means a new record, so the form gets default status and flag values
            ' instead of reading the database.
            If _Id_Registro = 0 Then
                Me.Text = "Plantilla"
                chEstado.EditValue = "01"
                chPredeterminado.EditValue = "N"
            Else
                Me.Text = "Plantilla (# " & _Id_Registro & ")"
                ' Loads the record, copies its fields into the editors and keeps the audit id.
                BE = Plantilla_BL.Obtener(_Id_Registro)
                txtPlantilla.EditValue = BE.Plantilla
                chPredeterminado.EditValue = BE.Flag_Predeterminado
                chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
                ' Stores the record's saved template type in _Plantilla before the data-binding
                ' Select.
                _Plantilla = BE.IdTipo
                ' The stored text replaces the default layout file and is then loaded into Rpt, so
                ' saved edits override the class design.
                System.IO.File.WriteAllText(Ruta_Archivo, BE.Archivo)
                Rpt.LoadLayout(Ruta_Archivo)

            End If


            ' Gives the designer a data schema for its field list. Some cases call business
            ' methods, some bind new empty typed DataTables that supply columns but no rows, and
            ' cheque and Imprimir_Rotulo bind nothing.
            Select Case Plantilla
                Case ePlantilla.Documento_Venta
                    Rpt.DataSource = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()

                Case ePlantilla.retencion
                    Rpt.DataSource = Rpt_Cuenta_Por_Pagar_BL.Listar_Comprobante_Retencion_Ecuador()

                Case ePlantilla.cheque

                Case ePlantilla.Letra_x_Cobrar
                    Rpt.DataSource = Kardex_BL.listaGuiaRemision()
                Case ePlantilla.Parte_Trabajo
                    Rpt.DataSource = Rpt_Logistica_BL.Listar_Parte

                Case ePlantilla.Parte_Trabajo_Cantidad
                    Rpt.DataSource = Rpt_Logistica_BL.Listar_Parte

                Case ePlantilla.Solicitud_Compra
                    Rpt.DataSource = Rpt_Logistica_BL.Listar_Solicitud

                Case ePlantilla.Parte_Trabajo_Costo, ePlantilla.Parte_Entrada_Salida
                    ' These types set DataAdapter rather than DataSource, binding through the
                    ' report's adapter property.
                    Rpt.DataAdapter = Rpt_Logistica_BL.Listar_Parte()

                Case ePlantilla.Parte_Diario_Cantidad_y_Precio
                    Rpt.DataAdapter = Rpt_Logistica_BL.Listar_Parte()

                Case ePlantilla.Parte_Diario_Cantidad
                    Rpt.DataAdapter = Rpt_Logistica_BL.Listar_Parte()
                Case ePlantilla.Letra_x_Pagar
                    Rpt.DataSource = Kardex_BL.listaGuiaRemision()
                Case ePlantilla.Orden_Compra
                    Rpt.DataSource = Rpt_Logistica_BL.Listar_Orden_Compra()
                Case ePlantilla.ordendeCompraPotencial
                    Rpt.DataSource = Rpt_Logistica_BL.Listar_Orden_Compra()
                Case ePlantilla.Proforma
                    Rpt.DataSource = Compra_Proforma_BL.preparaProformaImpresion()
                Case ePlantilla.Cuadro_Comparativo
                    Rpt.DataSource = Rpt_Logistica_BL.cuadroComparativo()

                Case ePlantilla.DocumentoKardex
                    Rpt.DataSource = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()

                Case ePlantilla.Requerimiento_Kardex
                    Rpt.DataSource = Rpt_Logistica_BL.Listar_Requerimiento_Kardex()

                Case ePlantilla.Análisis_Ventas
                    Dim bl As New RPTComercial_BL
                    Rpt.DataSource = bl.analisisVentas()

                Case ePlantilla.consumo_de_Partidas
                    Rpt.DataSource = Rpt_Logistica_BL.consumoPartidas()

                Case ePlantilla.detalle_de_movimientos
                    Rpt.DataSource = Rpt_Logistica_BL.detalleMovimientos()

                Case ePlantilla.rankingProductos
                    ' An empty typed table exposes the column names to the designer without
                    ' querying data.
                    Dim dt As New Reportes.Win.DT_Logistica.RANKING_PRODUCTOSDataTable
                    Rpt.DataSource = dt

                Case ePlantilla.rankingProveedores
                    Dim dt As New Reportes.Win.DT_Logistica.RANKING_PRODUCTOSDataTable
                    Rpt.DataSource = dt
                Case ePlantilla.bindCardStockNegativo
                    Dim dt As New Reportes.Win.DTInventarios.BINDCARDDataTable

                    Rpt.DataSource = dt
                Case ePlantilla.bindCardDosPNP
                    Dim dt As New Reportes.Win.DTInventarios.BINDCARDDataTable

                    Rpt.DataSource = dt

                Case ePlantilla.kardexAlmacen
                    Dim dt As New Reportes.Win.DTInventarios.KARDEX_ALMACENDataTable

                    Rpt.DataSource = dt

                Case ePlantilla.percepcion
                    Dim dt As New Reportes.Win.DTVentas.PERCEPCIONESDataTable

                    Rpt.DataSource = dt
                Case ePlantilla.pedido
                    Dim dt As New Reportes.Win.DTVentas.PEDIDIODataTable

                    Rpt.DataSource = dt

                Case ePlantilla.Parte_Trabajo_Cantidad_Huancayo
                    Rpt.DataSource = Rpt_Logistica_BL.Listar_Parte()

                Case ePlantilla.Consumo
                    Dim dt As New Reportes.Win.DTVentas.VentaMayoristaDataTable
                    Rpt.DataSource = dt
                Case ePlantilla.Anterior_x_Cobrar
                    Dim dt As New Reportes.Win.DTVentas.VentaMayoristaDataTable
                    Rpt.DataSource = dt
                Case ePlantilla.CheckList

                    Dim dt As New Reportes.Win.DTPOS_ONLINE.CHECKLIST_TRANSFERENCIADataTable
                    Rpt.DataSource = dt

            End Select

            ' Opening happens last so the designer shows the report with its final layout and data
            ' source.
            XrDesignPanel1.OpenReport(Rpt)


        Catch ex As Exception
            ' Any exception from loading, file access or data retrieval is shown to the user with
            ' its message and is not rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the name, serializes the layout and inserts or updates the record. On success it
    ''' marks the designer saved, refreshes a visible parent and calls Salir.
    ''' </summary>
    Public Sub Grabar()

        Try

            ' An empty name stops the save before anything is written to disk or the database.
            If txtPlantilla.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "Falta ingresar la Plantilla", "error", My.Resources.problema)
                Exit Sub
            End If


            ' Rewrites the temp file from Rpt so the text read back below matches the report
            ' object.
            Rpt.SaveLayout(Ruta_Archivo)


            BE.IdPlantilla = _Id_Registro
            BE.Plantilla = txtPlantilla.EditValue
            BE.Flag_Predeterminado = chPredeterminado.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            ' The whole layout is stored as one text value, the same form Inicio writes back with
            ' WriteAllText.
            BE.Archivo = System.IO.File.ReadAllText(Ruta_Archivo)
            ' Saves the type held in _Plantilla. In edit mode that is the IdTipo read in Inicio.
            BE.IdTipo = _Plantilla

            ' A zero id selects an insert through Nuevo. Any other id selects an update of the
            ' same record through Actualiza.
            If Id_Registro = 0 Then
                If Plantilla_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Plantilla: " & txtPlantilla.EditValue, "Ok", My.Resources.ok)
                    ' Marks the designer as having no unsaved changes. It is set only after the
                    ' database reports success.
                    XrDesignPanel1.ReportState = DevExpress.XtraReports.UserDesigner.ReportState.Saved
                    ' The parent list is refreshed only while it is visible.
                    If _Padre.Visible Then _Padre.Actualizar()
                    Salir()
                Else
                    ' On a false result the form stays open, so the user keeps the design and can
                    ' retry.
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else

                If Plantilla_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Plantilla: " & txtPlantilla.EditValue, "Ok", My.Resources.ok)
                    XrDesignPanel1.ReportState = DevExpress.XtraReports.UserDesigner.ReportState.Saved
                    If _Padre.Visible Then _Padre.Actualizar()
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
