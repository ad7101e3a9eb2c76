' Lists a warehouse's entry and exit slips for a date range, with detail grids, Excel export, a
' filter that hides automatic sale movements, and reprinting. On load, CargarDatos fills the
' warehouse combo, Validar_PtoVta loads the point-of-sale parameters into shared fields, and then
' Buscar runs. Buscar copies the editor values into fields, disables the controls and starts
' BackgroundWorker1, whose DoWork runs Buscar_Inicio to fetch both tables. RunWorkerCompleted
' either restores the controls on error or calls Buscar_Fin, which binds the grids and reapplies
' the PartesManuales filter. The movement codes loaded by Validar_PtoVta drive both the filter and
' the reprint guard in Imprimir.
Imports System.Drawing.Image
Imports System.ComponentModel
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class PartesAlmacen
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' While a query runs, Yes requests cancellation and lets the form close, while No or Cancel
    ''' keeps it open. CancelAsync only raises a flag, so the running queries still finish before
    ''' the worker stops.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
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
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Cancellation is checked only after both queries return, and
    ''' setting e.Cancel makes the completed handler skip binding results to a closing form.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
        If Me.BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Skipping disposed or cancelled runs keeps a late completion from touching controls of a
        ' form that has already closed.
        If Me.IsDisposed OrElse e.Cancelled Then Exit Sub
        ' Re-enables the same controls Buscar disabled and hides the progress item. The grids keep
        ' whatever data they showed before this search.
        If e.Error IsNot Nothing Then
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnAnular.Enabled = True
            btnBuscar.Enabled = True
            btnImprimir.Enabled = True
            chSepPendientes.Enabled = True
            AlertControl1.Show(Me, "Error", e.Error.Message, "error", My.Resources.problema)
            Exit Sub
        End If
        Buscar_Fin()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

    Private Sub chSepPendientes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chSepPendientes.CheckedChanged
        PartesManuales()
    End Sub

    Private Sub GridView2_SelectionChanged(sender As System.Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        Buscar_Det_Ing()
    End Sub

    Private Sub GridView1_SelectionChanged(sender As System.Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged
        Buscar_Det_Sal()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    ''' <summary>
    ''' Both dates default to today, so the first automatic search covers only the current day.
    ''' </summary>
    Public Sub CargarDatos()
        Me.deFechaInicio.EditValue = Now
        Me.deFechaFin.EditValue = Now

        Me.cbAlmacen.Properties.DataSource = TelviZo.BusinessLogic.Almacen_POS_BL.Lista_CB(False, False, False)
        Validar_PtoVta()
        Buscar()
    End Sub

    ''' <summary>
    ''' The fields are blanked before the call, so if Obtener throws they stay empty instead of
    ''' keeping values from an earlier load.
    ''' </summary>
    Public Sub Validar_PtoVta()
        Doc_Part_Sal_PtoVta = ""
        Mov_Sal_Venta_PtoVta = ""

        Doc_Part_Ing_PtoVta = ""
        Mov_Ing_Dev_Venta_PtoVta = ""

        Nombre_Tienda_PtoVta = ""
        Razon_Social_PtoVta = ""
        RUC_PtoVta = ""
        Direccion_PtoVta = ""
        Telefono_PtoVta = ""

        BEPtoVenta = Parametro_Punto_Venta_BL.Obtener(False)
        Doc_Part_Sal_PtoVta = BEPtoVenta.Doc_Part_Sal
        Mov_Sal_Venta_PtoVta = BEPtoVenta.Mov_Sal_Venta

        Doc_Part_Ing_PtoVta = BEPtoVenta.Doc_Part_Ing
        Mov_Ing_Dev_Venta_PtoVta = BEPtoVenta.Mov_Ing_Dev_Venta

        Nombre_Tienda_PtoVta = BEPtoVenta.Nombre_Tienda
        Razon_Social_PtoVta = BEPtoVenta.Razon_Social
        RUC_PtoVta = BEPtoVenta.RUC
        Direccion_PtoVta = BEPtoVenta.Direccion1
        Telefono_PtoVta = BEPtoVenta.Telefono

        ' The reprint button is shown only when the point-of-sale flag is exactly "S".
        If BEPtoVenta.Flag_ReImprimir = "S" Then
            btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If


        ' Preselects the point of sale's own warehouse, which Buscar then reads as the search
        ' filter.
        Me.cbAlmacen.EditValue = BEPtoVenta.Codigo_Almacen

    End Sub
    ''' <summary>
    ''' The editor values are copied into fields because the worker thread reads the fields and not
    ''' the controls. Disabling btnBuscar keeps a second RunWorkerAsync from starting while the
    ''' worker is busy, which would throw.
    ''' </summary>
    Public Sub Buscar()
        fechaIni = Me.deFechaInicio.EditValue
        fechaFin = Me.deFechaFin.EditValue
        Codigo_Almacen = Me.cbAlmacen.EditValue

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnAnular.Enabled = False
        btnBuscar.Enabled = False
        btnImprimir.Enabled = False
        chSepPendientes.Enabled = False
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so it must only fill fields and never touch controls. "I" requests
    ''' entry slips and "S" requests exit slips for the same warehouse and dates.
    ''' </summary>
    Public Sub Buscar_Inicio()
        Tb_Ing = Consultas_Stock_BL.PartesAlmacen(Codigo_Almacen, "I", fechaIni, fechaFin)
        Tb_Sal = Consultas_Stock_BL.PartesAlmacen(Codigo_Almacen, "S", fechaIni, fechaFin)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after a successful search. The entry table goes to GridControl1 and
    ''' the exit table to GridControl2.
    ''' </summary>
    Public Sub Buscar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnAnular.Enabled = True
        btnBuscar.Enabled = True
        btnImprimir.Enabled = True
        chSepPendientes.Enabled = True

        GridControl1.DataSource = Tb_Ing
        GridView2.BestFitColumns()
        GridControl2.DataSource = Tb_Sal
        GridView1.BestFitColumns()
        ' The detail grids are cleared because they belonged to rows of the previous result set.
        GridControl3.DataSource = Nothing
        GridControl4.DataSource = Nothing

        ' Rebinding replaces the data source, so the manual-only filter is applied again to match
        ' the checkbox.
        PartesManuales()
    End Sub

    ''' <summary>
    ''' When checked, both views hide rows whose codigo_movimiento equals either automatic code. For
    ''' example, codes "A" and "B" give "codigo_movimiento&lt;&gt;'A' and
    ''' codigo_movimiento&lt;&gt;'B'", leaving only manual slips. When unchecked, an empty custom
    ''' filter removes the condition.
    ''' </summary>
    Public Sub PartesManuales()
        If Me.chSepPendientes.Checked Then
            GridView2.Columns("codigo_movimiento").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Custom, DBNull.Value, "codigo_movimiento<>'" + Mov_Ing_Dev_Venta_PtoVta + "' and codigo_movimiento<>'" + Mov_Sal_Venta_PtoVta + "'")
            GridView1.Columns("codigo_movimiento").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Custom, DBNull.Value, "codigo_movimiento<>'" + Mov_Ing_Dev_Venta_PtoVta + "' and codigo_movimiento<>'" + Mov_Sal_Venta_PtoVta + "'")
        Else
            GridView2.Columns("codigo_movimiento").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Custom, DBNull.Value, "")
            GridView1.Columns("codigo_movimiento").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Custom, DBNull.Value, "")
        End If
        Me.GridView2.BestFitColumns()
        Me.GridView1.BestFitColumns()
    End Sub
    ''' <summary>
    ''' Exports whichever view on the current tab has focus: the master list or its details. If
    ''' neither view is focused, nothing is written.
    ''' </summary>
    Public Sub Exportar()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            If GridView2.IsFocusedView = True Then
                ' The suffix is appended to a fresh temp file path, so each export gets a new
                ' name, and the empty temp file itself stays behind. Process.Start then opens the
                ' .xls with its associated application.
                Dim vRuta As String = My.Computer.FileSystem.GetTempFileName + "_PartesIngreso.xls"
                GridView2.ExportToXls(vRuta)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
                System.Diagnostics.Process.Start(vRuta)
            ElseIf GridView3.IsFocusedView = True Then
                Dim vRuta As String = My.Computer.FileSystem.GetTempFileName + "_PartesIngreso_Detalles.xls"
                GridView3.ExportToXls(vRuta)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
                System.Diagnostics.Process.Start(vRuta)
            End If


        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If GridView1.IsFocusedView = True Then
                Dim vRuta As String = My.Computer.FileSystem.GetTempFileName + "_PartesSalida.xls"
                GridView1.ExportToXls(vRuta)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
                System.Diagnostics.Process.Start(vRuta)
            ElseIf GridView4.IsFocusedView = True Then
                Dim vRuta As String = My.Computer.FileSystem.GetTempFileName + "_PartesSalida_Detalles.xls"
                GridView4.ExportToXls(vRuta)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
                System.Diagnostics.Process.Start(vRuta)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reprints the focused slip of the current tab as a ticket. Val returns 0 for a missing or
    ''' non-numeric codigo_guia_almacen, so having no row selected falls to the error branch.
    ''' </summary>
    Public Sub Imprimir()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            If Val(Me.GridView2.GetFocusedRowCellValue("codigo_guia_almacen")) > 0 Then
                ' Movements created automatically by sales or sale returns cannot be reprinted
                ' from here.
                If Me.GridView2.GetFocusedRowCellValue("codigo_movimiento") = Mov_Ing_Dev_Venta_PtoVta _
                Or Me.GridView2.GetFocusedRowCellValue("codigo_movimiento") = Mov_Sal_Venta_PtoVta Then
                    AlertControl1.Show(Me, "Error", "No es posible Re-Imprimir un Movimiento Automatico", "error", My.Resources.problema)
                    Exit Sub
                End If
                ' Only when the usuario_id setting is "Q" does the user choose the destination. In
                ' every other case the ticket is printed with True.
                If ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                    Dim frm As New Mensaje_Confirmacion()
                    frm.Titulo = "Imprimir"
                    frm.Mensaje = "Desea imprimir el Doc. Ingreso : " & "001" & "-" & Me.GridView2.GetFocusedRowCellValue("nro") & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                    frm.ShowDialog()
                    ' A Tag of "1" means the dialog was answered. Otherwise nothing is printed. A
                    ' negative answer passes False, which the message describes as sending the
                    ' output to the ruta_impresion_pos file.
                    If frm.Tag = "1" Then
                        If frm.Respuesta = True Then
                            ImprimirTicket_IngresoAlmacen(Me.GridView2.GetFocusedRowCellValue("fecha"), Me.GridView2.GetFocusedRowCellValue("nro"), True)
                        Else
                            ImprimirTicket_IngresoAlmacen(Me.GridView2.GetFocusedRowCellValue("fecha"), Me.GridView2.GetFocusedRowCellValue("nro"), False)
                        End If
                    End If
                Else
                    ImprimirTicket_IngresoAlmacen(Me.GridView2.GetFocusedRowCellValue("fecha"), Me.GridView2.GetFocusedRowCellValue("nro"), True)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            ' The exits tab applies the same rules to GridView1 and prints through
            ' ImprimirTicket_SalidaAlmacen.
            If Val(Me.GridView1.GetFocusedRowCellValue("codigo_guia_almacen")) > 0 Then
                If Me.GridView1.GetFocusedRowCellValue("codigo_movimiento") = Mov_Ing_Dev_Venta_PtoVta _
                Or Me.GridView1.GetFocusedRowCellValue("codigo_movimiento") = Mov_Sal_Venta_PtoVta Then
                    AlertControl1.Show(Me, "Error", "No es posible Re-Imprimir un Movimiento Automatico", "error", My.Resources.problema)
                    Exit Sub
                End If
                If ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                    Dim frm As New Mensaje_Confirmacion()
                    frm.Titulo = "Imprimir"
                    frm.Mensaje = "Desea imprimir el Doc. Salida : " & "001" & "-" & Me.GridView1.GetFocusedRowCellValue("nro") & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                    frm.ShowDialog()
                    If frm.Tag = "1" Then
                        If frm.Respuesta = True Then
                            ImprimirTicket_SalidaAlmacen(Me.GridView1.GetFocusedRowCellValue("fecha"), Me.GridView1.GetFocusedRowCellValue("nro"), True)
                        Else
                            ImprimirTicket_SalidaAlmacen(Me.GridView1.GetFocusedRowCellValue("fecha"), Me.GridView1.GetFocusedRowCellValue("nro"), False)
                        End If
                    End If
                Else
                    ImprimirTicket_SalidaAlmacen(Me.GridView1.GetFocusedRowCellValue("fecha"), Me.GridView1.GetFocusedRowCellValue("nro"), True)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
End Class
