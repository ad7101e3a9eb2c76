' Imports transfer lines from a spreadsheet and allocates distribution-centre stock to them. It
' then writes transfer headers and details, and for types 12, 13 and 14 it also writes dispatch
' guides, each paired with an inbound counter-movement. CargarDatos fills the transfer-type combo,
' and choosing a type sets NroItems and the warehouse labels. Importar then loads TB through the
' ImportarTransferencias dialog. btnProcesar starts BackgroundWorker1, whose DoWork runs
' verificar_stock before calling Procesar once per box group, once per origin group, or once for
' the whole table. Procesar calls generarGuias, which calls movimientoInverso, and they share the
' fields BE, TB, BEGuia, BEMovInverso, NroItems and the *TRF fields.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports SPM.Win
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports RabbitMQ
Imports System.Configuration

Public Class ReposicionesImportar

    ''' <summary>
    ''' Outbound guide rebuilt by each generarGuias call; movimientoInverso copies its Detalles, so
    ''' the lines must be assigned before that call.
    ''' </summary>
    Dim BEGuia As New Kardex_BE
    ''' <summary>
    ''' Inbound counterpart replaced by movimientoInverso for every guide and sent or saved together
    ''' with BEGuia.
    ''' </summary>
    Dim BEMovInverso As New Kardex_BE
    Dim BE_PtoVta As New Parametro_Punto_Venta_BE
    Dim BEAlm As New Almacen_POS_BE
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Replaced by Importar with the dialog's table, then by verificar_stock with the pivot's data
    ''' source once the stock and categoria columns are added; DoWork and Procesar read this
    ''' version.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPivot As New DataTable
    Dim Filtro As String
    Dim Almacen As String
    Dim msg_error As String
    Dim Flag_Logistica As Boolean
    Dim Flag_Caja As Boolean = False
    ''' <summary>
    ''' Set only from the TipoReasignacion dialog for types 6 and 14; nothing in the class sets it
    ''' back to False, so a later type selection keeps the last value.
    ''' </summary>
    Dim Flag_Varios As Boolean = False

    Dim BLPlantillas As New PlantillaERP_BL

    Public Property flag_interfaz As String

    ''' <summary>
    ''' Single header object reused for every header Procesar writes; generarGuias reads its
    ''' IdAlmacen_Origen for the series lookup, so guides must be built right after the header they
    ''' belong to.
    ''' </summary>
    Dim BE As New ReposicionesCabecera_BE
    Dim BEDet As New ReposicionesDetalle_BE
    Dim BELocal As New ReposicionesLocal_BE
    Dim BELocalAlmacen As New ReposicionesLocal_BE
    Dim TBLocal As New DataTable
    Dim Almacen_Principal_RepoLocal As ReposicionesLocal_BE
    Dim TBBulkCopyDetalle As DataTable
    ''' <summary>
    ''' Distribution-centre warehouse id read from a system parameter in verificar_stock; its stock
    ''' list feeds the allocation.
    ''' </summary>
    Dim idalmacen_CD As Integer
    ''' <summary>
    ''' Maximum detail lines per transfer header and per guide, taken from the NRO_ITEMS column of
    ''' the selected type; Importar refuses to run while it is zero or negative.
    ''' </summary>
    Dim NroItems As Integer
    Dim BLKardex As New Kardex_BL
    ''' <summary>
    ''' Type label used in guide glosas; set only in Procesar for types 12, 13 and 14, right before
    ''' generarGuias.
    ''' </summary>
    Dim tipoTRF As String = ""
    ''' <summary>
    ''' Set only in the type 5/8/12/13 and 6/11/14 branches of Procesar; generarGuias and
    ''' movimientoInverso use this pair as the guide's origin and destination warehouses.
    ''' </summary>
    Dim ID_AlmacenOrigenTRF As String = ""
    Dim ID_AlmacenDestinoTRF As String = ""

    Private Property rgFiltro As Object

    ''' <summary>
    ''' While the worker is busy, Yes requests cancellation and lets the form close; No or Cancel
    ''' set e.Cancel so the form stays open. When the worker is idle the form closes without asking.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then

            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.CargarDatos()

    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick

        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click

        Me.Close()
    End Sub

    Private Sub btnImportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Importar()
    End Sub

    Private Sub PivotGridControl1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            ' Grand-total captions get a "TOTAL  " prefix; the default "Grand Total" text is
            ' dropped, so it shows only "TOTAL  ", while any other grand-total text is appended
            ' after the prefix.
            e.DisplayText = "TOTAL  " & IIf(e.DisplayText = "Grand Total", "", e.DisplayText)
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Must run first: it adds the stock and categoria columns that Procesar filters and groups
        ' on, and it replaces TB with the pivot's table.
        verificar_stock()

        Dim groups
        Dim newrow As DataRow
        Dim Tabla As DataTable
        ' Splitting by box ("S") takes precedence over Flag_Varios; groups is only assigned, and
        ' only iterated, when one of the two flags is set.
        If rgCaja.EditValue = "S" Then
            groups =
                From r In TB
                Group r By Key = r.Field(Of String)("caja") Into Group
                Select New With {.filtro = [Key]}
            Flag_Caja = True
        Else
            Flag_Caja = False
        End If

        If Not Flag_Caja Then
            If Flag_Varios Then
                groups =
                From r In TB
                Group r By Key = r.Field(Of String)("local_origen") Into Group
                Select New With {.filtro = [Key]}
            End If
        End If

        If Flag_Caja Or Flag_Varios Then
            ' Clone copies only the schema, so Tabla starts empty and is cleared after each
            ' Procesar call. Example: boxes A, A, B give two calls, the first with two rows and
            ' glosa "A", the second with one row and glosa "B"; origin grouping passes an empty
            ' glosa.
            Tabla = TB.Clone
            For Each Msg As Object In groups
                Dim Msg_array() As DataRow
                ' The group key is concatenated between single quotes into the Select filter on
                ' caja or local_origen.
                Msg_array = TB.Select((IIf(Flag_Caja, "caja='", "local_origen='") & Msg.filtro) & "'")
                For i As Integer = 0 To Msg_array.Length - 1
                    Dim dr As DataRow = Msg_array(i)
                    newrow = Tabla.NewRow
                    newrow("ok") = dr("ok")
                    newrow("local_origen") = dr("local_origen")
                    newrow("local_destino") = dr("local_destino")
                    newrow("sku") = dr("sku")
                    newrow("cant") = dr("cant")
                    newrow("cantidad") = dr("cantidad")
                    newrow("idcategoria") = dr("idcategoria")
                    newrow("caja") = dr("caja")
                    newrow("producto") = dr("producto")
                    newrow("Local_Origen") = dr("Local_Origen")
                    newrow("Local_Destino") = dr("Local_Destino")
                    newrow("Producto_Local") = dr("Producto_Local")
                    newrow("Error_Cantidad") = dr("Error_Cantidad")
                    newrow("codigo") = dr("codigo")
                    newrow("stock") = dr("stock")
                    newrow("categoria") = dr("categoria")
                    newrow("trf_origen") = dr("trf_origen")
                    Tabla.Rows.Add(newrow)
                Next
                Procesar(Tabla, IIf(Flag_Caja, Msg.filtro, ""))
                Tabla.Clear()
            Next
        Else
            Procesar(TB)
        End If

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Runs back on the UI thread; the buttons disabled in btnProcesar are enabled again before
        ' the result message, and the form closes whether or not an error occurred.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnImportar.Enabled = True
        btnPlantilla.Enabled = True
        btnProcesar.Enabled = True


        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Procesar Transferencias", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MensajeFinal()
        End If
        Me.Close()
    End Sub

    Sub CargarDatos()
        ' Local "999" supplies the warehouse name shown as the fixed side when types 3, 5, 8, 10,
        ' 12 or 13 are chosen, so it must be loaded before any type selection.
        Almacen_Principal_RepoLocal = ReposicionesLocal_BL.Obtener_LocalxCodigo("999")

        deFechaInicio.EditValue = Now()
        ' Default 30-day expiry; any type selection overwrites it with that type's
        ' dias_vencimiento.
        deFechaFin.EditValue = Now.AddDays(30)

        cboTipoTransferencia.Properties.DataSource = Reposiciones_BL.Lista_CB_Tipo_Transferencias()

        cboTipoTransferencia.ForeColor = Color.Black

        rgTipo.EditValue = "M"

    End Sub

    Sub Importar()
        ' A type must be chosen first because its NRO_ITEMS value, captured on selection, limits
        ' how many lines each transfer can carry.
        If cboTipoTransferencia.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un tipo de transferencia", My.Resources.problema)
            Exit Sub
        End If

        If NroItems <= 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un tipo de transferencia que tenga Nro. de Item mayor a 0", My.Resources.problema)
            Exit Sub
        End If

        Dim f As New ImportarTransferencias
        f.idTRF = cboTipoTransferencia.EditValue
        f.ShowDialog()
        ' The dialog signals acceptance with Tag "1"; locking the type combo afterwards keeps
        ' NroItems and the type used in Procesar matched to the loaded data.
        If f.Tag = "1" Then     ' ACEPTO, CARGÓ DATAS
            TB = Nothing
            TB = f.Tabla
            PivotGridControl1.DataSource = TB
            cboTipoTransferencia.Enabled = False
        End If
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As NavBarLinkEventArgs)
        Dim Detalle As New PlantillaXML_Lista
        Detalle.VerTodos = True
        Detalle.IDTipo = (TelviZo.BusinessEntities.Definiciones.eTipoConsulta.TraerOriginal)
        If Detalle.ShowDialog() = Windows.Forms.DialogResult.OK Then

            CargaPlantillas()
        End If

    End Sub

    Sub CargaPlantillas()

    End Sub
    Sub Mensajebtn(sender As Object, e As NavBarLinkEventArgs)
        Dim idPlantilla As Integer
        Try
            ' The clicked NavBarItem carries the template id in its Tag; the stored XML is
            ' restored as the pivot layout and the caption becomes the form title. Any failure is
            ' shown as an alert.
            idPlantilla = CType(sender, NavBarItem).Tag
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(idPlantilla))
            PivotGridControl1.RefreshData()

            Me.Text = CType(sender, NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try

    End Sub


    Sub GuardaPlantilla()
    End Sub
    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As NavBarLinkEventArgs)

    End Sub

    Sub validaUsuario()
    End Sub
    Private Sub btnProcesar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesar.ItemClick
        ' Processing needs loaded rows; TB starts as an empty table, so this also stops a run
        ' before any import.
        If TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Error", "Deben existir datos en la tabla", My.Resources.problema)
            Exit Sub
        End If
        Dim msg As New Mensaje_Confirmacion
        msg.Titulo = "Procesar Transferencias"
        msg.Mensaje = "¿Esta seguro que desea procesar?"
        msg.ShowDialog()
        ' Tag "1" means the confirmation dialog was answered, and Respuesta holds the yes/no
        ' choice; the buttons stay disabled until RunWorkerCompleted.
        If msg.Tag = "1" Then
            If msg.Respuesta Then
                beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnImportar.Enabled = False
                btnPlantilla.Enabled = False
                btnProcesar.Enabled = False
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds one header per distinct codigo plus local_origen pair and one detail set per category
    ''' found in the table. It merges repeated SKUs into a single line, writes headers carrying at
    ''' most NroItems lines each, and creates guides for types 12, 13 and 14.
    ''' </summary>
    Public Sub Procesar(ByVal TB As DataTable, Optional ByVal glosa As String = "")
        Dim cabspla As New DataTable

        cabspla.Columns.Add("codigo", GetType(String))
        cabspla.Columns.Add("local_origen", GetType(String))
        cabspla.Columns.Add("local_destino", GetType(String))
        ' Abreviado receives local_destino.
        cabspla.Columns.Add("abreviado", GetType(Integer))
        cabspla.Columns.Add("idempresa", GetType(Integer))
        cabspla.Columns.Add("trf_origen", GetType(Integer))
        cabspla.AcceptChanges()

        Dim groups
        Dim cont As Integer
        Dim newrow As DataRow
        Dim nrodoc As Integer

        Dim Local As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection
        Dim cat As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection
        Dim respuesta As Boolean

        Dim txtFiltro As String
        Dim respuestaPlan As Boolean

        Dim idOrigenTrf As Integer = 0
        Try
            For Each dr As DataRow In TB.Rows
                txtFiltro = dr.Item("codigo")
                ' Only the first row of each codigo/local_origen pair creates a header, so its
                ' local_destino and trf_origen win. Example: rows (C1, L1, D1) and (C1, L1, D2)
                ' yield one header with destination D1.
                Dim cabsplaDR As DataRow() = cabspla.Select("codigo='" & dr.Item("codigo") & "' and local_origen='" & dr.Item("local_origen") & "'")
                If cabsplaDR.Count = 0 Then
                    newrow = cabspla.NewRow
                    newrow("codigo") = dr.Item("codigo")
                    newrow("abreviado") = dr.Item("local_destino")
                    newrow("local_origen") = dr.Item("local_origen")
                    newrow("local_destino") = dr.Item("local_destino")
                    If Not IsDBNull(dr.Item("trF_origen")) Then
                        newrow("trf_origen") = dr.Item("trf_origen")

                        ' idOrigenTrf keeps the last non-null trf_origen met in the whole table.
                        ' Each header takes the trf_origen stored on its own row.
                        idOrigenTrf = dr.Item("trf_origen")
                    End If

                    cabspla.Rows.Add(newrow)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
            ' A failure while building headers is written to the console and rethrown, ending the
            ' worker with an error; the category loop below only logs.
            Throw
        End Try

        Try
            For Each dr As DataRow In TB.Rows
                Dim key As String = dr("categoria") 'columna por el que desea agrupar
                If Not (cat.Contains(key)) Then
                    ' Categories are keyed by their text, so each category appears once, in
                    ' first-seen order.
                    cat.Add(key, key)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
        End Try

        For Each drcabspla As DataRow In cabspla.Rows
            cont = 0
            ' BELocal is the local named by codigo; it supplies IdLocal, IdEmpresa and the glosa
            ' prefix for this header.
            BELocal = ReposicionesLocal_BL.Obtener_LocalxCodigo(drcabspla("codigo"))

            BE.IdReposicion = 0
            ' A header without trf_origen records 0 as its originating transfer.
            BE.idreposicion_origen = IIf(IsDBNull(drcabspla("trf_origen")), 0, drcabspla("trf_origen"))

            BE.Fecha_Emision = deFechaInicio.EditValue
            BE.Fecha_Vence = deFechaFin.EditValue

            ' Types 5, 8, 12 and 13 ship from the codigo local to local_destino, and types 6, 11
            ' and 14 ship from local_origen to the codigo local; only these two branches set the
            ' *TRF ids used by guides. Types 7 and 10 map local_origen to local_destino, and type
            ' 10 also sets Ubigeo_Torbetor and takes the company from the destination local.
            Select Case cboTipoTransferencia.EditValue
                Case 5, 8, 12, 13
                    BELocalAlmacen = ReposicionesLocal_BL.Obtener_LocalxCodigo(drcabspla("local_destino"))

                    BE.IdAlmacen_Origen = BELocal.IdAlmacen
                    BE.IdAlmacen_Destino = BELocalAlmacen.IdAlmacen
                    ID_AlmacenOrigenTRF = BELocal.IdAlmacen
                    ID_AlmacenDestinoTRF = BELocalAlmacen.IdAlmacen

                Case 6, 11, 14  'CD a CD / TRANSFERENCIA
                    BELocalAlmacen = ReposicionesLocal_BL.Obtener_LocalxCodigo(drcabspla("local_origen"))

                    BE.IdAlmacen_Origen = BELocalAlmacen.IdAlmacen
                    BE.IdAlmacen_Destino = BELocal.IdAlmacen
                    ID_AlmacenOrigenTRF = BELocalAlmacen.IdAlmacen
                    ID_AlmacenDestinoTRF = BELocal.IdAlmacen

                Case 7
                    BELocalAlmacen = ReposicionesLocal_BL.Obtener_LocalxCodigo(drcabspla("local_origen"))
                    BE.IdAlmacen_Origen = BELocalAlmacen.IdAlmacen

                    BELocalAlmacen = ReposicionesLocal_BL.Obtener_LocalxCodigo(drcabspla("local_destino"))
                    BE.IdAlmacen_Destino = BELocalAlmacen.IdAlmacen

                Case 10
                    BELocalAlmacen = ReposicionesLocal_BL.Obtener_LocalxCodigo(drcabspla("local_origen"))
                    BE.IdAlmacen_Origen = BELocalAlmacen.IdAlmacen

                    BELocalAlmacen = ReposicionesLocal_BL.Obtener_LocalxCodigo(drcabspla("local_destino"))
                    BE.IdAlmacen_Destino = BELocalAlmacen.IdAlmacen

                    BE.Ubigeo_Torbetor = "150141"

                    BELocal.IdEmpresa = BELocalAlmacen.IdEmpresa


                Case Else
                    BELocalAlmacen = ReposicionesLocal_BL.Obtener_LocalxCodigo(drcabspla("local_origen"))
                    BE.IdAlmacen_Origen = BELocalAlmacen.IdAlmacen
                    BE.IdAlmacen_Destino = BELocal.IdAlmacen
            End Select

            BE.Codigo_Estado = "01"
            ' An origin warehouse id of 0 puts the header in state "23" instead of "01"; the same
            ' test marks detail lines as already delivered below.
            If BE.IdAlmacen_Origen = 0 Or IsDBNull(BE.IdAlmacen_Origen) Or BE.IdAlmacen_Origen = 0 Then
                BE.Codigo_Estado = "23"
            End If
            BE.IdLocal = BELocal.IdLocal

            BE.Flag_Automatico = "N"
            BE.Usuario_Creacion = ConfigurationManager.AppSettings("usuario_id")
            BE.Usuario_Maquina = Definiciones.Maquina
            BE.Fecha_Creacion = Now()
            BE.IdTipo = cboTipoTransferencia.EditValue
            ' Example: abreviado "T01", txtGlosa "X" and group glosa "5" give "T01 | X | 5"; with
            ' both empty it is just "T01".
            BE.Glosa = BELocal.Abreviado & IIf(txtGlosa.EditValue = "", "", " | " & txtGlosa.EditValue) & IIf(glosa = "", Nothing, " | " & glosa)
            BE.IdEmpresa = BELocal.IdEmpresa

            For Each Msg As Object In cat
                Dim i As Integer = 0
                Dim skus As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection
                ' Per-category scratch table holding one row per distinct SKU.
                Dim Tabla1 As DataTable = New DataTable

                Tabla1.Columns.Add("codigo", GetType(String))
                Tabla1.Columns.Add("categoria", GetType(String))
                Tabla1.Columns.Add("sku", GetType(String))
                Tabla1.Columns.Add("cantidad", GetType(Integer))
                Tabla1.Columns.Add("stock", GetType(Integer))

                Tabla1.AcceptChanges()

                Dim TBDetallesFiltrado() As DataRow
                ' codigo and categoria are inserted without quotes, while local_origen is quoted.
                TBDetallesFiltrado = TB.Select("codigo=" & drcabspla("codigo") & " and categoria =" & Msg & " and local_origen='" & drcabspla("local_origen") & "'")
                For Each dr As DataRow In TBDetallesFiltrado

                    ' The first row of each SKU creates its line with cantidad 0 and that row's
                    ' allocated stock; i counts every matching row, not distinct SKUs.
                    Dim key As String = dr("sku") 'columna por el que desea agrupar
                    If Not (skus.Contains(key)) Then
                        skus.Add(key, key)

                        Dim drt As DataRow
                        drt = Tabla1.NewRow
                        drt("codigo") = dr("codigo")
                        drt("categoria") = dr("categoria")
                        drt("sku") = dr("sku")
                        drt("cantidad") = 0
                        drt("stock") = dr("stock")

                        Tabla1.Rows.Add(drt)
                    End If
                    i = i + 1

                Next

                ' Sums all quantities per SKU. Example: rows for SKU A with 2 and 3 give one line
                ' with cantidad 5 and the stock of the first A row.
                For Each TrDrt As DataRow In Tabla1.Rows
                    TBDetallesFiltrado = TB.Select("codigo=" & drcabspla("codigo") & " and categoria =" & Msg & " and local_origen='" & drcabspla("local_origen") & "'")
                    For Each Row As DataRow In TBDetallesFiltrado
                        If TrDrt("sku") = Row("sku") Then
                            TrDrt("cantidad") = TrDrt("cantidad") + Row("cantidad")
                        End If
                    Next
                Next

                ' A header is written only when the category had rows; Nuevo_Cabecera returns the
                ' new id, and a 0 result skips the details.
                If i > 0 Then cont = Reposiciones_BL.Nuevo_Cabecera(BE)
                If cont <> 0 And i > 0 Then
                    Dim det As Integer = 0
                    Dim lstRepoDet As New List(Of ReposicionesDetalle_BE)

                    For Each drTable1 As Object In Tabla1.Rows
                        BEDet = New ReposicionesDetalle_BE
                        det += 1

                        ' Lines beyond NroItems start a new header with the same BE. Example with
                        ' NroItems 2 and SKUs A to E: H1 gets A and B; C saves that pair, opens H2
                        ' and is written alone as item 1; D joins as item 2; E saves D, opens H3
                        ' and is written as item 1.
                        If det <= NroItems Then
                            BEDet.IdReposicion = cont
                            BEDet.IdItem = det
                            BEDet.Codigo_Producto = drTable1("sku").ToString.ToUpper
                            BEDet.Cantidad = drTable1("cantidad")
                            BEDet.Cantidad_Atendida = drTable1("cantidad")
                            BEDet.Cantidad_Asignada = drTable1("stock")
                            ' Lines of a header whose origin warehouse is 0 count their full
                            ' quantity as delivered; all others start at 0.
                            BEDet.Cantidad_Entregada = IIf(BE.IdAlmacen_Origen = 0 Or IsDBNull(BE.IdAlmacen_Origen) Or BE.IdAlmacen_Origen = 0, drTable1("cantidad"), 0)

                            BEDet.Cantidad_Despachada = 0
                            lstRepoDet.Add(BEDet)
                        Else
                            respuesta = Reposiciones_BL.Nuevo_Detalle(lstRepoDet)
                            cont = Reposiciones_BL.Nuevo_Cabecera(BE)
                            lstRepoDet.Clear()

                            BEDet.IdReposicion = cont
                            BEDet.IdItem = 1
                            BEDet.Codigo_Producto = drTable1("sku").ToString.ToUpper
                            BEDet.Cantidad = drTable1("cantidad")
                            BEDet.Cantidad_Atendida = drTable1("cantidad")
                            BEDet.Cantidad_Asignada = drTable1("stock")

                            BEDet.Cantidad_Entregada = IIf(BE.IdAlmacen_Origen = 0 Or IsDBNull(BE.IdAlmacen_Origen) Or BE.IdAlmacen_Origen = 0, drTable1("cantidad"), 0)


                            BEDet.Cantidad_Despachada = 0
                            lstRepoDet.Add(BEDet)

                            respuesta = Reposiciones_BL.Nuevo_Detalle(lstRepoDet)
                            lstRepoDet.Clear()

                            det = 1

                        End If
                    Next
                    If respuesta Then
                    End If


                    ' Writes the lines still pending after the loop, such as the last partial
                    ' group under NroItems.
                    If lstRepoDet.Count > 0 Then
                        respuesta = Reposiciones_BL.Nuevo_Detalle(lstRepoDet)
                    End If

                    ' Guides use the last header id in cont and every line of Tabla1, so after a
                    ' split the guides reference only the final header.
                    Select Case cboTipoTransferencia.EditValue
                        Case 12
                            tipoTRF = "DEVOLUCIÓN CD - TIENDAS"
                            generarGuias(cont, Tabla1)
                        Case 13
                            tipoTRF = "DEVOLUCIÓN CD MERMA - TIENDAS"
                            generarGuias(cont, Tabla1)
                        Case 14
                            tipoTRF = "REASIGNACIÓN - TIENDAS"
                            generarGuias(cont, Tabla1)
                    End Select

                End If
            Next
        Next
    End Sub


    ''' <summary>
    ''' Builds outbound guides for the positive lines of TBGuias, at most NroItems lines each,
    ''' numbered consecutively from the series' next number. Each guide is paired with an inverse
    ''' inbound movement and either queued or saved directly. Any exception is reported as an alert
    ''' and stops the remaining guides.
    ''' </summary>
    Public Sub generarGuias(idrepo As Integer, TBGuias As DataTable)
        Try
            Dim per As Persona_BE
            Dim docSer As Documento_Serie_BE
            Dim BLPDespacho As Despachos_BL

            Dim secuencia, sec As Integer
            Dim BEDet As Kardex_BE.DetalleBE
            Dim lstKardex As List(Of Kardex_BE.DetalleBE)
            Dim nrobarra As Integer
            Dim k As Integer
            Dim cant_Doc, Cant_Det As Integer
            Dim totalreg, resi As Decimal
            Dim Muestra As Boolean = False
            Dim Existe_Detalle_Cod_Producto As Boolean
            Dim receta As Boolean
            Dim flagGuardarNota As Boolean = False
            Dim gnta As Integer
            Dim nroIngresoInverso As Integer

            Dim Tabla As DataTable
            Dim cont_det As Integer
            Dim dr As DataRow
            Dim paveriguar As New DataTable
            Dim cont_doc As Integer


            BEGuia = New Kardex_BE
            Tabla = New DataTable

            per = New Persona_BE
            BLPDespacho = New Despachos_BL

            docSer = New Documento_Serie_BE

            Cant_Det = NroItems
            per = Persona_BL.Obtener(82605)

            BEGuia.IdPersona = 82605
            BEGuia.idempresa = ConfigurationManager.AppSettings("idempresa")
            BEGuia.Direccion_entrega = "AV. EJEMPLO 123 - URB. MODELO - DISTRITO EJEMPLO"
            BEGuia.Nombre = per.Persona

            BEGuia.Codigo_Moneda = "01"
            BEGuia.Codigo_Estado = "09"
            BEGuia.Codigo_Documento = "005"

            ' The series is looked up for the origin warehouse of the header Procesar last filled
            ' in BE, and the first guide takes the current number plus one.
            docSer = Documento_Serie_BL.traerSerieElectronica("005", BE.IdAlmacen_Origen, ConfigurationManager.AppSettings("idempresa"))

            BEGuia.Numero_Serie = docSer.NumeroSerie
            BEGuia.Numero_Documento = docSer.NumeroActual + 1


            BEGuia.IdMovimiento = 17

            BEGuia.Tipo_Persona = 1
            BEGuia.Flag_consignacion = "N"

            BEGuia.IdAlmacen = ID_AlmacenOrigenTRF


            BEGuia.Fecha = Now()
            BEGuia.Fecha_traslado = Now
            BEGuia.Idtransaccion = 0
            BEGuia.Codigo_Transportista = 0
            BEGuia.idreposicion = idrepo

            BEGuia.Tipo_Cambio_Almacen = ConfigurationManager.AppSettings("tipo_cambio")
            BEGuia.idlocal = 0
            BEGuia.Idsucursal_referencia = 0
            BEGuia.Glosa = "Transf. Nro: " & idrepo & " - " & tipoTRF

            BEGuia.Modo_impresion = 1
            BEGuia.Idalmacen_destino = ID_AlmacenDestinoTRF
            BEGuia.Idsucursal_referencia = 0
            BEGuia.Flag_Electronico = "S"
            BEGuia.PREFIJO_SERIE = "T"

            cont_det = 0
            cont_doc = 0
            lstKardex = New List(Of Kardex_BE.DetalleBE)
            nrobarra = 0
            Dim muestra2 As Boolean = False
            Tabla = New DataTable
            Dim obteneridGuia As New Integer
            Dim resultado As DataTable


            ' If buscaDocumento finds an existing document for this guide's number, a warning is
            ' shown and no guide is created.
            Tabla = Kardex_BL.buscaDocumento(BEGuia)
            If Not IsNothing(Tabla) Then
                If Tabla.Rows.Count > 0 Then
                    AlertControl1.Show(Me, "Advertencia", "Documento repetido en : " & vbCrLf & "Almacén: " & Tabla.Rows(0).Item("almacen") & vbCrLf & Tabla.Rows(0).Item("fecha") & vbCrLf & Tabla.Rows(0).Item("documento"), "", My.Resources.warning)
                    Exit Sub
                End If
            End If

            Dim canti As Integer = 0
            ' canti is the number of positive lines, used below to close the final, possibly
            ' partial, guide.
            For Each dr In TBGuias.Select("cantidad>0")
                canti = canti + 1
            Next

            ' The rows come from the lines Procesar built for the current codigo, origin and
            ' category, so only their positive quantities are listed. Lines are cut into guides of Cant_Det each.
            ' With Cant_Det = 3 and 7 rows, that gives guides of 3, 3 and 1 line, numbered N, N+1,
            ' N+2.
            For Each dr In TBGuias.Select("cantidad>0")
                nrobarra += 1

                BEDet = New Kardex_BE.DetalleBE
                cont_det = cont_det + 1

                BEDet.Secuencia = cont_det
                BEDet.Codigo_Producto = dr.Item("sku")
                BEDet.Cantidad = dr.Item("cantidad")
                BEDet.Porc_descuento = 0
                BEDet.Precio_Unitario = 0
                BEDet.Costo_Movimiento = 0
                BEDet.Costo_MovimientoD = 0
                BEDet.Valor_manual = "N"
                BEDet.Codigo_UniMed = "01"
                BEDet.Partida = ""
                BEDet.IdOrden = 0
                BEDet.Cantidad_Atendida_Orden_Compra = 0
                BEDet.IdRequerimiento = 0
                BEDet.Cantidad_Atendida_Requerimiento = 0
                BEDet.Flag_inafecto = "N"
                BEDet.Glosa_detalle = ""
                lstKardex.Add(BEDet)

                ' A guide is closed when it reaches Cant_Det lines or when the last positive line
                ' is reached.
                If cont_det = Cant_Det Or nrobarra = canti Then
                    cont_doc = cont_doc + 1
                    BEGuia.Detalles = lstKardex

                    ' Must follow the Detalles assignment, since the inbound movement copies the
                    ' guide's lines.
                    Call movimientoInverso()
                    BEGuia.NroSecuencia = cont_doc
                    BEMovInverso.NroSecuencia = cont_doc
                    BEGuia.IDECOMMERCE = "1"
                    BEMovInverso.IDECOMMERCE = "1"
                    BEGuia.IDORDER = BEGuia.idreposicion
                    BEMovInverso.IDORDER = BEGuia.idreposicion


                    BEGuia.MaquinaCreacion = Definiciones.Maquina()
                    BEGuia.UsuarioCreacion = ConfigurationManager.AppSettings("usuario_id")

                    BEMovInverso.MaquinaCreacion = Definiciones.Maquina()
                    BEMovInverso.UsuarioCreacion = ConfigurationManager.AppSettings("usuario_id")

                    ' In queued mode both entities go to their queues with the key
                    ' "idreposicion,cont_doc", and the transfer state is set to "06". The flag is
                    ' raised only for the send and lowered in Finally even when a send fails; the
                    ' alert goes through Invoke because this runs on the worker thread.
                    If ConfigurationManager.AppSettings("FLAG_DOC_ASINCRONO") = "1" Then

                        General.MQ_EstadoBarridoColasLocales = True
                        Try
                            Dim objEnvioMQ As New EnviarColaMQ
                            objEnvioMQ.sendQueue("guias_slx" & General.PrefijoColas, BEGuia, BEGuia.idreposicion & "," & cont_doc, General.ConexionMQ, General.ConexionMQSQLlOCAL, Definiciones.Maquina)
                            objEnvioMQ.sendQueue("parte_entrada_slx" & General.PrefijoColas, BEMovInverso, BEGuia.idreposicion & "," & cont_doc, General.ConexionMQ, General.ConexionMQSQLlOCAL, Definiciones.Maquina)

                            flagGuardarNota = Reposiciones_BL.ActualizaEstadoEnvioCola(BEGuia.idreposicion, "06")


                            Me.Invoke(New MethodInvoker(Sub() AlertControl1.Show(Me, "Éxito", "Se envio la transferencia para ser procesada", "", My.Resources.ok)))
                        Finally
                            General.MQ_EstadoBarridoColasLocales = False
                        End Try

                    Else
                        flagGuardarNota = False
                        ' Direct mode saves the guide and its inbound counterpart in one call.
                        nroIngresoInverso = Kardex_BL.Nuevo(BEGuia, BEMovInverso, Nothing, Nothing, Nothing)
                    End If

                    ' Each closed guide takes the next document number; starting a new list leaves
                    ' the list already assigned to BEGuia.Detalles untouched.
                    BEGuia.Numero_Documento = BEGuia.Numero_Documento + 1

                    cont_det = 0
                    lstKardex = New List(Of Kardex_BE.DetalleBE)

                End If
            Next


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' Builds the inbound counterpart of the current guide for the destination warehouse, with
    ''' document number and series 0. It copies each guide line, renumbering sequences from 1, and
    ''' keeps the same product, unit and cost.
    ''' </summary>
    Public Sub movimientoInverso()

        Dim dk As New Documento_BE
        BEMovInverso = New Kardex_BE

        BEMovInverso.IdAlmacen = ID_AlmacenDestinoTRF
        BEMovInverso.Idalmacen_destino = ID_AlmacenDestinoTRF
        BEMovInverso.Codigo_Estado = "09"
        BEMovInverso.idempresa = ConfigurationManager.AppSettings("idempresa")
        BEMovInverso.Numero_Documento = 0
        BEMovInverso.Numero_Serie = 0

        BEMovInverso.IdAuditoria = 0
        BEMovInverso.Codigo_Documento = "007"
        BEMovInverso.Fecha = Now()

        BEMovInverso.Tipo_Cambio_Almacen = ConfigurationManager.AppSettings("tipo_cambio")
        BEMovInverso.Tipo_Persona = 1

        BEMovInverso.IdPersona = 82605
        BEMovInverso.Nombre = ""
        BEMovInverso.Glosa = "INGRESO AUTOMATICO | ALM. : PRUEBAS TRFs"
        BEMovInverso.IdMovimiento = 5

        BEMovInverso.Direccion_entrega = ""
        BEMovInverso.Codigo_Moneda = "01"

        BEMovInverso.Codigo_Documento_Factura = ""
        BEMovInverso.Numero_Documento_Factura = ""

        BEMovInverso.Codigo_Transportista = 0

        BEMovInverso.Fecha_traslado = Now()
        BEMovInverso.idalmacen_origen = ID_AlmacenOrigenTRF

        Dim cont As Integer = 0
        Dim detalle As New Kardex_BE.DetalleBE
        Dim dt As New List(Of Kardex_BE.DetalleBE)
        Dim Cant As Decimal
        For Each detalle In BEGuia.Detalles

            Dim q As New Kardex_BE.DetalleBE
            cont = cont + 1

            Cant = Nothing

            Cant = detalle.Cantidad

            q.Secuencia = cont
            q.Codigo_Producto = detalle.Codigo_Producto
            ' "n4" renders the quantity as text with four decimals before it is converted back on
            ' assignment; for example, 3 becomes "3.0000" when the culture uses a period.
            q.Cantidad = Format(Cant, "n4")
            q.Precio_Unitario = detalle.Precio_Unitario
            q.Valor_manual = "N"
            q.Costo_Movimiento = detalle.Costo_Movimiento
            q.Costo_MovimientoD = detalle.Costo_MovimientoD

            q.Codigo_UniMed = detalle.Codigo_UniMed
            q.Precio_venta = 0
            q.Idmaquinaria = 0
            q.IdOrden = 0
            q.Partida = ""
            q.Cantidad_Atendida_Orden_Compra = 0
            q.IdRequerimiento = 0
            q.Cantidad_Atendida_Requerimiento = 0

            dt.Add(q)
        Next

        BEMovInverso.Detalles = dt
    End Sub

    Sub serie()
    End Sub

    ''' <summary>
    ''' Allocates distribution-centre stock to the imported rows: for each distinct SKU it hands out
    ''' the available quantity in row order, filling rows fully until the stock runs out. Example:
    ''' stock 10 and rows of 4, 8 and 3 give 4, 6 and 0.
    ''' </summary>
    Sub verificar_stock()
        Dim Categ As Integer

        Dim Tabla2 As DataTable
        Dim Tabla As DataTable = New DataTable

        Dim cont2 As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection

        Dim stock As Decimal


        idalmacen_CD = Varios_BL.sysParametroNet("ALMACEN CENTRO DE DISTRIBUCION")

        Tabla = Almacen_BL.consultarStockPorAlmacen(idalmacen_CD)

        Tabla2 = PivotGridControl1.DataSource
        ' Adds the columns to the pivot's own data table, which becomes TB at the end.
        Tabla2.Columns.Add("stock", GetType(Integer))
        Tabla2.Columns.Add("categoria")
        Tabla2.AcceptChanges()


        Try
            For Each dr As DataRow In Tabla2.Rows
                Dim key As String = dr("sku") 'columna por el que desea agrupar
                If Not (cont2.Contains(key)) Then
                    cont2.Add(key, key)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
        End Try

        For Each key As Object In cont2
            stock = Nothing
            Dim drTablaST() As DataRow
            ' The stock table is filtered by product code; no match leaves stock at 0, so every
            ' row of that SKU gets 0.
            drTablaST = Tabla.Select("codigo_producto='" & key & "'")

            For Each drTabla1 As DataRow In drTablaST
                ' With several matching rows, the last one's quantity is used.
                stock = drTabla1("cantidad") 'stock total de un producto

            Next

            Dim drTablaST2() As DataRow
            drTablaST2 = Tabla2.Select("sku='" & key & "'")
            For Each drTabla2 As DataRow In drTablaST2

                If stock <= 0 Then
                    drTabla2("stock") = 0
                ElseIf drTabla2("cantidad") > stock Then
                    drTabla2("stock") = stock
                    stock = 0
                Else
                    drTabla2("stock") = drTabla2("cantidad")
                    stock = stock - drTabla2("cantidad")

                End If
            Next
        Next

        For Each dr As Object In Tabla2.Rows
            ' categoria is idcategoria written as text, which Procesar uses to split details by
            ' category.
            Categ = dr("idcategoria")
            dr("categoria") = Categ
        Next

        TB = Nothing
        ' TB now refers to the same table the pivot is bound to, including the allocated stock.
        TB = Tabla2
    End Sub

    Private Sub rgTipo_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnPlantilla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlantilla.ItemClick
        Dim fileName As String

        ' An empty table whose column headings form the import layout is exported to a fixed
        ' folder, created if missing, and the file is then opened.
        Dim Tabla As DataTable = New DataTable

        Tabla.Columns.Add("Local Origen", GetType(String))
        Tabla.Columns.Add("Local Destino", GetType(String))
        Tabla.Columns.Add("sku", GetType(String))
        Tabla.Columns.Add("cantidad", GetType(Integer))

        Tabla.Columns.Add("caja", GetType(Integer))
        Tabla.Columns.Add("trf. origen", GetType(Integer))

        GridControl1.DataSource = Tabla

        If Not IO.Directory.Exists("C:\Torberio-ERP\TRF") Then IO.Directory.CreateDirectory("C:\Torberio-ERP\TRF")

        fileName = ("C:\Torberio-ERP\TRF\Plantilla_Transferencias.xlsx")


        GridView1.ExportToXlsx(fileName)


        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(fileName)

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim fileName As String

        GridControl1.DataSource = Nothing
        ' Rebinding the grid to TB exports the current data; the file name is the temp file's name
        ' plus a suffix, so a separate file is written.
        GridControl1.DataSource = TB

        fileName = My.Computer.FileSystem.GetTempFileName & "_Plantilla_Transferencias.xlsx"


        GridView1.ExportToXlsx(fileName)


        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(fileName)
    End Sub

    Sub MensajeFinal()
        Dim mnj As New MensajeSimple
        mnj.Titulo = "Procesar Transferencias"
        mnj.Mensaje = "Se ha realizado el proceso de transferencias con éxito"
        mnj.ShowDialog()
        Exit Sub
    End Sub


    Private Sub cboTipoTransferencia_EditValueChanged(sender As Object, e As EventArgs) Handles cboTipoTransferencia.EditValueChanged

        ' Each type sets the origin/destination labels, either the principal warehouse from local
        ' "999" or a dynamic one, and resets box splitting to "N"; type 4 also disables box
        ' splitting.
        If cboTipoTransferencia.EditValue = 3 Then 'CD REGULARES A TIENDA
            txtAlmacenOrigen.EditValue = Almacen_Principal_RepoLocal.Almacen
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If
        If cboTipoTransferencia.EditValue = 4 Then ' TIENDAS - TIENDAS
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = False
            rgCaja.EditValue = "N"
        End If
        If cboTipoTransferencia.EditValue = 5 Then
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = Almacen_Principal_RepoLocal.Almacen
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If
        If cboTipoTransferencia.EditValue = 8 Then
            txtAlmacenOrigen.EditValue = Almacen_Principal_RepoLocal.Almacen
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If
        If cboTipoTransferencia.EditValue = 12 Then
            txtAlmacenOrigen.EditValue = Almacen_Principal_RepoLocal.Almacen
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If
        If cboTipoTransferencia.EditValue = 13 Then
            txtAlmacenOrigen.EditValue = Almacen_Principal_RepoLocal.Almacen
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If
        If cboTipoTransferencia.EditValue = 6 Then ' TRANSFERENCIA CD CON ORIGEN DINAMICO
            Dim f As New TipoReasignacion

            f.ShowDialog()
            ' For types 6 and 14, Flag_Varios changes only when the dialog returns Tag 1;
            ' otherwise the previous value stays.
            If f.Tag = 1 Then
                Flag_Varios = f.Flag_Varios
            End If
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If
        If cboTipoTransferencia.EditValue = 14 Then ' TRANSFERENCIA CD CON ORIGEN DINAMICO
            Dim f As New TipoReasignacion

            f.ShowDialog()
            If f.Tag = 1 Then
                Flag_Varios = f.Flag_Varios
            End If
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If
        If cboTipoTransferencia.EditValue = 7 Then ' TRANSFERENCIA TIENDA
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If

        If cboTipoTransferencia.EditValue = 10 Then 'TRANSFERENCIA DE MERCADERIA
            txtAlmacenOrigen.EditValue = Almacen_Principal_RepoLocal.Almacen
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
            rgCaja.Enabled = True
            rgCaja.EditValue = "N"
        End If

        ' Applied for every type: the expiry date and NroItems come from the selected row's
        ' dias_vencimiento and NRO_ITEMS columns.
        deFechaFin.EditValue = Now.AddDays(cboTipoTransferencia.GetColumnValue("dias_vencimiento"))
        NroItems = cboTipoTransferencia.GetColumnValue("NRO_ITEMS")
    End Sub

End Class
