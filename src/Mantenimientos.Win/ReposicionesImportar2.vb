' Imports a list of stock transfers into a pivot grid, checks how much stock can cover each row,
' and saves the result as reposition headers with detail lines. On load the form fetches the local
' coded "999" as the principal almacen. Importar fills TB from the import dialog for the chosen
' transfer type. The process button starts BackgroundWorker1, which first runs one of the two
' stock checks to replace TB with a copy that has stock and categoria columns, then runs Procesar
' to write one header per local and category. The transfer type picks the stock check and the
' origin and destination almacenes, and the form closes when the worker ends.
Imports System.IO
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessEntities.Definiciones
Imports System.Configuration

Public Class ReposicionesImportar2

    ''' <summary>
    ''' Point-of-sale parameters and almacen entities; the shown code never reads them.
    ''' </summary>
    Dim BE_PtoVta As New Parametro_Punto_Venta_BE
    Dim BEAlm As New Almacen_POS_BE
    Dim fechaIni As DateTime
    Dim fechaFin As DateTime
    ''' <summary>
    ''' Rows being transferred: empty until an import, then the dialog's table, then the
    ''' stock-checked copy that Procesar reads. btnProcesar_ItemClick relies on it never being
    ''' Nothing.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPivot As New DataTable
    Dim Filtro As String
    Dim Almacen As String
    Dim msg_error As String
    Dim Flag_Logistica As Boolean
    Dim BLPlantillas As New PlantillaERP_BL
    Public Property flag_interfaz As String

    ''' <summary>
    ''' While the worker runs, closing asks for confirmation: Yes requests cancellation and lets the
    ''' form close, while No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Importar()
    End Sub

    ''' <summary>
    ''' Relabels grand-total headers as "TOTAL" followed by the field text. A default "Grand Total"
    ''' caption is dropped, so only "TOTAL  " shows.
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            e.DisplayText = ("TOTAL  " & IIf(e.DisplayText = "Grand Total", "", e.DisplayText))
        End If
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Type 3 takes stock from the principal almacen, and every other
    ''' type takes it from each row's local_origen. The check must finish before Procesar, because
    ''' Procesar reads the stock and categoria columns it adds to TB.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If cboTipoTransferencia.EditValue = 3 Then
            verificar_stock_regular()
        Else
            verificar_stock_tiendas()
        End If
        Procesar()
    End Sub
    ''' <summary>
    ''' Back on the UI thread: restores the progress bar and buttons, reports any exception raised
    ''' in DoWork, then closes the form whether or not it failed.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnImportar.Enabled = True
        btnPlantilla.Enabled = True
        btnProcesar.Enabled = True
        If e.Error IsNot Nothing Then MessageBox.Show(e.Error.Message, "Procesar Transferencias", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Local coded "999", loaded by CargarDatos. Its almacen is the shipping origin for type 3, and
    ''' its name labels the principal side of types 3 and 5.
    ''' </summary>
    Dim Almacen_Principal_RepoLocal As ReposicionesLocal_BE
    ''' <summary>
    ''' Not read or filled anywhere in this class.
    ''' </summary>
    Dim TBBulkCopyDetalle As New DataTable
    Private Property rgFiltro As Object

    ''' <summary>
    ''' Must run before any transfer type is chosen, since the type's change handler and
    ''' verificar_stock_regular read Almacen_Principal_RepoLocal. It sets emission to now, expiry 30
    ''' days later, and loads the transfer types.
    ''' </summary>
    Public Sub CargarDatos()
        Almacen_Principal_RepoLocal = ReposicionesLocal_BL.Obtener_LocalxCodigo("999")
        deFechaInicio.EditValue = Now
        deFechaFin.EditValue = Now.AddDays(30)

        cboTipoTransferencia.Properties.DataSource = Reposiciones_BL.Lista_CB_Tipo_Transferencias
        cboTipoTransferencia.ForeColor = Color.Black
        rgTipo.EditValue = "M"


    End Sub
    ''' <summary>
    ''' Header and detail entities reused on every pass of Procesar. Each pass reassigns every field
    ''' the save uses, and BE.IdReposicion is reset to 0 for each local.
    ''' </summary>
    Dim BE As New ReposicionesCabecera_BE
    Dim BEDet As New ReposicionesDetalle_BE
    Dim BELocal As New ReposicionesLocal_BE
    Dim BELocalAlmacen As New ReposicionesLocal_BE
    Dim TBLocal As New DataTable
    ''' <summary>
    ''' Needs a transfer type because the import dialog gets it as idTRF. The dialog signals
    ''' acceptance by setting its Tag to "1"; otherwise TB and the pivot stay as they were.
    ''' </summary>
    Public Sub Importar()
        If cboTipoTransferencia.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar un tipo de transferencia", My.Resources.problema)
            Exit Sub
        End If

        Dim Frm As New ImportarTransferencias
        Frm.idTRF = CInt(cboTipoTransferencia.EditValue)
        Frm.ShowDialog()
        If Frm.Tag = "1" Then
            TB = Nothing
            TB = Frm.Tabla
            PivotGridControl1.DataSource = TB
            ' Locks the type so the later stock check and origin/destination choice match the type
            ' the table was imported for.
            cboTipoTransferencia.Enabled = False
        End If
    End Sub
    Private Sub btnVerPlantillas_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Dim f As New PlantillaXML_Lista
        f.VerTodos = True
        f.IDTipo = Definiciones.eTipoConsulta.CNS_ProyDeposito
        Select Case f.ShowDialog()
            Case Windows.Forms.DialogResult.OK
                CargaPlantillas()
        End Select
    End Sub
    Public Sub CargaPlantillas()
    End Sub
    ''' <summary>
    ''' Handler for a saved-layout item: the item's Tag holds the template id, whose stored XML is
    ''' applied to the pivot. Any failure is shown as an alert instead of being thrown.
    ''' </summary>
    Public Sub Mensajebtn(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            Dim idPlantilla As Integer = CInt(CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag)
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(idPlantilla))
            PivotGridControl1.RefreshData()
            Me.Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub GuardaPlantilla()
    End Sub
    Private Sub btnGuardaPlantilla_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
    End Sub
    Public Sub validaUsuario()
    End Sub

    Private Sub btnProcesar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesar.ItemClick
        ' TB starts as an empty table, so this blocks processing until an import has loaded rows.
        If TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Error", "Deben existir datos en la tabla", My.Resources.problema)
            Exit Sub
        End If
        Dim ms As New Mensaje_Confirmacion
        ms.Titulo = "Procesar Transferencias"
        ms.Mensaje = "¿Esta seguro que desea procesar?"
        ms.ShowDialog()

        ' The confirmation dialog sets Tag "1" when it was answered, and Respuesta carries yes or
        ' no. Only an answered yes starts the worker.
        If ms.Tag = "1" Then
            If ms.Respuesta = True Then
                beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ' Import, template and process stay disabled while the worker rewrites TB.
                ' RunWorkerCompleted enables them again.
                btnImportar.Enabled = False
                btnPlantilla.Enabled = False
                btnProcesar.Enabled = False
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread after a stock check. It groups TB rows by local code and category,
    ''' saves one header for each pair that has rows, then saves that pair's rows as details
    ''' numbered from 1.
    ''' </summary>
    Public Sub Procesar()
        Dim ColLocal As New Collection
        Dim ColCategoria As New Collection
        ' Collection keys make each code appear once; an error on any row ends the scan there and
        ' keeps the codes gathered so far. The category scan below works the same way.
        Try
            For Each objReader As DataRow In TB.Rows
                Dim Local As String = objReader.Item("codigo")
                If Not (ColLocal.Contains(Local)) Then
                    ColLocal.Add(Local, Local)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
        End Try
        Try
            For Each objReader As DataRow In TB.Rows
                Dim Categoria As String = objReader.Item("categoria")
                If Not (ColCategoria.Contains(Categoria)) Then
                    ColCategoria.Add(Categoria, Categoria)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
        End Try
        For Each Local As Object In ColLocal
            Dim idreposicion As Integer = 0
            BELocal = ReposicionesLocal_BL.Obtener_LocalxCodigo(Local)
            ' The origin and destination depend on the type. Type 3 ships from the "999" almacen
            ' to the local, type 5 ships from the local to "999", and every other type uses the
            ' local's own almacen on both sides.
            BELocalAlmacen = ReposicionesLocal_BL.Obtener_LocalxCodigo("999")
            BE.IdReposicion = 0
            BE.Fecha_Emision = deFechaInicio.EditValue
            BE.Fecha_Vence = deFechaFin.EditValue
            BE.IdAlmacen_Origen = IIf(cboTipoTransferencia.EditValue = 3, BELocalAlmacen.IdAlmacen, BELocal.IdAlmacen)
            BE.IdAlmacen_Destino = IIf(cboTipoTransferencia.EditValue = 5, BELocalAlmacen.IdAlmacen, BELocal.IdAlmacen)
            BE.IdLocal = BELocal.IdLocal
            BE.Flag_Automatico = "N"
            BE.Usuario_Creacion = ConfigurationManager.AppSettings("usuario_id")
            BE.Usuario_Maquina = Maquina()
            BE.Fecha_Creacion = Now
            BE.IdTipo = cboTipoTransferencia.EditValue
            BE.Codigo_Estado = "01"
            BE.IdEmpresa = BELocal.IdEmpresa
            BE.Glosa = BELocal.Abreviado
            ' The same BE header is saved once per category. Example: local 12 with rows in
            ' categories 4 and 7 gives two headers, each with its own new id.
            For Each strCategoria As Object In ColCategoria
                Dim CounterCategoria As Integer = 0
                Dim rows As DataRow() = TB.Select("codigo=" & Local & " and categoria =" & strCategoria)
                For Each dr As DataRow In rows
                    CounterCategoria += 1
                Next
                If CounterCategoria > 0 Then
                    idreposicion = Reposiciones_BL.Nuevo_Cabecera(BE)
                End If
                ' idreposicion keeps the last saved id when a category has no rows for this local.
                ' In that case rowsPedido is empty, so no detail is written.
                If Not idreposicion = 0 Then
                    Dim Countercantidad As Integer = 0
                    Dim rowsPedido As DataRow() = TB.Select("codigo=" & Local & " and categoria =" & strCategoria)
                    For Each dr As DataRow In rowsPedido
                        Countercantidad += 1
                        BEDet.IdReposicion = idreposicion
                        ' Item numbers restart at 1 for each header. Requested and attended
                        ' quantities both take cantidad, and assigned takes the stock the check
                        ' granted.
                        BEDet.IdItem = Countercantidad
                        BEDet.Codigo_Producto = dr("sku")
                        BEDet.Cantidad = dr("cantidad")
                        BEDet.Cantidad_Atendida = dr("cantidad")
                        BEDet.Cantidad_Asignada = dr("stock")
                        BEDet.Cantidad_Entregada = 0
                        BEDet.Cantidad_Despachada = 0
                        Dim flag_detalle As Boolean = Reposiciones_BL.Nuevo_Detalle(BEDet)
                    Next
                End If
            Next

        Next
        ' An alert must be shown on the UI thread, so it goes through Invoke.
        Me.Invoke(New MethodInvoker(Sub() AlertControl1.Show(Me, "Éxito", "El proceso de transferencia ha finalizado satisfactoriamente", My.Resources.ok)))
    End Sub

    ''' <summary>
    ''' Fills stock for type 3 from the principal almacen alone, then tags each row with its product
    ''' category and makes the copy the new TB.
    ''' </summary>
    Public Sub verificar_stock_regular()
        Dim Productos As New Collection
        Dim categoria As Integer
        Dim resultado As Decimal
        ' A copy of the table the pivot shows: the check runs on the worker thread, and the pivot
        ' redraws on every change of its table. The columns are added to the copy, which becomes TB.
        Dim DataTableTest As DataTable = CType(PivotGridControl1.DataSource, DataTable).Copy()
        DataTableTest.Columns.Add("stock", GetType(Integer))
        DataTableTest.Columns.Add("categoria")
        DataTableTest.AcceptChanges()
        Try
            For Each objReader As DataRow In DataTableTest.Rows
                Dim Producto As String = objReader.Item("sku")
                If Not (Productos.Contains(Producto)) Then
                    Productos.Add(Producto, Producto)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
        End Try
        ' Each sku's stock is shared out to its rows in table order until it runs out. Example:
        ' stock 10 and rows asking 6, 6, 3 get 6, then 4, then 0.
        For Each item In Productos

            ' Stock for this type is read from the "999" local's almacen, the origin Procesar ships it from, whatever the row's store.
            resultado = Almacen_BL.ConsultarStockPorAlmacenPorCodigo(Almacen_Principal_RepoLocal.IdAlmacen, item)

            Dim filasSku As DataRow() = DataTableTest.Select("sku='" & item & "'")
            For Each dr In filasSku
                If resultado <= 0 Then
                    dr("stock") = 0
                Else
                    If dr("cantidad") > resultado Then
                        dr("stock") = resultado
                        resultado = 0
                    Else
                        dr("stock") = dr("cantidad")
                        resultado = resultado - dr("cantidad")
                    End If
                End If
            Next

        Next

        ' Categories are looked up row by row, so a sku on several rows is queried once per row.
        ' Procesar groups headers by this value.
        For Each item In DataTableTest.Rows
            categoria = Producto_BL.ObtenerCategoria(item("sku"))
            item("categoria") = categoria
        Next
        TB = Nothing
        TB = DataTableTest
    End Sub

    ''' <summary>
    ''' Like verificar_stock_regular, but stock is read per origin store. Each pair of local_origen
    ''' and sku queries that store's almacen, and the stock is shared only among rows with that
    ''' origin.
    ''' </summary>
    Public Sub verificar_stock_tiendas()
        Dim Locales As New Collection
        Dim Productos As New Collection
        Dim categoria As Integer
        Dim resultado As Decimal
        Dim idAlmacenLocal As Integer

        ' Worked on a copy for the same reason as the regular check. Rows need sku, cantidad and
        ' local_origen columns.
        Dim DataTableTest As DataTable = CType(PivotGridControl1.DataSource, DataTable).Copy()
        DataTableTest.Columns.Add("stock", GetType(Integer))
        DataTableTest.Columns.Add("categoria")
        DataTableTest.AcceptChanges()
        Try
            For Each objReader As DataRow In DataTableTest.Rows
                Dim Local As String = objReader.Item("local_origen")
                If Not (Locales.Contains(Local)) Then
                    Locales.Add(Local, Local)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
        End Try
        Try
            For Each objReader As DataRow In DataTableTest.Rows
                Dim Producto As String = objReader.Item("sku")
                If Not (Productos.Contains(Producto)) Then
                    Productos.Add(Producto, Producto)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
        End Try
        ' Queries every collected sku against every origin store, even pairs with no rows. Those
        ' pairs select nothing and change nothing.
        For Each Local In Locales
            idAlmacenLocal = ReposicionesLocal_BL.Obtener_AlmacenXCodigo(Local)
            For Each item In Productos
                resultado = Almacen_BL.ConsultarStockPorAlmacenPorCodigo(idAlmacenLocal, item)
                ' The store's stock goes only to the rows it is the origin of.
                Dim filasSku As DataRow() = DataTableTest.Select("sku='" & item & "' and local_origen='" & Local & "'")
                For Each dr In filasSku
                    If resultado <= 0 Then
                        dr("stock") = 0
                    Else
                        If dr("cantidad") > resultado Then
                            dr("stock") = resultado
                            resultado = 0
                        Else
                            dr("stock") = dr("cantidad")
                            resultado = resultado - dr("cantidad")
                        End If
                    End If
                Next
            Next
        Next
        For Each item In DataTableTest.Rows
            categoria = Producto_BL.ObtenerCategoria(item("sku"))
            item("categoria") = categoria
        Next

        TB = Nothing
        TB = DataTableTest
    End Sub

    ''' <summary>
    ''' Builds an empty sheet with the import columns, exports it as .xls to a fixed folder created
    ''' on demand, and opens it with the program the system associates with that file type.
    ''' </summary>
    Private Sub btnPlantilla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlantilla.ItemClick
        Dim DataTableNueva As New DataTable

        DataTableNueva.Columns.Add("Local Origen", GetType(String))
        DataTableNueva.Columns.Add("Local Destino", GetType(String))
        DataTableNueva.Columns.Add("sku", GetType(String))
        DataTableNueva.Columns.Add("cantidad", GetType(Integer))
        GridControl1.DataSource = DataTableNueva
        ' The designer's columns (a transfer list's) give way to the template's.
        GridView1.PopulateColumns()
        If Not System.IO.Directory.Exists("C:\Torberio-ERP\TRF") Then
            System.IO.Directory.CreateDirectory("C:\Torberio-ERP\TRF")
        End If
        Dim excelFile As String = "C:\Torberio-ERP\TRF\" & "Plantilla_Transferencias.xls"
        ' Overwrites any earlier template at the same path.
        GridView1.ExportToXls(excelFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(excelFile)

    End Sub
    Public Sub MensajeFinal()
        Dim ms As New MensajeSimple
        ms.Titulo = "Procesar Transferencias"
        ms.Mensaje = "Se ha realizado el proceso de transferencias con éxito"
        ms.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the origin and destination for the chosen type: 3 is principal to dynamic, 5 is
    ''' dynamic to principal, and 4 and 6 are dynamic on both sides. These four types also reset
    ''' rgTipo to "M", and any other value leaves the fields unchanged.
    ''' </summary>
    Private Sub cboTipoTransferencia_EditValueChanged(sender As Object, e As EventArgs) Handles cboTipoTransferencia.EditValueChanged
        If cboTipoTransferencia.EditValue = 3 Then
            txtAlmacenOrigen.EditValue = Almacen_Principal_RepoLocal.Almacen
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
        End If

        If cboTipoTransferencia.EditValue = 4 Then
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
        End If

        If cboTipoTransferencia.EditValue = 5 Then
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = Almacen_Principal_RepoLocal.Almacen
            rgTipo.EditValue = "M"
        End If

        If cboTipoTransferencia.EditValue = 6 Then
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
        End If
    End Sub

End Class
