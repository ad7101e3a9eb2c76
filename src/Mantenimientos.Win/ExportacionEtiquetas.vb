' Builds a list of product labels for the order in numero_orden and shows it in a grid, with
' export to Excel or to a pipe-delimited text file. The caller must set TBOC and numero_orden
' before the form loads, because Load calls inicio, which defines the label columns and starts the
' first refresh. actualizar runs actualizar_inicio on BackgroundWorker1 to fill TB with price
' rows, and actualizar_fin runs on completion to merge TBOC with TB into TBEtiquetas. msg_error
' carries any failure from the worker back to the completion step.
Imports System.ComponentModel
Imports TelviZo.BusinessLogic

Public Class ExportacionEtiquetas

    ''' <summary>
    ''' Source rows supplied by the caller, each giving one label row. They must have
    ''' codigo_producto, producto, cantidad, color, talla and codigo_padre columns, or
    ''' actualizar_fin throws.
    ''' </summary>
    Public Property TBOC As DataTable
    Public Property numero_orden As Integer

    ''' <summary>
    ''' Price rows loaded on the worker thread and read later in actualizar_fin and Generar_TXT. It
    ''' is replaced on each successful refresh and left unchanged when loading fails.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBEtiquetas As New DataTable
    ''' <summary>
    ''' Set by the worker when loading fails, then shown and reset to "" in actualizar_fin so the
    ''' next refresh starts clean.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.ListaPrecio_BL

    Public Sub inicio()

        cboTipoPrecio.Codigo = 1

        ' Columns are added only here, so inicio must run once: adding a column name that already
        ' exists makes DataTable throw.
        TBEtiquetas.Columns.Add("codigo_producto", GetType(String))
        TBEtiquetas.Columns.Add("descripcion", GetType(String))
        TBEtiquetas.Columns.Add("cantidad", GetType(Integer))
        TBEtiquetas.Columns.Add("pvp", GetType(Decimal))
        TBEtiquetas.Columns.Add("empresa", GetType(String))
        TBEtiquetas.Columns.Add("numero_orden", GetType(String))
        TBEtiquetas.Columns.Add("color", GetType(String))
        TBEtiquetas.Columns.Add("talla", GetType(String))
        TBEtiquetas.Columns.Add("proveedor", GetType(String))
        TBEtiquetas.AcceptChanges()

        actualizar()
    End Sub
    Public Sub nuevo()
        Dim frm As New Liquidaciones
        frm.ShowDialog()
        ' The grid is refreshed only when the dialog marks success by setting its Tag to "1".
        If frm.Tag = "1" Then actualizar()
    End Sub
    Public Sub editar()
    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is "05" are skipped without any message.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub exportar()
        ' GetTempFileName creates an empty temp file, and the export goes to a new path built from
        ' that name. For example, with order 123 the path ends in "_ETIQUETAS_OC_123.xls".
        Dim archivo_xls As String = My.Computer.FileSystem.GetTempFileName & "_ETIQUETAS_OC_" & numero_orden & ".xls"
        gvPrincipal.ExportToXls(archivo_xls)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xls.
        Process.Start(archivo_xls)
    End Sub
    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' RunWorkerAsync throws if the worker is already running, so a refresh requested during a
        ' load is silently ignored.
        If BackgroundWorker1.IsBusy <> True Then
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' Buttons stay disabled until actualizar_fin re-enables them, which stops a second
            ' action from running on half-loaded data.
            bloqueaBotones(False)
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctl In BarManager1.Items
            If TypeOf ctl Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Only large buttons with an empty Tag are toggled, so a button given a Tag keeps
                ' its current enabled state.
                If ctl.tag = "" Then
                    ctl.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread, so it touches no controls. Instead of throwing, it stores
            ' the exception text in msg_error.
            TB = ListaPrecio_BL.traerListaPreciosDetalleItemOC(numero_orden)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' When loading failed, the grid keeps its previous contents and only the alert appears.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            Dim oc As DataRow = Nothing

            ' The label table is rebuilt from TBOC on every refresh, so rows never pile up across
            ' refreshes.
            TBEtiquetas.Clear()
            For Each row As DataRow In TBOC.Rows

                oc = TBEtiquetas.NewRow
                oc("codigo_producto") = row("codigo_producto")
                oc("descripcion") = row("producto")
                oc("empresa") = Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                oc("cantidad") = row("cantidad")
                ' If no price row matches, the label keeps a price of 0 and the description from
                ' TBOC.
                oc("pvp") = 0.0
                oc("numero_orden") = numero_orden
                oc("color") = row("color")
                oc("talla") = row("talla")

                ' Matches price rows by the item's own code. If several rows match, the last one
                ' wins.
                For Each r10 As DataRow In TB.Select("codigo_producto='" & row("codigo_producto") & "'")
                    oc("pvp") = r10("precio")
                    oc("descripcion") = r10("producto")
                    oc("proveedor") = r10("proveedor")
                Next

                ' The parent-code lookup runs second, so a parent match overrides the item's own
                ' match. For example, if item A has parent P and both appear in TB, the label
                ' takes P's price, description and supplier.
                For Each r10 As DataRow In TB.Select("codigo_producto='" & row("codigo_padre") & "'")
                    oc("pvp") = r10("precio")
                    oc("descripcion") = r10("producto")
                    oc("proveedor") = r10("proveedor")
                Next

                TBEtiquetas.Rows.Add(oc)

            Next

            TBEtiquetas.AcceptChanges()

            ' Rebinding the grid to the rebuilt table also makes the Excel export reflect it.
            gcPrincipal.DataSource = TBEtiquetas
            gvPrincipal.BestFitColumns()

        End If

    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub gcPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

    Private Sub btnExportarXLS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportarXLS.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Public Sub Generar_TXT()
        Try
            ' The file is written only when TB has price rows, even though its content comes from
            ' TBEtiquetas.
            If TB.Rows.Count > 0 Then
                Randomize()
                Dim archivo_txt As System.IO.StreamWriter
                ' The file is named after the order number in the temp folder, for example
                ' 123.txt. CreateText overwrites any earlier file with that name.
                Dim nombre_xml = My.Computer.FileSystem.SpecialDirectories.Temp.ToString & "\" & numero_orden & ".txt"
                archivo_txt = System.IO.File.CreateText(nombre_xml)
                archivo_txt.Write(Listar_PDT(TBEtiquetas))
                archivo_txt.Close()
                Process.Start(nombre_xml)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one line per row, with seven fields each followed by "|", so every line ends in a
    ''' pipe. For example, code A1, quantity 3 and price 12.5 give
    ''' "A1|3|12.50|desc|color|talla|empresa|". The proveedor and numero_orden columns are not
    ''' written.
    ''' </summary>
    Public Shared Function Listar_PDT(TB As DataTable) As String
        Dim s As String = ""
        Dim i As Integer
        Try
            For Each r As DataRow In TB.Rows
                i = i + 1
                s += r("codigo_producto") & "|" & r("cantidad") & "|" & Format(r("pvp"), "0.00") & "|" & r("descripcion") & "|" & r("color") & "|" & r("talla") & "|" & r("empresa") & "|"
                ' The row counter leaves out the newline after the last row, so the text ends
                ' without a line break. An empty table returns "".
                If i <> TB.Rows.Count Then s = s + vbNewLine
            Next
            Return s
        Catch ex As Exception
            ' Only the message is kept, so the original exception type and stack trace are lost to
            ' the caller.
            Throw New Exception(ex.Message)
        End Try
    End Function
    Private Sub btnExportarTXT_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportarTXT.ItemClick
        Generar_TXT()
    End Sub
End Class
