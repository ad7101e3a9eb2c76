' Fills the filter editors when the form opens. A search then runs in two stages on a
' BackgroundWorker. The worker stage reads the filters, builds a text filter and fetches the sales
' table into TB. The completion stage, which runs on the UI thread, reports any failure and binds
' TB to the pivot grid. The two stages share the fields fechaIni, fechaFin, TB and msg_error.
' Saved pivot layouts are listed as nav bar items whose Tag holds the template ID, and Mensajebtn
' restores a layout when its item is clicked.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports Utilitarios

Partial Public Class DMVentasTXD
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    ''' <summary>
    ''' Replaces the header text of grand-total cells with "Total". All other header values keep
    ''' their default text.
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.ValueType = PivotGridValueType.GrandTotal Then
            e.DisplayText = "Total"
        End If
    End Sub

    Sub CargarDatos()
        ' The default range runs from the first day of the current month to the present moment.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CBCorp2
        cboMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
        Dim Tabla = FamiliaCategoria_BL.Lista_CB2(True)

        cboCategoria.Properties.DataSource = Tabla

        ' Cargar_Linea reads cboCategoria.EditValue, so it has to run after the category list is
        ' bound.
        Cargar_Linea()
        personaliza()
        CargaPlantillas()

    End Sub


    ''' <summary>
    ''' The line editor's source and value are cleared before the lookup. This way, a line from an
    ''' earlier category is not left selected if the lookup throws.
    ''' </summary>
    Sub Cargar_Linea()
        Try
            Me.cboLinea.Properties.DataSource = Nothing
            Me.cboLinea.EditValue = Nothing

            TB_Linea = FamiliaLinea_BL.Lista_CB2(CStr(cboCategoria.EditValue), False, True)
            Me.cboLinea.Properties.DataSource = TB_Linea

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub personaliza()
        Dim credencial = General.CredencialSistema
    End Sub

    Sub Buscar()
        ' Both search buttons stay disabled until hilo_fin re-enables them. This keeps a second
        ' RunWorkerAsync from being started while the worker is still busy, which would throw.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False

        Util.LiberarMemoria()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Exceptions are stored in msg_error instead of being thrown, so
    ''' hilo_fin can report them on the UI thread.
    ''' </summary>
    Sub hilo_inicio()
        Try

            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            ' Each filter that is set appends one " and ..." condition to cadenaX. cadenaY is
            ' passed on empty.
            Dim cadenaX As String = ""
            Dim cadenaY As String = ""

            If cboTemporada.Descripcion <> "" Then
                ' Apostrophes are doubled so that a season text containing a quote still forms a
                ' valid literal.
                cadenaX += "  and x.item  = '" & Replace(cboTemporada.Descripcion, "'", "''") & "' "
            End If

            If cboMarca.EditValue <> "" Then
                ' EditValue is inserted into the IN list as it stands, so it must already be a
                ' comma-separated list of codes.
                cadenaX += "  and g.codigo_marca in (" & cboMarca.EditValue & ") "
            End If

            ' A Nothing value and a value of 0 both leave the category out of the filter.
            If Not IsNothing(cboCategoria.EditValue) Then
                If cboCategoria.EditValue <> 0 Then
                    cadenaX += "  and f.idcategoria = '" & cboCategoria.EditValue & "' "
                End If
            End If

            If Not IsNothing(cboLinea.EditValue) Then
                If cboLinea.EditValue <> 0 Then
                    cadenaX += "  and h.idlinea = '" & cboLinea.EditValue & "' "
                End If
            End If

            If cboSucursal.EditValue <> "" Then
                cadenaX += "  and a.IDSUCURSAL in ( " & cboSucursal.EditValue & ") "
            End If

            If txtFiltro.EditValue <> "" Then
                ' Index 0 matches the code, index 1 matches the name, and any other index matches
                ' either one. For example, typing ab gives like '%ab%'.
                If rgFiltro.SelectedIndex = 0 Then 'codigo
                    cadenaX += " and a.codigo_producto like '%" & Replace(CStr(txtFiltro.EditValue), "'", "''") & "%' "
                ElseIf rgFiltro.SelectedIndex = 1 Then 'producto
                    cadenaX += " and a.producto like '%" & Replace(CStr(txtFiltro.EditValue), "'", "''") & "%' "
                Else
                    cadenaX += " and (a.codigo_producto like '%" & Replace(CStr(txtFiltro.EditValue), "'", "''") & "%' or a.producto like '%" & Replace(CStr(txtFiltro.EditValue), "'", "''") & "%') "
                End If
            End If

            ' Val turns an empty client code into 0, so CInt receives 0 rather than throwing.
            TB = VentasBI_BL.DMVentasTXD(fechaIni, fechaFin, cadenaX, CInt(Val(cboClientes.Codigo)), cadenaY)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub


    Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True

        ' msg_error is cleared after it is shown, so the next search does not report the same
        ' error again.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' AcceptChanges marks every fetched row as unchanged.
            TB.AcceptChanges()
        End If

        ' The grid is bound in both branches, so after a failure it shows whatever TB already
        ' held.
        PivotGridControl1.DataSource = TB
        PivotGridControl1.BestFit()

    End Sub


    Sub Exportar()
        Dim xlsxOptions As New XlsxExportOptionsEx()
        xlsxOptions.ExportType = DevExpress.Export.ExportType.WYSIWYG
        xlsxOptions.TextExportMode = TextExportMode.Value
        xlsxOptions.AllowCellMerge = DevExpress.Utils.DefaultBoolean.[False]
        xlsxOptions.AllowGrouping = DevExpress.Utils.DefaultBoolean.[False]

        Dim FileName As String

        ' A POS_Online module with ruta_xls set writes a file with a timestamp in its name to that
        ' folder, using default options. The path is built by joining strings, so the setting must
        ' end with a path separator.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            FileName = "AnalisisVentas_TxD_" + Date.Now.ToString("yyyyMMddHHmmss") + ".xlsx"
            PivotGridControl1.ExportToXlsx(Configuration.ConfigurationManager.AppSettings("ruta_xls") + FileName)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", FileName), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty file. Appending the suffix gives a different file
            ' name, and the export writes to that new name.
            FileName = My.Computer.FileSystem.GetTempFileName + "_AnalisisVentas_TxD.xlsx"
            PivotGridControl1.ExportToXlsx(FileName, xlsxOptions)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

            'Proceso para mostrar el archivo excel del reporte.
            Process.Start(FileName)
        End If

    End Sub

    Sub Imprimir()

    End Sub


    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub


    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim f As New PlantillaXML_Lista
        f.VerTodos = True
        f.IDTipo = eTipoConsulta.ANALISIS_VENTAS
        Dim result As DialogResult = f.ShowDialog
        ' Templates are reloaded only when the list dialog returns OK.
        If result = DialogResult.OK Then
            CargaPlantillas()
        End If

    End Sub

    Sub CargaPlantillas()
        Dim Tabla As New DataTable

        Try
            ' The links are cleared first, so reloading does not duplicate items.
            navLista2.ItemLinks.Clear()

            Tabla = BLPlantillas.Lista(eTipoConsulta.ANALISIS_VENTAS, True)

            ' The counter starts at 1 so item names run navVista_1, navVista_2 and so on. The rows
            ' themselves are read at i - 1.
            For i As Integer = 1 To Tabla.Rows.Count
                Dim n As New NavBarItem
                n.Caption = " - " & Tabla.Rows(i - 1)("plantilla")
                ' Mensajebtn converts this Tag to an Integer to load the layout.
                n.Tag = Tabla.Rows(i - 1)("idplantilla")
                n.Name = "navVista_" & i
                AddHandler n.LinkClicked, AddressOf Mensajebtn
                navLista2.ItemLinks.Add(n)
            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try

    End Sub


End Class
