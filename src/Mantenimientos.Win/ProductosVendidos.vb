' A Windows form that queries sold products for a brand over a date range, optionally limited to
' an hour range, and shows a summary grid and a detailed grid. Buscar copies the picker values
' into form fields on the UI thread and starts BackgroundWorker1. Buscar_Inicio then runs both
' business-layer queries off the UI thread, using only those fields. Buscar_Fin binds the results
' back on the UI thread or shows the captured error. The stored tables and query fields also feed
' Excel export of the active tab and a plain-text ticket written from the detailed table for
' printing.
Imports System.ComponentModel
Imports System.Configuration
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports System.IO
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports System.Threading

Public Class ProductosVendidos

    ''' <summary>
    ''' Query parameters captured by Buscar before the worker starts, so the worker thread never
    ''' reads controls; the print header also reads them, so it reflects the last search.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date

    ''' <summary>
    ''' Two-digit hour text such as "07", or Nothing when whole days are queried.
    ''' </summary>
    Dim HoraIni As String
    Dim HoraFin As String

    Dim Codigo_Marca As Integer
    ''' <summary>
    ''' Empty string means the last query succeeded; Buscar_Fin uses this instead of the worker's
    ''' own error result.
    ''' </summary>
    Dim Msje_Error As String

    Dim TB_Resumen As DataTable
    Dim TB_Detallado As DataTable
    Dim TB_DetalladoPorHora As DataTable

    Public Property idmodulo As Integer

    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Yes requests cancellation and lets the close go ahead; No or Cancel sets e.Cancel so the
        ' form stays open while the query runs.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    Private Sub rgOpcion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgOpcion.SelectedIndexChanged
        ' Index 0 means whole days, so the hour editors are hidden; any other option shows them
        ' and resets the defaults, for example at 14:xx the start hour becomes 13 and at 00:xx it
        ' stays 0.
        If (rgOpcion.SelectedIndex = 0) Then
            teHoraIni.Visible = False
            teHoraFin.Visible = False

            lblHoraInicio.Visible = False
            lblHoraFin.Visible = False
        Else
            lblHoraInicio.Visible = True
            lblHoraFin.Visible = True
            teHoraIni.Visible = True
            teHoraFin.Visible = True

            teHoraIni.EditValue = Math.Max(Now.Hour - 1, 0)
            teHoraFin.EditValue = 23
        End If
    End Sub


    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Buscar_Fin()
    End Sub

    Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once on load: sets both dates to today and the default hours, loads the brand list into
    ''' cbMarca, then starts a first search. A failure while loading only shows an alert, and the
    ''' search still runs.
    ''' </summary>
    Sub CargarDatos()
        ValidaUsuario()

        Try
            deFechaInicio.EditValue = Now
            deFechaFin.EditValue = Now
            teHoraIni.EditValue = Math.Max(Now.Hour - 1, 0)
            teHoraFin.EditValue = 23

            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, True)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        Buscar()
    End Sub

    ''' <summary>
    ''' Must run on the UI thread, and only while the worker is idle, because RunWorkerAsync throws
    ''' if it is already busy. btnBuscar is disabled here until Buscar_Fin, and btnBuscarF checks
    ''' IsBusy itself.
    ''' </summary>
    Sub Buscar()
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue

        ' No brand selected sends 0 to the queries.
        If (cbMarca.EditValue = Nothing) Then Codigo_Marca = 0 Else Codigo_Marca = cbMarca.EditValue

        If rgOpcion.SelectedIndex = 0 Then
            HoraIni = Nothing
            HoraFin = Nothing
        Else
            ' Formats the hour as two digits, so an edit value of 7 becomes "07".
            HoraIni = Format(teHoraIni.EditValue, "00")
            HoraFin = Format(teHoraFin.EditValue, "00")
        End If

        BarEditItem1.Visibility = BarItemVisibility.Always
        btnBuscar.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Any exception from either query is stored as text, so a failure
    ''' in the detailed query can leave a new summary table with no grid bound to it.
    ''' </summary>
    Sub Buscar_Inicio()
        Msje_Error = ""

        Try
            TB_Resumen = ConsultasVentasCaja_BL.ProductosVendidosResumen(Codigo_Marca, fechaIni, fechaFin, HoraIni, HoraFin)
            TB_Detallado = ConsultasVentasCaja_BL.ProductosVendidosDetallado(Codigo_Marca, fechaIni, fechaFin, HoraIni, HoraFin)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork ends. It hides the progress item and re-enables search,
    ''' whatever the outcome. The grids are rebound only when no error was recorded, so after a
    ''' failure they keep the previous results.
    ''' </summary>
    Sub Buscar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnBuscar.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB_Resumen
            GridView2.BestFitColumns()

            GridControl2.DataSource = TB_Detallado
            GridView1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Exports only the grid on the selected tab, and does nothing for any other tab. In the
    ''' POS_Online module with ruta_xls set, the name is stamped with yyyyMMddHHmmss and appended
    ''' directly to ruta_xls, so the setting must end with a path separator. Otherwise the file goes
    ''' next to a new temporary file and is opened with its associated application.
    ''' </summary>
    Sub Exportar()
        Dim rutaArchivoXLS As String
        Dim rutaArchivoXLS2 As String

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
                rutaArchivoXLS = "ProductosVendidos_Resumen_" + DateTime.Now.ToString("yyyyMMddHHmmss") + ".xls"
                GridView2.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") + rutaArchivoXLS)
                AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", rutaArchivoXLS), "OK", My.Resources.ok)
            Else

                ' GetTempFileName creates an empty temporary file; the export writes to a separate
                ' path built by adding a suffix to that name.
                rutaArchivoXLS = My.Computer.FileSystem.GetTempFileName() + "_ProductosVendidos_Resumen.xls"
                GridView2.ExportToXls(rutaArchivoXLS)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

                Process.Start(rutaArchivoXLS)
            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
                rutaArchivoXLS2 = "ProductosVendidos_Detallado_" + DateTime.Now.ToString("yyyyMMddHHmmss") + ".xls"
                GridView1.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") + rutaArchivoXLS2)
                AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", rutaArchivoXLS2), "OK", My.Resources.ok)
            Else

                rutaArchivoXLS2 = My.Computer.FileSystem.GetTempFileName() + "_ProductosVendidos_Detallado.xls"
                GridView1.ExportToXls(rutaArchivoXLS2)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

                Process.Start(rutaArchivoXLS2)
            End If
        End If
    End Sub

    Private Sub btnBuscarF_Click(sender As Object, e As EventArgs) Handles btnBuscarF.Click
        If Not BackgroundWorker1.IsBusy Then Buscar()
    End Sub


    ''' <summary>
    ''' Builds a fixed-width text ticket from TB_Detallado under a random file name in
    ''' ruta_impresion_pos. The writer is closed before ImprimirTicket gets the path, so the content
    ''' is flushed to disk. Any failure lands in the Catch alert. This includes a missing
    ''' IsFacElectronica or IsMatricial setting, where Equals is called on Nothing, and a detailed
    ''' table that was never loaded.
    ''' </summary>
    Private Sub btnImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImprimir.ItemClick
        Dim sw As StreamWriter = Nothing
        Try
            Randomize()
            ' Rnd returns a Single in [0, 1), and its text becomes part of the file name.
            Dim filename As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            sw = File.CreateText(filename)
            Dim cantCaracteres As Integer
            Dim cant_ancho_nombre_tienda As Integer
            Dim cant_ancho_linea_rotulo As Integer
            Dim cant_ancho_título_producto As Integer
            Dim cant_ancho_titulos_columnas As Integer
            Dim cant_ancho_producto As Integer
            Dim cant_ancho_cant As Integer
            Dim cant_ancho_stock As Integer

            Dim cant_ancho_hora As Integer
            Dim razon_social As String = ConfigurationManager.AppSettings("razon_social_pos")

            ' Three width profiles: electronic invoicing at 44 columns, electronic invoicing on a
            ' dot-matrix printer at 38, and otherwise 40. Here IsMatricial only matters inside the
            ' electronic-invoicing branch.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ' When the idempresa setting equals 4, a fixed company name replaces
                ' razon_social_pos.
                If ConfigurationManager.AppSettings("idempresa") = 4 Then
                    razon_social = "COMERCIAL EJEMPLO"
                End If
                cantCaracteres = 44
                cant_ancho_nombre_tienda = cantCaracteres
                cant_ancho_linea_rotulo = 17
                cant_ancho_título_producto = 8
                cant_ancho_titulos_columnas = 8
                cant_ancho_stock = 2
                cant_ancho_hora = 33
                cant_ancho_producto = 25
                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    cantCaracteres = 38
                    cant_ancho_nombre_tienda = 40
                    cant_ancho_linea_rotulo = 17
                    cant_ancho_título_producto = 8
                    cant_ancho_titulos_columnas = 8
                    cant_ancho_stock = 2
                    cant_ancho_hora = 30
                    cant_ancho_producto = 25
                End If
            Else
                cantCaracteres = 40
                cant_ancho_nombre_tienda = 40
                cant_ancho_linea_rotulo = 17
                cant_ancho_título_producto = 8
                cant_ancho_titulos_columnas = 8
                cant_ancho_stock = 2
                cant_ancho_hora = 30
                cant_ancho_producto = 24
            End If


            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), cantCaracteres))
            ' This control sequence is written only when IsFacElectronica is "0".
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                sw.WriteLine(ChrW(27) & "@")
            End If
            sw.WriteLine(Definiciones.Centrar_Impresion(razon_social, cantCaracteres))
            sw.WriteLine(Definiciones.Centrar_Impresion("RUC : " + ConfigurationManager.AppSettings("ruc_pos"), cantCaracteres))
            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), cantCaracteres))
            sw.WriteLine(Definiciones.Centrar_Impresion("TELF. : " + ConfigurationManager.AppSettings("telefono_pos"), cantCaracteres))
            sw.WriteLine(StrDup(cantCaracteres, " "))
            sw.WriteLine(StrDup(cantCaracteres, "="))

            sw.WriteLine(Definiciones.Centrar_Impresion("PRODUCTOS VENDIDOS", cantCaracteres))
            sw.WriteLine(StrDup(cantCaracteres, " "))

            ' Only HoraFin is tested; Buscar sets both hours together, so either both are Nothing
            ' or both hold text.
            If Not HoraFin Is Nothing Then
                ' The current culture's short date text is printed as the date; the header shows
                ' the dates of the last query, not the current pickers.
                sw.WriteLine("Desde      :" + fechaIni.ToShortDateString() + "   Hasta   :" + fechaFin.ToShortDateString())
                sw.WriteLine("Hora Inicio:" + HoraIni + ":00 H      Hora Fin:" + HoraFin + ":00 H")
            Else
                sw.WriteLine("Desde : " + fechaIni.ToShortDateString() + "        Hasta : " + fechaFin.ToShortDateString())
            End If
            sw.WriteLine(StrDup(cantCaracteres, "="))
            sw.WriteLine(StrDup(cantCaracteres, " "))
            sw.WriteLine(StrDup(cantCaracteres, "="))

            If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                ' PadLeft never shortens, so a label longer than its width, such as "Hora Vta."
                ' with width 2, is written unchanged.
                sw.WriteLine("Producto   ".PadLeft(cant_ancho_linea_rotulo) + " " + "Cant. ".PadLeft(cant_ancho_título_producto) + " " + "Stock ".PadLeft(cant_ancho_titulos_columnas) + " " + "Hora Vta.".PadLeft(cant_ancho_stock))
            Else
                sw.WriteLine("Producto    ".PadLeft(cant_ancho_linea_rotulo) + " " + "Cant. ".PadLeft(cant_ancho_título_producto) + " " + "Stock  ".PadLeft(cant_ancho_titulos_columnas) + "" + "Hora Vta. ".PadLeft(cant_ancho_stock))
            End If


            sw.WriteLine(StrDup(cantCaracteres, "="))
            ' Each detail row prints two lines: code, quantity, stock and time on the first, then
            ' the product name. For example, cantidad 3 becomes "3.00" padded to 8 characters
            ' after a code padded to 17.
            For Each r As DataRow In Me.TB_Detallado.Rows
                sw.WriteLine(r.Item("codigo_producto").ToString.PadRight(cant_ancho_linea_rotulo) + "  " + String.Format("{0:0.00}", r.Item("cantidad")).ToString.PadRight(cant_ancho_título_producto) + " " + String.Format("{0:0.00}", r.Item("stock_fecha")).ToString.PadRight(cant_ancho_titulos_columnas) + "   " + r.Item("fecha_hora_creacion").ToString.PadRight(cant_ancho_stock) + " H")
                sw.WriteLine(r.Item("producto").ToString.PadRight(cant_ancho_producto))
            Next
            sw.Close()

            Dim p_ImpresionTicket_BL As New ImpresionTicket_BL
            p_ImpresionTicket_BL.ImprimirTicket(filename, "", 1)

            ' Blocks the UI thread for three seconds after the ticket is handed to ImprimirTicket.
            Thread.Sleep(3000)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        Finally
            ' Closes the writer if an exception came before the Close above; closing an already
            ' closed StreamWriter does not throw.
            If sw IsNot Nothing Then sw.Close()
        End Try
    End Sub
    
End Class
