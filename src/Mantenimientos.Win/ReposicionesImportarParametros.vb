' Lets the user import a table of automatic transfer parameters and replace the stored parameters
' with it. The user can also export an empty template and load or save pivot layouts. Importar
' fills the shared table TB and shows it in GridControl2. btnProcesar checks that TB has rows,
' asks for confirmation, disables the buttons and starts BackgroundWorker1, whose DoWork runs
' Procesar off the UI thread. RunWorkerCompleted then re-enables the buttons, reports the error or
' the success and closes the form. CargaPlantillas, Mensajebtn and GuardaPlantilla list, apply and
' store PivotGridControl1 layouts as XML text through BLPlantillas.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraNavBar

Public Class ReposicionesImportarParametros
    Dim BE_PtoVta As New Parametro_Punto_Venta_BE
    Dim BEAlm As New Almacen_POS_BE
    Dim fechaIni, fechaFin As Date
    ''' <summary>
    ''' Holds the imported rows: Importar replaces it and Procesar reads it on the worker thread. It
    ''' starts as an empty table, so the row-count check in btnProcesar fails until an import
    ''' succeeds.
    ''' </summary>
    Dim TB As New DataTable
    Dim Filtro, Almacen, msg_error As String
    Dim Flag_Logistica As Boolean
    Dim BLPlantillas As New PlantillaERP_BL
    Public Property flag_interfaz As String
    ''' <summary>
    ''' A single instance reused for every row in Procesar; each field is overwritten per row and
    ''' IdParametro_Auto is reset to 0 before each insert.
    ''' </summary>
    Dim BE As New ReposicionesParametrosAuto_BE
    Dim BEDet As New ReposicionesDetalle_BE
    ''' <summary>
    ''' Overwritten for each row by the lookup of that row's local code, so it only ever holds the
    ''' last local processed.
    ''' </summary>
    Dim BELocal As New ReposicionesLocal_BE
    Dim TBLocal As New DataTable
    Private Property rgFiltro

#Region "Métodos"

    ''' <summary>
    ''' While the worker runs, answering Yes calls CancelAsync and lets the close go ahead; No or
    ''' Cancel set e.Cancel so the form stays open. When the worker is idle the form closes without
    ''' asking.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Call Importar()
    End Sub

   
    ''' <summary>
    ''' Only grand-total headers are changed: the default text "Grand Total" becomes "TOTAL  ", and
    ''' any other grand-total text keeps its value after that prefix, e.g. "Stock" becomes "TOTAL
    ''' Stock".
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(ByVal sender As System.Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs) Handles PivotGridControl1.FieldValueDisplayText
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            e.DisplayText = "TOTAL  " & IIf(e.DisplayText = "Grand Total", "", e.DisplayText)
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Call Procesar()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after Procesar ends. An exception thrown there arrives in e.Error,
    ''' e.g. "2 fila(s) no se pudieron registrar", and is shown instead of the success messages. The
    ''' form closes in both cases, after MensajeFinal's modal dialog is dismissed.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnPlantilla.Enabled = True
        btnProcesar.Enabled = True
        btnImportar.Enabled = True
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Consulte a Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If Not Me.IsDisposed Then AlertControl1.Show(Me, "Éxito", "El proceso de transferencia ha finalizado satisfactoriamente", My.Resources.ok)
            Call MensajeFinal()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets both dates to the current moment, fills the transfer-type combo, defaults rgTipo to
    ''' "M", then builds the template list in the nav bar.
    ''' </summary>
    Sub CargarDatos()

        Me.deFechaInicio.EditValue = Now
        Me.deFechaFin.EditValue = Now

        Me.cboTipoTransferencia.Properties.DataSource = Reposiciones_BL.Lista_CB_Tipo_Transferencias()

        Me.cboTipoTransferencia.ForeColor = Color.Black


        Me.rgTipo.EditValue = "M"

        'Validamos los perfiles del usuario
        validaUsuario()

        CargaPlantillas()
    End Sub

    ''' <summary>
    ''' The ImportarParametros dialog marks an accepted import by setting Tag to "1"; only then is
    ''' TB replaced by its Tabla and bound to GridControl2. If the dialog is closed any other way,
    ''' the previous TB stays in place.
    ''' </summary>
    Sub Importar()
        Dim MF As New ImportarParametros
        MF.ShowDialog()
        If MF.Tag = "1" Then
            TB = Nothing
            TB = MF.Tabla
            GridControl2.DataSource = TB
            GridView2.BestFitColumns()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Opens the template list for the pivot layout type with every template visible, and rebuilds
    ''' the nav list when that dialog returns OK.
    ''' </summary>
    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim mg = New PlantillaXML_Lista
        mg.VerTodos = True
        mg.IDTipo = eTipoConsulta.w_pivot_logistico
        If mg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub
    ''' <summary>
    ''' Clears and rebuilds NavLista2 from the stored templates, one item per row. Items are named
    ''' navVista_1, navVista_2 and so on, since the loop counts from 1 and reads row i - 1. Each
    ''' item's Tag keeps idplantilla for Mensajebtn. A failure is shown as an alert instead of
    ''' thrown, which can leave the list empty.
    ''' </summary>
    Sub CargaPlantillas()

        Dim nTb As New DataTable

        Try

            NavLista2.ItemLinks.Clear()

            nTb = BLPlantillas.Lista(eTipoConsulta.w_pivot_logistico, True)
            For i As Integer = 1 To nTb.Rows.Count
                Dim ni As New DevExpress.XtraNavBar.NavBarItem
                ni.Caption = " - " & nTb.Rows(i - 1)("plantilla")
                ni.Tag = nTb.Rows(i - 1)("idplantilla")
                ni.Name = "navVista_" & i
                AddHandler ni.LinkClicked, AddressOf Mensajebtn
                NavLista2.ItemLinks.Add(ni)
            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Shared click handler for every template item. It reads the template id from the clicked
    ''' item's Tag, restores the pivot layout from the XML that ObtenerArchivo returns and refreshes
    ''' the data. It then uses the item caption, including its " - " prefix, as the form title.
    ''' </summary>
    Sub Mensajebtn(sender As Object, e As NavBarLinkEventArgs)
        Try
            Dim k As Integer = CInt(CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag)
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(k))
            PivotGridControl1.RefreshData()
            Me.Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' A new template starts with IDPlantilla 0 and the pivot layout type, and the edit dialog
    ''' fills in the rest. On OK the layout is written to a randomly named temp .xml file so that it
    ''' can be read back as text into Archivo. That file is deleted before Agregar stores the
    ''' template.
    ''' </summary>
    Sub GuardaPlantilla()
        Dim PBE As New PlantillaERP_BE
        Try
            PBE.IDPlantilla = 0
            PBE.IDTipo = eTipoConsulta.w_pivot_logistico
            Dim ed As New PlantillaXML_Edit
            ed.BEPlantillaXML = PBE
            If ed.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim fi As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & ".xml"
                PivotGridControl1.SaveLayoutToXml(fi)
                PBE.Archivo = System.IO.File.ReadAllText(fi)
                System.IO.File.Delete(fi)
                If BLPlantillas.Agregar(PBE) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        Call GuardaPlantilla()
    End Sub

    Sub validaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Processing needs at least one imported row. It starts only when the confirmation dialog sets
    ''' Tag to "1" and Respuesta to True. The buttons stay disabled until RunWorkerCompleted, so TB
    ''' cannot be replaced and the worker cannot be started twice while it runs.
    ''' </summary>
    Private Sub btnProcesar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesar.ItemClick
        If TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Error", "Deben existir datos en la tabla", My.Resources.problema)
            Exit Sub
        End If
        Dim mensaje As New Mensaje_Confirmacion
        mensaje.Titulo = "Procesar Parámetros Transferencias Automáticas"
        mensaje.Mensaje = "¿Esta seguro que desea procesar?"
        mensaje.ShowDialog()
        If mensaje.Tag = "1" Then
            If mensaje.Respuesta = True Then
                beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnPlantilla.Enabled = False
                btnProcesar.Enabled = False
                btnImportar.Enabled = False
                Me.BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes all existing automatic parameters first and aborts before any insert if that fails.
    ''' Failed inserts are counted rather than thrown, so good rows stay saved. For example, 10 rows
    ''' with 2 failed inserts leave 8 saved and end in one exception for the completion handler.
    ''' </summary>
    Sub Procesar()
        Dim msgError As Integer
        Dim RC As Boolean
        Dim RActualizaLocales As Boolean

        RC = Reposiciones_BL.EliminarParametrosAuto()
        If Not RC Then Throw New ApplicationException("No se pudieron eliminar los parámetros anteriores")
        msgError = 0

        ' Each row must have the columns local, sku, metodo, min, max and observaciones, the same
        ' names as the exported template; a null observaciones is stored as an empty string.
        For Each x In TB.Rows
            BE.IdParametro_Auto = 0
            BE.Codigo = x("local")
            BE.Codigo_Producto = x("sku")
            BE.Metodo = x("metodo")
            BE.Min = x("min")
            BE.Max = x("max")
            BE.Observaciones = IIf(IsDBNull(x("observaciones")), "", x("observaciones"))
            ' Turns the row's local code into the IdLocal that the insert needs.
            BELocal = ReposicionesLocal_BL.Obtener_LocalxCodigo(x("local"))
            BE.IdLocal = BELocal.IdLocal
            RActualizaLocales = Reposiciones_BL.Nuevo_Parametro_Auto(BE)
            If Not RActualizaLocales Then msgError += 1
        Next
        If msgError > 0 Then Throw New ApplicationException(msgError & " fila(s) no se pudieron registrar")
    End Sub

    Private Sub rgTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgTipo.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Transfer types 3 to 6 set fixed origin and destination warehouse labels and force rgTipo
    ''' back to "M"; for example, 5 sets dynamic to main. Any other value leaves the fields as they
    ''' were.
    ''' </summary>
    Private Sub cboTipoTransferencia_EditValueChanged(sender As Object, e As EventArgs) Handles cboTipoTransferencia.EditValueChanged
        If cboTipoTransferencia.EditValue = 3 Then
            txtAlmacenOrigen.EditValue = "ALMACEN PRINCIPAL"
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
            txtAlmacenDestino.EditValue = "ALMACEN PRINCIPAL"
            rgTipo.EditValue = "M"
        End If
        If cboTipoTransferencia.EditValue = 6 Then
            txtAlmacenOrigen.EditValue = "ALMACEN DINÁMICO"
            txtAlmacenDestino.EditValue = "ALMACEN DINÁMICO"
            rgTipo.EditValue = "M"
        End If
    End Sub

    ''' <summary>
    ''' Builds an empty table with the import column names and types and binds it to GridControl1.
    ''' GridView1 is then exported to a fixed .xls path, creating the folder first if it is missing.
    ''' Process.Start opens the file with the program that handles .xls files.
    ''' </summary>
    Private Sub btnPlantilla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlantilla.ItemClick
        Dim tb As New DataTable
        tb.Columns.Add("sku", GetType(System.String))
        tb.Columns.Add("local", GetType(System.String))
        tb.Columns.Add("metodo", GetType(System.Int32))
        tb.Columns.Add("min", GetType(System.String))
        tb.Columns.Add("max", GetType(System.String))
        tb.Columns.Add("observaciones", GetType(System.String))
        GridControl1.DataSource = tb
        Dim folderPath As String

        If Not System.IO.Directory.Exists("C:\Torberio-ERP\TRF") Then
            System.IO.Directory.CreateDirectory("C:\Torberio-ERP\TRF")
        End If
        folderPath = "C:\Torberio-ERP\TRF\Plantilla_Parametros_TRF.xls"
        GridView1.ExportToXls(folderPath)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(folderPath)
    End Sub

    ''' <summary>
    ''' Modal success dialog. Because RunWorkerCompleted calls it before Me.Close, the form stays
    ''' open until the user dismisses it.
    ''' </summary>
    Sub MensajeFinal()
        Dim MF As New MensajeSimple
        MF.Titulo = "Procesar Parámetros de Transferencias"
        MF.Mensaje = "Se ha realizado el proceso de importar parámetros de transferencias con éxito"
        MF.ShowDialog()


    End Sub


End Class
