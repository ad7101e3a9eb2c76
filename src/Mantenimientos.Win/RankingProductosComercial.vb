' Windows form that ranks the top products sold in a date range, filtered by commercial categories
' and ordered by quantity or amount. Load sets default filters and preselects every commercial
' category. Actualizar copies the filter controls into fields on the UI thread and starts
' BackgroundWorker1. Actualizar_Incio then runs the ranking query into TB and records any failure
' in Msje_Error. Actualizar_Fin, back on the UI thread, binds TB to the grid or shows the error.
' Under Credencial111, extra box, bottle and converted-unit columns are computed per row, and
' personaliza shows the matching grid columns.
Imports Reportes.Win
Imports System.Threading.Thread
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Configuration
Imports DevExpress.XtraCharts
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class RankingProductosComercial


    ''' <summary>
    ''' Filled by Actualizar_Incio on the worker thread and bound to the grid only in
    ''' Actualizar_Fin; each successful run replaces it.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Reused scratch table, reloaded for every ranking row whose unit code is not "04".
    ''' </summary>
    Private TBPresentaciones As New DataTable


#Region "Atributos"
    ''' <summary>
    ''' Filter values copied from the controls by Actualizar before the worker starts, so the query
    ''' reads these fields rather than those controls.
    ''' </summary>
    Private Topx As Integer
    Private fechaIni As Date, fechaFin As Date
    ''' <summary>
    ''' Empty means the last query succeeded; Actualizar_Fin uses it to choose between showing the
    ''' error and binding the grid.
    ''' </summary>
    Private Msje_Error As String
    Private Asc_Desc As String, Importe_Cantidad As String
    Private BusPadreHijo As String
    Private _idmodulo As Integer
#End Region

#Region "Propiedades"
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property
#End Region

#Region "Eventos Formularios"

    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing during a query asks the user. Yes requests cancellation and lets the form close;
        ' No or Cancel keeps it open.
        If Me.BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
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

    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Incio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

#End Region

#Region "Validar Usuario"
    Sub Valida_Usuario()
        Try
            Select Case Idmodulo

                Case General.eModulo.Distribucion

                Case Else

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

#End Region

#Region "Métodos Privados"
    Sub Inicio()
        Dim index As Integer = 0
        Dim lista As String
        Dim miTabla As New DataTable
        Valida_Usuario()

        ' Default range runs from the first day of the current month to now, with a top of 20
        ' rows.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()
        txtTop.EditValue = 20

        ' Outside POS_Online the corporate box starts checked, which makes Actualizar_Incio query
        ' with company 0 instead of the configured company.
        If Idmodulo = General.eModulo.POS_Online Then
            chkCorporativo.Visible = False
        Else
            chkCorporativo.Visible = True
            chkCorporativo.EditValue = True
        End If

        miTabla = FamiliaCategoria_BL.Lista_CB("flag_categoria_comercial='S'")

        ' Builds a comma-separated id list, e.g. ids 3, 7 and 12 give "3,7,12,", trimmed to
        ' "3,7,12" below. With no rows, lista stays Nothing, which VB compares equal to "", so
        ' Substring is skipped.
        For Each row As DataRow In miTabla.Rows
            lista += row.Item("idcategoria") & ","
        Next
        If lista <> "" Then
            lista = lista.Substring(0, lista.Length - 1)
        End If

        cboCategorias.Properties.DataSource = miTabla
        ' Setting the full id list preselects every commercial category.
        cboCategorias.EditValue = lista
        cboCategorias.RefreshEditValue()

        Me.personaliza()
    End Sub

    Sub Actualizar()
        Me.fechaIni = CDate(Me.deFechaInicio.EditValue)
        Me.fechaFin = CDate(Me.deFechaFin.EditValue)

        Me.Topx = CInt(Me.txtTop.EditValue)

        ' Radio index 0 selects ranking by quantity ("C") and, in rgOpciones, descending order
        ' ("D"); any other index selects amount or ascending.
        If Me.rgTopPor.SelectedIndex = 0 Then
            Me.Importe_Cantidad = "C"
        Else
            Me.Importe_Cantidad = "I"
        End If

        If Me.rgOpciones.SelectedIndex = 0 Then
            Me.Asc_Desc = "D"
        Else
            Me.Asc_Desc = "A"
        End If

        If Me.rgPadreHijo.SelectedIndex = 0 Then
            Me.BusPadreHijo = "P"
        Else
            Me.BusPadreHijo = "H"
        End If

        ' VB treats an empty string as equal to Nothing, so a cleared selection also stops here,
        ' before the buttons are disabled and the worker started.
        If cboCategorias.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos una categoria", "", My.Resources.problema)
            Exit Sub
        End If

        ' Shows the progress item and disables both search buttons so RunWorkerAsync cannot be
        ' called again while the worker is busy, which would throw.
        Me.BarEditItem1.Visibility = BarItemVisibility.Always

        Me.btnActualizar.Enabled = False
        Me.btnBuscar.Enabled = False

        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub Actualizar_Incio()

        Me.Msje_Error = ""
        Dim idalmacen As Integer
        Dim idempresa As Integer
        Dim cate As String
        Dim idsucursal As Integer

        Try
            ' POS_Online always uses the configured company, warehouse and branch. Other modules
            ' use warehouse 0 and branch 0, plus company 0 when the corporate box is checked or
            ' the configured company otherwise.
            idempresa = IIf(Idmodulo = General.eModulo.POS_Online, ConfigurationManager.AppSettings.Item("idempresa"), IIf(CBool(chkCorporativo.EditValue), 0, ConfigurationManager.AppSettings.Item("idempresa")))
            idalmacen = IIf(Idmodulo = General.eModulo.POS_Online, ConfigurationManager.AppSettings.Item("idalmacen"), 0)
            idsucursal = 0
            If (Idmodulo = General.eModulo.POS_Online) Then
                idsucursal = ConfigurationManager.AppSettings.Item("idsucursal")
            End If
            cate = CStr(cboCategorias.EditValue)

            Me.TB = Venta_BL.Listar_Ranking_Ventas(Me.fechaIni, Me.fechaFin, Me.Topx, Me.Importe_Cantidad, Me.Asc_Desc, idempresa, idalmacen, idsucursal, cate, rgPadreHijo.EditValue)

            ' Only this credential gets the three computed columns that personaliza makes visible.
            If General.CredencialSistema = General.eCredencial.Credencial111 Then

                'agregamos la nueva columna: cajas
                TB.Columns.Add("cajas", GetType(Integer))

                'agregamos la nueva columna: botellas
                TB.Columns.Add("botellas", GetType(Integer))

                'agregamos la nueva columna: unidades convertidas
                TB.Columns.Add("convertidas", GetType(Decimal))

                'realizamos los cambios de cambio permanentemente a la base TB
                TB.AcceptChanges()

                'recorremos el datatable y realizamos los calculos
                For Each tr As DataRow In TB.Rows
                    Dim cantCaja As Decimal = 0
                    Dim cantBotella As Decimal = 0

                    ' Unit "04" counts quantity directly as boxes with no loose bottles.
                    If tr.Item("codigo_unimed") <> "04" Then
                        'obtenemos la cantidad de unidades de la observacion de unimed
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(tr.Item("codigo_unimed"))

                        ' With no presentations, cajas stays DBNull, so the convertidas step below
                        ' is skipped for that row.
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each item As DataRow In TBPresentaciones.Rows
                                ' Each non-default presentation adds quantity/factor to the box
                                ' count, while botellas keeps the remainder of the last one.
                                ' Example: quantity 30, factor 12 gives 2.5, truncated to 2 boxes,
                                ' and 30 Mod 12 = 6 bottles.
                                If item.Item("flag_predeterminado") <> "S" Then
                                    cantCaja += tr.Item("cantidad") / item.Item("factor_alm_multiplica_por")
                                    cantBotella = tr.Item("cantidad") Mod item.Item("factor_alm_multiplica_por")
                                End If
                            Next

                            tr.Item("cajas") = Fix(cantCaja)
                            tr.Item("botellas") = cantBotella

                        End If

                    Else
                        tr.Item("cajas") = tr.Item("cantidad")
                        tr.Item("botellas") = 0
                    End If

                    If Not IsDBNull(tr.Item("cajas")) Then
                        ' Converted units are whole boxes times the row's own factor column, e.g.
                        ' 2 boxes × 12 = 24.
                        tr.Item("convertidas") = tr.Item("cajas") * tr.Item("factor")
                    End If

                Next

                'realizamos los cambios de cambio permanentemente a la base TB
                TB.AcceptChanges()
            End If

        Catch ex As Exception
            ' Only the message is kept. The grid is not rebound, so it keeps showing the previous
            ' result.
            Me.Msje_Error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Under Credencial111, hides the quantity, season and generic columns and shows boxes at
    ''' position 3, bottles at 4, plus factor and converted units. These must match the columns that
    ''' Actualizar_Incio adds.
    ''' </summary>
    Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.Credencial111
                colCantidad.Visible = False
                colTemporada.Visible = False
                colGenerico.Visible = False


                ColCajas.Visible = True
                ColCajas.VisibleIndex = 3
                ColBotellas.Visible = True
                ColBotellas.VisibleIndex = 4
                colFactor.Visible = True
                ColUnitConvertidas.Visible = True

            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after the worker ends and re-enables the buttons whether or not the
    ''' query failed.
    ''' </summary>
    Sub Actualizar_Fin()

        Me.BarEditItem1.Visibility = BarItemVisibility.Never

        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True

        If Me.Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Me.Msje_Error, My.Resources.problema)
        Else
            Me.GridControl1.DataSource = Me.TB
            Me.GridView1.BestFitColumns()
        End If
    End Sub

    Sub Exportar()
        Dim excel_nombre As String
        ' POS_Online with ruta_xls configured writes a file named with a yyyyMMddHHmmss timestamp
        ' into that folder. The path is joined by plain concatenation, so the setting must end
        ' with a separator.
        If Idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings.Item("ruta_xls")) Then
            excel_nombre = "Ranking_Ventas_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            Me.GridView1.ExportToXls(ConfigurationManager.AppSettings.Item("ruta_xls") + excel_nombre)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", excel_nombre), "OK", My.Resources.ok)
        Else
            ' In every other case, a temp file name with a suffix appended is written, then opened
            ' with the application associated with .xls.
            excel_nombre = My.Computer.FileSystem.GetTempFileName & "_Ranking_Ventas.xls"
            Me.GridView1.ExportToXls(excel_nombre)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(excel_nombre)
        End If
    End Sub

#End Region


End Class
