' Loads wholesale sales rows into a pivot grid, filtered by a date range, a salesperson and a
' zone, and lets the user export the grid and save or restore its layouts as XML templates. A
' refresh disables the inputs and starts the background worker, which builds an SQL filter
' fragment and runs the query. The completion handler then shows any error, or adds a combined
' ubigeo column and binds the result. The fields TB and msg_error carry the query result and error
' from the worker thread to the completion handler. The template list is rebuilt from the business
' layer after each save and after the template dialog returns OK.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Export
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils.Menu
Imports TelviZo.BusinessEntities

Public Class AnalisisMayorista
    ''' <summary>
    ''' TB and msg_error are written on the worker thread and read after completion. msg_error
    ''' starts as Nothing, which VB compares equal to "", so it reads as "no error".
    ''' </summary>
    Dim TB As New DataTable, msg_error As String
    Dim BL As New Pedidos_BL
    Dim BLPlantillas As New PlantillaERP_BL
    ''' <summary>
    ''' Rebuilt from scratch on each query; only its clauses reach VerReporteMayorista, never the
    ''' raw editor text.
    ''' </summary>
    Dim filtro As String = ""
    Dim TBVendedor As New DataTable, TBZona As New DataTable
    Dim filaVendedor, filaZona As DataRow
    Sub New()
        InitializeComponent()
    End Sub

    Sub inicio()
        ' The default range runs from the first of the current month to today.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        CargaPlantillas()

        TBVendedor = BL.listarTodosVendedoresMayorista()
        TBZona = Zonas_Comercial_BL.Listar_Todos("")

        ' Appends a "select all" row with id 99999 to the end of each lookup. Columns 0 and 1 are
        ' taken as id and caption. actualizar_inicio recognises this row by its caption, so the
        ' caption strings must match there.
        filaVendedor = TBVendedor.NewRow()
        filaVendedor(0) = 99999
        filaVendedor(1) = "TODOS VENDEDORES MAYORISTAS"
        TBVendedor.Rows.Add(filaVendedor)

        filaZona = TBZona.NewRow()
        filaZona(0) = 99999
        filaZona(1) = "TODAS LAS ZONAS"
        TBZona.Rows.Add(filaZona)

        cbVendedor.Properties.DataSource = TBVendedor
        cbZona.Properties.DataSource = TBZona

    End Sub

    Sub exportar()
        ' GetTempFileName creates an empty temp file. The workbook goes to a separate path formed
        ' by appending a suffix, so that empty file is left behind.
        Dim s As String = My.Computer.FileSystem.GetTempFileName + "_AnalisisMayorista.xlsx"
        Dim options As New XlsxExportOptionsEx()
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG


        PivotGridControl1.ExportToXlsx(s, options)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the workbook with the program associated with .xlsx.
        System.Diagnostics.Process.Start(s)

    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        ' The inputs are disabled first so a new query cannot be started while the worker is still
        ' busy, which BackgroundWorker would reject.
        hiloDatos.RunWorkerAsync()
    End Sub


    Sub bloqueaBotones(ByVal sw As Boolean)
        ' Only direct children of GroupControl1 are toggled; editors nested deeper keep their
        ' state.
        For Each c In Me.GroupControl1.Controls
            If TypeOf c Is DevExpress.XtraEditors.LookUpEdit Or
                TypeOf c Is DevExpress.XtraEditors.SimpleButton Or
                TypeOf c Is DevExpress.XtraEditors.DateEdit Or
                TypeOf c Is DevExpress.XtraEditors.SpinEdit Or
                TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                c.enabled = sw
            End If
            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If
        Next

        For Each c In Me.BarManager1.Items
            If TypeOf c Is DevExpress.XtraBars.BarLargeButtonItem Then

                ' Bar buttons with a non-empty Tag are skipped and stay enabled during a query. A
                ' Nothing Tag compares equal to "", so untagged buttons are toggled.
                If c.tag = "" Then
                    c.enabled = sw
                End If
            End If
        Next
    End Sub


    Sub actualizar_inicio()
        Try
            filtro = ""
            ' For salesperson 12 this appends " and b.idvendedor = 12 ". The aliases b and f must
            ' exist in the query built by VerReporteMayorista. Choosing the "all" row adds no
            ' clause.
            If cbVendedor.EditValue <> Nothing And Not cbVendedor.Text = "TODOS VENDEDORES MAYORISTAS" Then
                filtro &= " and b.idvendedor = " & CInt(cbVendedor.EditValue) & " "
            End If

            If cbZona.EditValue <> Nothing And Not cbZona.Text = "TODAS LAS ZONAS" Then
                filtro &= " and f.idzona = " & CInt(cbZona.EditValue) & " "
            End If

            ' Runs on the worker thread and reads the date editors from there.
            TB = BL.VerReporteMayorista(deFechaInicio.EditValue, deFechaFin.EditValue, filtro)
        Catch ex As Exception
            ' The exception is stored rather than rethrown so the completion handler can report it
            ' on the UI thread.
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' On error the grid is not rebound and keeps the previous result. msg_error is cleared so
        ' the next run starts clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else


            ' Fills the derived column in place. For example, codigo_ubigeo "0101" and distrito
            ' "CENTRO" give "0101 - CENTRO". The result must already contain an ubigeo column.
            For Each rr As DataRow In TB.Rows
                rr("ubigeo") = rr("codigo_ubigeo") & " - " & rr("distrito")
            Next
            Me.PivotGridControl1.DataSource = TB
            ' Resizes the columns to fit the newly bound data.
            Me.PivotGridControl1.BestFit()

        End If

    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub


    ''' <summary>
    ''' DoWork runs on a pool thread, and RunWorkerCompleted runs back on the UI thread. Only
    ''' actualizar_fin touches the grid.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnVerReporteMayorista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerReporteMayorista.ItemClick
        Dim f As New ReporteMayorista()
        f.ShowDialog()
    End Sub

    Public Sub CargaPlantillas()
        Dim TBPlantillas As New DataTable
        Try
            ' agregar Items
            ' Eliminar los items del grupo
            NavLista2.ItemLinks.Clear()
            ' The links are cleared first, so repeated calls after a save do not duplicate items.
            TBPlantillas = BLPlantillas.Lista(Definiciones.eTipoConsulta.PlantillasERP, True)
            ' The loop index is 1-based. It is shifted down by one for the row index and used
            ' as-is in the item name, so the second row becomes navVista_2.
            For plantilla As Integer = 1 To TBPlantillas.Rows.Count
                Dim navbtn As New DevExpress.XtraNavBar.NavBarItem()
                navbtn.Caption = " - " & TBPlantillas.Rows(plantilla - 1)("plantilla")
                navbtn.Tag = TBPlantillas.Rows(plantilla - 1)("idplantilla")
                navbtn.Name = "navVista_" & plantilla
                ' Every item shares one handler; Mensajebtn tells them apart by the idplantilla
                ' stored in Tag.
                AddHandler navbtn.LinkClicked, AddressOf Mensajebtn

                NavLista2.ItemLinks.Add(navbtn)
            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub GuardaPlantilla()
        Dim BE As New PlantillaERP_BE

        Try
            ' An id of 0, passed to Agregar, marks the template as a new record.
            BE.IDPlantilla = 0
            BE.IDTipo = Definiciones.eTipoConsulta.PlantillasERP
            Dim f As New PlantillaXML_Edit
            f.BEPlantillaXML = BE
            If f.ShowDialog = DialogResult.OK Then
                ' The layout is written to a temporary .xml path and read back as text. Both that
                ' file and the empty file from GetTempFileName are then deleted.
                Dim t As String = My.Computer.FileSystem.GetTempFileName
                Dim s As String = t & ".xml"
                PivotGridControl1.SaveLayoutToXml(s)
                BE.Archivo = IO.File.ReadAllText(s)
                IO.File.Delete(s)
                IO.File.Delete(t)
                If BLPlantillas.Agregar(BE) = True Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    ' Reloads the list so the new template appears at once.
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If


            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Private Sub AnalisisMayorista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub


    Public Sub Mensajebtn(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            ' Tag holds the idplantilla assigned in CargaPlantillas.
            Dim idplantilla As Integer = CInt(DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Tag)

            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(idplantilla))
            ' Refreshing after the restore recalculates the data under the new field arrangement.
            PivotGridControl1.RefreshData()
            ' The caption keeps the " - " prefix added when the item was built.
            Me.Text = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' Row totals and grand totals follow the checkbox, while totals for single values stay off
        ' in both states.
        If Me.CheckEdit1.Checked Then
            Me.PivotGridControl1.OptionsView.ShowRowTotals = True
            Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            Me.PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False

        Else
            Me.PivotGridControl1.OptionsView.ShowRowTotals = False
            Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            Me.PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False


        End If
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim f As New PlantillaXML_Lista
        f.VerTodos = True
        f.IDTipo = Definiciones.eTipoConsulta.PlantillasERP
        ' The list is reloaded only when the dialog returns OK.
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub

End Class
