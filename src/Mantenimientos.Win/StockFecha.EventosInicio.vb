' A DevExpress form that reports product stock as of a chosen date, filtered by warehouse,
' category, line, season, brand and a text search. On load, Inicio fills the lookup editors, sets
' the date to now, shows cost columns when Costos is set, applies permissions and applies
' per-customer column layouts. CargarDatos copies the editor values into class fields and then
' starts BackgroundWorker1, whose DoWork runs CargarDatos_Inicio off the UI thread and whose
' completion runs CargarDatos_Fin. Closing the form while a query runs asks whether to cancel it,
' and Exportar writes GridView1 to an Excel file.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraCharts
Imports System
Imports System.Configuration
Imports DevExpress.XtraBars
Imports Notificaciones
Imports TelviZo.BusinessEntities.Definiciones

Partial Public Class StockFecha
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Idmodulo As Integer

    ''' <summary>
    ''' Read by Inicio and personaliza during Load, so it must be set before the form is shown to
    ''' take effect; True reveals the four cost columns at visible indexes 6 to 9.
    ''' </summary>
    Public Property Costos() As Boolean
        Get
            Return _costos
        End Get
        Set(value As Boolean)
            _costos = value
        End Set
    End Property

    ''' <summary>
    ''' Only matters while the worker is busy: Yes requests cancellation and lets the form close,
    ''' while No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnExportar_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        CargarDatos()
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As System.EventArgs)
        Kardex_Producto()
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        Kardex_Producto()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The completion event can arrive after the form was closed during a cancelled query, and
        ' CargarDatos_Fin would then touch disposed controls.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        CargarDatos_Fin()
    End Sub

#Region "Métodos Generales"
    ''' <summary>
    ''' Only the Inventarios module adjusts these buttons; for any other module their visibility
    ''' stays as designed. IIf yields 0 (Always) when the user has the access right and 1 (Never)
    ''' otherwise.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            Select Case Me.Idmodulo
                Case General.eModulo.Inventarios
                    btnVerKardex.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_AnalisisLogistico, eTipoAcceso.Especial1), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_AnalisisLogistico, eTipoAcceso.Exportar), 0, 1)
                    btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_AnalisisLogistico, eTipoAcceso.Imprimir), 0, 1)
                    btnRecalcular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_AnalisisLogistico, eTipoAcceso.Recalcular), 0, 1)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' A timestamped .xls goes to the configured folder only for POS_Online with a non-empty
    ''' ruta_xls setting. The path is plain concatenation, so that setting must end with a folder
    ''' separator.
    ''' </summary>
    Public Sub Exportar()
        Dim nameFile As String
        If Idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
            nameFile = "StockFecha_Productos_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            GridView1.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") & nameFile)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", nameFile), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file, and the workbook is written beside it
            ' under that name plus the suffix, then opened with the program associated with .xlsx.
            nameFile = My.Computer.FileSystem.GetTempFileName() & "_StockFecha_Productos.xlsx"
            GridView1.ExportToXlsx(nameFile)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(nameFile)
        End If
    End Sub
    ''' <summary>
    ''' Runs on every category change, so the line list always matches the selected category.
    ''' </summary>
    Public Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Dim dt As DataTable
        ValidaUsuario()

        Try
            If Idmodulo = General.eModulo.POS_Online Then
                dt = Almacen_BL.Lista_CB_Externo(False, "", 0)
            Else
                dt = Almacen_BL.Lista_CB_Externo(False, "", 0)
            End If

            ' An empty warehouse list leaves the editor's existing data source in place instead of
            ' binding an empty table.
            If dt.Rows.Count > 0 Then
                cbAlmacen.Properties.DataSource = dt
            End If

            Flag_Stock_Cero_Consultas = chkStockCero.EditValue
            cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            deFecha.EditValue = Now()

            If Costos = True Then
                colCostoUnitario.Visible = True
                colCostoUnitario.VisibleIndex = 6
                ColCosto.Visible = True
                ColCosto.VisibleIndex = 7
                colCostoME.Visible = True
                colCostoME.VisibleIndex = 8
                colCostoUnitME.Visible = True
                colCostoUnitME.VisibleIndex = 9
            End If

            ValidaUsuario()
            personaliza()
            almacenPorDefecto()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Column positions depend on Costos. With the cost columns shown at 6 to 9, the separated and
    ''' available columns follow at 10 and 11. Without them, those two columns take indexes 6 and 7.
    ''' TalviRel hides the plain quantity column and shows boxes and bottles at 4 and 5, and Citrica
    ''' keeps the default layout.
    ''' </summary>
    Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.Talvara_Welrerex
                colTotalSeparado.Visible = True
                colDisponible.Visible = True
                If Costos = True Then
                    colTotalSeparado.VisibleIndex = 10
                    colDisponible.VisibleIndex = 11
                Else
                    colTotalSeparado.VisibleIndex = 6
                    colDisponible.VisibleIndex = 7
                End If

            Case General.eCredencial.Citrica
            Case General.eCredencial.TalviRel
                colCajas.Visible = True
                colBotellas.Visible = True
                colCantidad.Visible = False
                colCajas.VisibleIndex = 4
                colBotellas.VisibleIndex = 5
        End Select
    End Sub


    Sub almacenPorDefecto()


        If Val(ConfigurationManager.AppSettings("idsucursal")) > 0 Then

            If BESucursal.idalmacen Then

            End If

        End If

    End Sub
    ''' <summary>
    ''' RunWorkerAsync throws if the worker is still running, so a second click during a query is
    ''' ignored.
    ''' </summary>
    Public Sub CargarDatos()
        If BackgroundWorker1.IsBusy = True Then Exit Sub

        ' Every filter is copied into class fields here on the UI thread, so the background work
        ' reads these fields rather than the controls.
        fecha = deFecha.EditValue

        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos un almacén", "", My.Resources.problema)
            Exit Sub
        End If

        ' With no category chosen, 0 is passed on.
        If cbCategoria.EditValue = Nothing Then
            codigo_categoria = 0
        Else
            codigo_categoria = cbCategoria.EditValue
        End If

        ' Multi-select editors return comma-separated keys, so "3, 5" becomes {"3","5"}. With
        ' nothing selected, Convert.ToString gives "" and the result is a one-element array
        ' holding an empty string, not an empty array.
        Codigo_Linea = (Convert.ToString(cbLinea.EditValue).Replace(" ", "")).Split(",")

        ' Val reads only the leading number, so "3,5" gives 3 and passes. When no season is
        ' chosen, Codigo_Temporada is cleared.
        If Val(cboTemporada.Codigo) > 0 Then
            Codigo_Temporada = (cboTemporada.Codigo).Split(",")
        Else
            Codigo_Temporada = Nothing
        End If

        Codigo_Marca = (Convert.ToString(cbMarca.EditValue).Replace(" ", "")).Split(",")

        ' TipoBusqueda is set only when filter text is present. With an empty filter it keeps
        ' whatever value it had from an earlier run. The radio indexes 0 to 3 map to product code,
        ' description, date and barcode.
        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = txtFlitro.EditValue
            If rgFiltro.SelectedIndex = 0 Then
                TipoBusqueda = eTipoBusqueda.eCodigoProducto
            ElseIf rgFiltro.SelectedIndex = 1 Then
                TipoBusqueda = eTipoBusqueda.eDesProducto
            ElseIf rgFiltro.SelectedIndex = 2 Then
                TipoBusqueda = eTipoBusqueda.eFecha
            ElseIf rgFiltro.SelectedIndex = 3 Then
                TipoBusqueda = eTipoBusqueda.eCodigoBarra
            End If
        End If

        Flag_Stock_Cero_Consultas = chkStockCero.EditValue

        ' The progress bar is shown and refresh and print are disabled before the worker starts,
        ' so the user cannot start a second query or print partial results.
        beProgreso.Visibility = BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnImprimir.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub


#End Region

End Class
