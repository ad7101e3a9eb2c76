' Lets the user pick products for label printing, mark them and set quantities in a grid, and
' export the grid to Excel. Listar checks the printer, price list and price type, locks the
' toolbar and grid, and starts BackgroundWorker1. Its DoWork runs Listar_Inicio, which fills the
' shared table TB and records any failure in Msje_Error. RunWorkerCompleted then calls Listar_Fin,
' which unlocks the controls and either binds TB to the grid or shows the error. Marcar and
' Desmarcar work on the same TB that is bound to the grid.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ImpresionEtiquetas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Exportar compares this with the POS_Online module to choose where the Excel file is written.
    ''' </summary>
    Public Property idmodulo As Integer

    ''' <summary>
    ''' Only a running load asks for confirmation. Yes requests cancellation and lets the form
    ''' close. No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_Impresion_Etiquetas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cargar_Datos()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        impresion()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Listar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Listar_Inicio()
        ' Cancellation is checked only after Listar_Inicio returns, so a running query is not cut
        ' short. Its result is simply discarded.
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
        End If
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' This skips Listar_Fin when the load was cancelled or the form is closing, so no disposed
        ' control is touched.
        If e.Cancelled OrElse Me.IsDisposed OrElse Me.Disposing Then
            Exit Sub
        End If
        Listar_Fin()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnMarcar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcar.ItemClick
        Marcar()
    End Sub
    Private Sub btnDesmarcar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesMarcar.ItemClick
        Desmarcar()
    End Sub

    Public Overloads Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Preselects code 1 for the printer and price type, and restricts the price-list combo to rows
    ''' with FLAG_MAESTRO='S'.
    ''' </summary>
    Public Sub Cargar_Datos()
        ValidaUsuario()
        Try
            cboImpresora.Codigo = 1
            cboListaPrecios.Filtro = "FLAG_MAESTRO='S'"
            cboTipoPrecio.Codigo = 1
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Only the Integrated credential changes anything. It makes the unit price editable and ticks
    ''' chkListaPreciosIntegrado, which Listar_Inicio later uses to choose the price-list query.
    ''' </summary>
    Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.Integrado
                colPU.OptionsColumn.AllowEdit = True
                chkListaPreciosIntegrado.EditValue = True
        End Select
    End Sub
    Public Sub Listar()
        ' Missing selections are collected into one message, so all three can be reported in a
        ' single alert before stopping.
        Dim msg As String = ""
        If String.IsNullOrEmpty(cboImpresora.Codigo) Then
            msg &= "Ingrese impresora " & vbCrLf
        End If
        If String.IsNullOrEmpty(cboListaPrecios.Codigo) Then
            msg &= "Ingrese lista de precios " & vbCrLf
        End If
        If String.IsNullOrEmpty(cboTipoPrecio.Codigo) Then
            msg &= "Ingrese tipo de precio"
        End If
        If Not String.IsNullOrEmpty(msg) Then
            AlertControl1.Show(Me, "Error", msg, "", My.Resources.Resources.problema)
            Exit Sub
        End If

        ' With no filter text, Filtro is emptied and TipoBusqueda keeps its previous value. A
        ' rgFiltro index outside 0 to 3 also leaves it unchanged.
        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = txtFlitro.EditValue
            If rgFiltro.SelectedIndex = 0 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.Codigo
            ElseIf rgFiltro.SelectedIndex = 1 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.Descripcion
            ElseIf rgFiltro.SelectedIndex = 2 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.CodigoBarra
            ElseIf rgFiltro.SelectedIndex = 3 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.Cod_Rapido
            End If
        End If
        If rg.SelectedIndex = 0 Then
            Flag_Productos = True
        Else
            Flag_Productos = False
        End If
        ' Shows the progress item and locks actions and editable columns until Listar_Fin restores
        ' them.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnImprimir.Enabled = False
        btnMarcar.Enabled = False
        btnDesMarcar.Enabled = False
        colOK.OptionsColumn.AllowEdit = False
        colCantidad.OptionsColumn.AllowEdit = False

        ' The first row's uso decides which columns show. uso 1 shows currency and unit price and
        ' hides brand and supplier. Any other value does the reverse.
        If cboImpresora.Tabla.Rows(0).Item("uso") = 1 Then
            colMarca.Visible = False
            colProveedor.Visible = False
            colMoneda.Visible = True
            colPU.Visible = True
        Else
            colMarca.Visible = True
            colProveedor.Visible = True
            colMoneda.Visible = False
            colPU.Visible = False
        End If
        BackgroundWorker1.RunWorkerAsync()
    End Sub


    Public Sub Listar_Inicio()
        ' Clearing this first keeps an error from an earlier load from being reported again.
        Msje_Error = ""
#Disable Warning BC42016 ' Posible conversión de un tipo de valor en tiempo de ejecución: el valor 'Nothing' se convertirá en el tipo reference
        Dim rempla As String() = Nothing
#Enable Warning BC42016 ' Posible conversión de un tipo de valor en tiempo de ejecución: el valor 'Nothing' se convertirá en el tipo reference
        Try
            ' uso 1 loads price-list rows, by one of two queries depending on the integrated
            ' checkbox. uso 2 loads active products with codigo_estado '01'. For any other value,
            ' TB keeps whatever the previous load left.
            If cboImpresora.Tabla.Rows(0).Item("uso") = 1 Then
                If chkListaPreciosIntegrado.EditValue = False Then
                    TB = Lista_Precio_BL.Listar_Todos_Detalles_Productos(CInt(cboListaPrecios.Codigo), "", rempla, rempla, rempla, Filtro, TipoBusqueda, False)
                    ' The added columns are filled with neutral values, so the grid finds the same
                    ' columns whatever the source. For example, cantidad starts at 0 and proveedor
                    ' starts empty.
                    TB.Columns.Add("cantidad", GetType(Int32))
                    TB.Columns.Add("proveedor", GetType(String))
                    TB.AcceptChanges()
                    For Each fila As DataRow In TB.Rows
                        fila.Item("cantidad") = 0
                        fila.Item("proveedor") = ""
                    Next
                Else
                    TB = ListaPrecio_BL.traerListaPreciosDetalleItem(CInt(cboListaPrecios.Codigo), CInt(cboTipoPrecio.Codigo), Filtro)
                    TB.Columns.Add("ok", GetType(Boolean))
                    TB.Columns.Add("cantidad", GetType(Int32))
                    TB.Columns.Add("proveedor", GetType(String))
                    TB.Columns.Add("marca", GetType(String))
                    TB.AcceptChanges()
                    For Each fila As DataRow In TB.Rows
                        fila.Item("ok") = False
                        fila.Item("cantidad") = 0
                        fila.Item("proveedor") = ""
                        fila.Item("marca") = ""
                    Next
                End If

            ElseIf cboImpresora.Tabla.Rows(0).Item("uso") = 2 Then
                ' This branch reads the filter text again, replacing the empty string that Listar
                ' sets when the box is Nothing.
                Filtro = txtFlitro.EditValue
                TB = Producto_BL.Listar_Todos2(Filtro, TipoBusqueda, "", "", "a.codigo_estado='01'", 0, 0, "N")
                TB.Columns.Add("simbolo_moneda", GetType(String))
                TB.Columns.Add("precio", GetType(Decimal))
                TB.AcceptChanges()
                For Each fila As DataRow In TB.Rows
                    fila.Item("simbolo_moneda") = ""
                    fila.Item("precio") = 0
                Next
            End If
            ' Marks every filled-in row as unchanged. If TB was never assigned, the exception
            ' raised here is caught below like any other failure.
            TB.AcceptChanges()
        Catch ex As Exception
            ' The exception is stored rather than raised, so Listar_Fin can report it after the
            ' background work ends.
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Listar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnImprimir.Enabled = True
        btnMarcar.Enabled = True
        btnDesMarcar.Enabled = True
        colOK.OptionsColumn.AllowEdit = True
        colCantidad.OptionsColumn.AllowEdit = True
        ' On error the grid keeps its previous data source, and only the alert is shown.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.Resources.problema)
        Else
            gcProductos1.DataSource = TB
            gvProductos1.BestFitColumns()
        End If
    End Sub
    Public Sub Exportar()
        Dim Nombre_Archivo As String
        ' The file goes to the ruta_xls folder only for POS_Online with that setting present. The
        ' name is a 14-digit yyyyMMddHHmmss stamp, and it is appended directly, so the setting
        ' needs a trailing path separator.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            Nombre_Archivo = "Impresion_Etiquetas_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            gvProductos1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & Nombre_Archivo)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", Nombre_Archivo), "OK", My.Resources.Resources.ok)
        Else
            ' Otherwise the suffix is added to a new temporary file name, and Process.Start opens
            ' the export with the program associated with .xls.
            Nombre_Archivo = My.Computer.FileSystem.GetTempFileName() & "_Impresion_Etiquetas.xls"
            gvProductos1.ExportToXls(Nombre_Archivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
            Process.Start(Nombre_Archivo)
        End If
    End Sub
    Public Sub Marcar()
        ' Commits any edit still pending in the grid before the rows are overwritten.
        gvProductos1.UpdateCurrentRow()
        Dim fila As DataRow
        If TB Is Nothing Then
            AlertControl1.Show(Me, "Marcar", "No exite registros para Marcar", "", My.Resources.Resources.warning)
        ElseIf Not TB Is Nothing And TB.Rows.Count > 0 Then
            For Each fila In TB.Rows
                fila.Item("ok") = True
            Next
            TB.AcceptChanges()
            gvProductos1.RefreshData()
            gvProductos1.BestFitColumns()
        Else
            AlertControl1.Show(Me, "Marca", "No exite registros para Marcar", "", My.Resources.Resources.warning)
        End If
    End Sub
    Public Sub Desmarcar()
        ' Mirrors Marcar, setting ok to False for every row after committing the pending grid
        ' edit.
        gvProductos1.UpdateCurrentRow()
        Dim fila As DataRow
        If TB Is Nothing Then
            AlertControl1.Show(Me, "Desmarcar", "No exite registros para Desmarcar", "", My.Resources.Resources.warning)
        ElseIf TB.Rows.Count > 0 Then
            For Each fila In TB.Rows
                fila.Item("ok") = False
            Next
            TB.AcceptChanges()
            gvProductos1.RefreshData()
            gvProductos1.BestFitColumns()
        Else
            ' This branch is reached when TB exists but has no rows.
            AlertControl1.Show(Me, "Desmarcar", "No exite registros para Desmarcar", "", My.Resources.Resources.warning)
        End If
    End Sub

End Class
