' Edits one inventory count for a warehouse: Inicio fills the lookups and, for an existing record,
' the header, then Cargar loads the detail lines into TB on BackgroundWorker1 and Cargar_Fin binds
' them to the grid. Lines are added by choosing a product in busGeneral and a zone in cboZona, in
' either order, or by importing a whole table. Grabar validates TB, GrabarInventario copies the
' controls and lines into BE on the UI thread, and BackgroundWorker2 then calls Nuevo or
' Actualiza. TB, BE, Msje_Error and Grabar_Inventario pass data between each worker's DoWork and
' its completion handler. Editing buttons stay disabled while either worker runs.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports System.Configuration
Public Class InventarioEdit
    ''' <summary>
    ''' Header entity sent to the business layer; when editing it is replaced by Obtener_Cabecera,
    ''' and GrabarInventario refills it before the save worker reads it.
    ''' </summary>
    Dim BE As New TomaInventario_BE
    ''' <summary>
    ''' Detail table bound to the grid; it stays Nothing until the first load or an import, which
    ''' ValidaPeriodo relies on when deciding whether saving is allowed.
    ''' </summary>
    Dim TB As DataTable
    ''' <summary>
    ''' Boolean result of Nuevo or Actualiza, written on the worker thread and read in Grabar_Fin.
    ''' </summary>
    Dim Grabar_Inventario As Boolean
    ''' <summary>
    ''' An empty string means success; each DoWork method resets it first and its completion handler
    ''' checks it, so it always reflects the worker that ran last.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' Set by the caller before the form loads; Cargar then overwrites it from cbAlmacen before
    ''' each detail load.
    ''' </summary>
    Dim _Codigo_Almacen As Integer
    ''' <summary>
    ''' Zero means a new count; any other value is an existing record to edit.
    ''' </summary>
    Dim _Id_Registro As Integer
#Region "Properties"
    ''' <summary>
    ''' Must be set before the form is shown, because Inicio runs on Load and selects this warehouse
    ''' in cbAlmacen.
    ''' </summary>
    Public Property Codigo_Almacen() As Integer
        Get
            Return _Codigo_Almacen
        End Get
        Set(ByVal value As Integer)
            _Codigo_Almacen = value
        End Set
    End Property
    ''' <summary>
    ''' Decides the title, whether btnAjuste is shown, and whether saving calls Nuevo or Actualiza.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Answering Yes requests cancellation and lets the form close; No or Cancel keeps it open.
    ''' CancelAsync only raises CancellationPending, which neither DoWork handler reads, so the
    ''' business call already running carries on.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Carga de Detalle?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        Else
            ' The save worker is checked only when the load worker is idle, with the same Yes/No
            ' choice.
            If BackgroundWorker2.IsBusy Then
                If MessageBox.Show("¿Desea Cancelar la Grabacion del Inventario?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    BackgroundWorker2.CancelAsync()
                Else
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub GridView2_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged
    End Sub

    ''' <summary>
    ''' Closes only on a positive answer; the close still passes through the FormClosing checks
    ''' above.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Dim _Mensaje As New Mensaje_Confirmacion
        _Mensaje.Titulo = "Toma de Inventario"
        _Mensaje.Mensaje = "¿Estas seguro de salir de esta ventana?"
        _Mensaje.ShowDialog()
        If _Mensaje.Respuesta = True Then
            Me.Close()
        End If
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Either the product or the zone may be chosen first: whichever event comes second finds both
    ''' set, so Bus_Producto adds the line. Both inputs are then cleared, so each line needs a fresh
    ''' pair.
    ''' </summary>
    Private Sub busGeneral_Actualizado(Valor As String) Handles busGeneral.Actualizado
        If busGeneral.Codigo <> "" Then 'Produto por Codigo
            Bus_Producto()
        End If
        If cboZona.EditValue <> Nothing Then
            busGeneral.popTexto.EditValue = ""
            busGeneral.Focus()
            cboZona.EditValue = Nothing
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    ''' <summary>
    ''' Focus starts on the product search so scanning can begin at once.
    ''' </summary>
    Private Sub Tran_SalidaProductos_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        busGeneral.Focus()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAjuste_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAjuste.ItemClick
        Ajuste()
    End Sub

    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Importar()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so Cargar_Inicio touches no controls, only TB and Msje_Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Cargar_Inicio()
    End Sub

    ''' <summary>
    ''' Runs after DoWork ends, on the thread that started the worker, so the grid and buttons can
    ''' be updated here.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Cargar_Fin()
    End Sub

    ''' <summary>
    ''' DoWork reads only BE, so GrabarInventario must have filled it on the UI thread before
    ''' RunWorkerAsync.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Grabar_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Grabar_Fin()
    End Sub


    ''' <summary>
    ''' Picks a photo in priority order: the product image, then the generic image, then the
    ''' commercial logo. A folder setting that is empty or "\" is skipped, and the logo is skipped
    ''' only when its setting is empty. Example: with ruta_productos_pos "C:\Fotos\" and code "P01"
    ''' it looks for "C:\Fotos\P01.JPG". Folder and name are joined without a separator, so folder
    ''' settings need a trailing one. If nothing is found, the previous image stays.
    ''' </summary>
    Public Sub Datos_Producto(ByVal Codigo_Producto As String, ByVal Codigo_Generico As String)
        Try
            VGridControl1.DataSource = Producto_BL.Listar_Todos("", 0, "", "", "", False, "", False, False, Nothing)
            If ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then
                If ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                    If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    Else
                        Dim _Existe_Logo_Comercial = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))

                        If _Existe_Logo_Comercial = True Then
                            Mostrar_Foto(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                        Else
                        End If

                    End If
                Else
                    Dim _Existe_Genericos = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                    If _Existe_Genericos = True Then
                        Mostrar_Foto(ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                    Else
                        If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                        Else
                            Dim _Existe_Logo_Comercial = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            If _Existe_Logo_Comercial = True Then
                                Mostrar_Foto(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            Else
                            End If
                        End If
                    End If
                End If
            Else
                Dim _Existe_Producto As Boolean = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_productos_pos") & Codigo_Producto & ".JPG")
                If _Existe_Producto = True Then
                    Mostrar_Foto(ConfigurationManager.AppSettings("ruta_productos_pos") & Codigo_Producto & ".JPG")
                Else
                    If ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                        If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                        Else
                            Dim _Existe_Logo_Comercial = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            If _Existe_Logo_Comercial = True Then
                                Mostrar_Foto(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            Else
                            End If

                        End If
                    Else
                        Dim _Existe_Genericos = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                        If _Existe_Genericos = True Then
                            Mostrar_Foto(ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                        Else
                            If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                            Else
                                Dim _Existe_Logo_Comercial = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                                If _Existe_Logo_Comercial = True Then
                                    Mostrar_Foto(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                                Else
                                End If

                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors are shown in an alert and not rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' The new image is assigned before the old one is disposed, so the picture editor never holds
    ''' a disposed image. An Image from FromFile keeps its file open while it lives.
    ''' </summary>
    Private Sub Mostrar_Foto(ByVal Ruta As String)
        Dim _Anterior As Image = peFoto.Image
        peFoto.Image = Image.FromFile(Ruta)
        If _Anterior IsNot Nothing Then _Anterior.Dispose()
    End Sub
    ''' <summary>
    ''' GetTempFileName creates an empty file whose name, plus a suffix, gives the export path; e.g.
    ''' "X.tmp" yields "X.tmp_Inventario.xls". That empty file is then deleted, and the .xls is kept
    ''' and opened with the program registered for it.
    ''' </summary>
    Public Sub Exportar()
        Dim _Temporal As String = My.Computer.FileSystem.GetTempFileName()
        Dim _File = _Temporal + "_Inventario.xls"
        GridView1.ExportToXls(_File)
        My.Computer.FileSystem.DeleteFile(_Temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(_File)
    End Sub
    ''' <summary>
    ''' Errors in the lookup or header loading are only alerted, and Cargar still runs afterwards.
    ''' </summary>
    Public Sub Inicio()
        Try

            cboZona.Properties.DataSource = Zonas_BL.Listar_Todos(String.Empty)
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            ' Set after DataSource so the lookup can match the value to a row.
            cbAlmacen.EditValue = _Codigo_Almacen
            If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
            Else
                Dim _Existe_Logo_Comercial = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                If _Existe_Logo_Comercial = True Then
                    peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                Else
                End If
            End If
            ' A new count keeps the warehouse editable and dates it now. An existing one locks the
            ' warehouse, because its details are fetched by record and warehouse, and shows its
            ' stored date and comment. With format "000", record 7 shows "# 007" and 1234 shows "#
            ' 1234".
            If Id_Registro = 0 Then
                btnAjuste.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.cbAlmacen.Enabled = True
                Me.Text = "Toma de Inventario"
                Me.deFecha.EditValue = Now
            Else
                btnAjuste.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.cbAlmacen.Enabled = False
                Me.Text = "Toma de Inventario (# " & Me._Id_Registro.ToString("000") & ")"
                BE = TomaInventario_BL.Obtener_Cabecera(Me._Id_Registro, Me._Codigo_Almacen)
                Me.deFecha.EditValue = BE.Fecha
                Me.txtComentario.EditValue = BE.Glosa
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        Cargar()
        ' Must run after Cargar. Cargar disables btnGrabar and it stays disabled while the details
        ' load. Cargar_Fin enables it after a successful load if the period is open.
        ValidaPeriodo()
    End Sub

    ''' <summary>
    ''' Runs from Inicio and on every date change. If the period is locked, saving is disabled.
    ''' Otherwise it is enabled only when no detail load is running and TB exists; during the first
    ''' load the worker is busy, so the button stays off until Cargar_Fin.
    ''' </summary>
    Sub ValidaPeriodo()
        Dim _Periodo_Bloqueado As Boolean = Util.validaPeriodoDia(deFecha.EditValue)
        If _Periodo_Bloqueado Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            btnGrabar.Enabled = False
        Else
            btnGrabar.Enabled = Not BackgroundWorker1.IsBusy AndAlso TB IsNot Nothing
        End If
    End Sub

    ''' <summary>
    ''' Copies the warehouse into the field the worker reads, then disables every editing action and
    ''' shows the progress item for the length of the load. RunWorkerAsync throws if
    ''' BackgroundWorker1 is already busy.
    ''' </summary>
    Public Sub Cargar()
        Me._Codigo_Almacen = cbAlmacen.EditValue
        busGeneral.Enabled = False
        btnAjuste.Enabled = False
        btnImportar.Enabled = False
        btnEliminar.Enabled = False
        btnGrabar.Enabled = False
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' The exception is reduced to a message so Cargar_Fin can report it on the UI thread; TB keeps
    ''' its previous value on failure.
    ''' </summary>
    Public Sub Cargar_Inicio()
        Msje_Error = ""
        Try
            TB = TomaInventario_BL.Listar_Todos_Detalles(Me._Id_Registro, Me._Codigo_Almacen)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' btnAjuste is re-enabled even when the load fails, since its visibility already decides
    ''' whether it is offered. On success the other actions return, and saving follows the same
    ''' period check as ValidaPeriodo.
    ''' </summary>
    Public Sub Cargar_Fin()
        btnAjuste.Enabled = True
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
            busGeneral.Enabled = True
            btnImportar.Enabled = True
            btnEliminar.Enabled = True
            btnGrabar.Enabled = Not Util.validaPeriodoDia(deFecha.EditValue)
        End If
    End Sub


    ''' <summary>
    ''' Rejects products whose first search row has flag_no_kardex "S", then requires both a zone
    ''' and a product. A code already in TB gets its first matching line's cantidad raised by one,
    ''' whatever zone that line has; otherwise a new line with cantidad 1 is added for the current
    ''' zone. Example: scanning one code three times leaves a single line with cantidad 3.
    ''' </summary>
    Public Sub Bus_Producto()
        If busGeneral.Codigo <> "" Then
            If busGeneral.Tabla.Rows(0)("flag_no_kardex") = "S" Then
                AlertControl1.Show(Me, "Error", "El Producto no mueve Kardex", "error", My.Resources.problema)
                busGeneral.Focus()
                Exit Sub
            End If
        End If
        If cboZona.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Seleccione una Zona", "Denegado", My.Resources.problema)
            cboZona.Focus()
            Exit Sub
        End If
        If busGeneral.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Seleccione un Producto", "Denegado", My.Resources.problema)
            busGeneral.Focus()
            Exit Sub
        Else

            ' Single quotes are doubled for the filter expression, so a code O'X is matched as
            ' 'O''X'.
            Dim Row() As DataRow = TB.Select("codigo_producto='" & busGeneral.Codigo.Replace("'", "''") & "'")
            If Row.Length > 0 Then
                ' Exit For limits the increment to the first matching line.
                For Each dr As DataRow In Row
                    dr("cantidad") += 1
                    Exit For
                Next
            Else
                Dim NewRow As DataRow = TB.NewRow
                ' A new line is numbered one past the highest secuencia in the table, e.g. with a
                ' highest of 3 it gets secuencia 4.
                Dim _Max As Object = TB.Compute("MAX(secuencia)", "")
                NewRow("secuencia") = If(IsDBNull(_Max), 0, CInt(_Max)) + 1
                NewRow("codigo_producto") = busGeneral.Codigo
                NewRow("producto") = busGeneral.Descripcion
                NewRow("cantidad") = 1
                NewRow("idzona") = Me.cboZona.EditValue
                NewRow("zona") = Me.cboZona.Text
                TB.Rows.Add(NewRow)
                GridView1.RefreshData()
                GridView1.BestFitColumns()
            End If


        End If
    End Sub
    ''' <summary>
    ''' UpdateCurrentRow first commits a quantity still being typed in the grid, so the checks below
    ''' see it. Saving then needs no zero quantities, a warehouse and a comment, and the dialog must
    ''' return Tag "1" with a positive Respuesta.
    ''' </summary>
    Public Sub Grabar()
        GridView1.UpdateCurrentRow()
        Dim _Mensaje As Mensaje_Confirmacion
        For Each dr As DataRow In TB.Rows
            ' Only a quantity exactly equal to zero stops the save.
            If dr("cantidad") = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese la cantidad.", "", My.Resources.problema)
                Exit Sub
            End If
        Next
        If cbAlmacen.EditValue = Nothing Or txtComentario.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Faltan datos por ingresar aun.", "", My.Resources.problema)
            Exit Sub
        Else
            _Mensaje = New Mensaje_Confirmacion
            _Mensaje.Titulo = "Toma de Inventario"
            _Mensaje.Mensaje = "¿Desea Generar la Toma de Inventario?"
            _Mensaje.ShowDialog()
            If _Mensaje.Tag = "1" Then
                If _Mensaje.Respuesta = True Then
                    BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnImportar.Enabled = False
                    btnEliminar.Enabled = False
                    btnGrabar.Enabled = False
                    busGeneral.Enabled = False
                    btnAjuste.Enabled = False
                    ' GrabarInventario reads controls, so it runs here on the UI thread before the
                    ' worker starts.
                    GrabarInventario()
                    BackgroundWorker2.RunWorkerAsync()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lines are numbered 1..n in table order, ignoring their stored secuencia; e.g. after the
    ''' second of three lines is deleted, the remaining two are saved as 1 and 2. Rows removed by
    ''' Eliminar are already gone from TB.Rows through AcceptChanges.
    ''' </summary>
    Public Sub GrabarInventario()
        Dim _secuencia As Integer = 0

        BE.Codigo_Inventario = Me._Id_Registro
        BE.Codigo_Almacen = cbAlmacen.EditValue
        BE.Fecha = deFecha.EditValue
        BE.Glosa = txtComentario.EditValue
        Dim _Detalles As New List(Of TomaInventario_BE.DetalleBE)
        Dim _Detalle As TomaInventario_BE.DetalleBE
        For Each dr As DataRow In TB.Rows
            _Detalle = New TomaInventario_BE.DetalleBE
            _secuencia = _secuencia + 1
            _Detalle.Secuencia = _secuencia
            _Detalle.Codigo_Producto = dr("codigo_producto")
            _Detalle.Cantidad = dr("cantidad")
            _Detalle.IdZona = dr("idzona")
            _Detalles.Add(_Detalle)
        Next
        BE.Detalles = _Detalles
    End Sub

    ''' <summary>
    ''' A zero Id_Registro creates the count and any other value updates it; only the boolean result
    ''' and any exception message leave this thread.
    ''' </summary>
    Public Sub Grabar_Inicio()
        Msje_Error = ""
        Try
            If Me._Id_Registro = 0 Then
                Grabar_Inventario = TomaInventario_BL.Nuevo(BE)
            Else
                Grabar_Inventario = TomaInventario_BL.Actualiza(BE)
            End If
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' The controls are re-enabled before the result is checked, so a failed save can be retried;
    ''' only a true result closes the form.
    ''' </summary>
    Public Sub Grabar_Fin()
        Try
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnImportar.Enabled = True
            btnEliminar.Enabled = True
            btnGrabar.Enabled = True
            busGeneral.Enabled = True
            btnAjuste.Enabled = True
            If Msje_Error <> "" Then
                AlertControl1.Show(Me, "Error", "No se grabo el Inventario", Msje_Error, My.Resources.problema)
                Exit Sub
            Else
                If Me._Id_Registro = 0 Then
                    If Grabar_Inventario = True Then
                        AlertControl1.Show(Me, "Inventario Grabado", "Se grabo el Inventario: " & txtComentario.EditValue, "Ok", My.Resources.ok)
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Error", "No se grabo el Inventario", "error", My.Resources.problema)
                    End If
                Else
                    If Grabar_Inventario = True Then
                        AlertControl1.Show(Me, "Inventario Actualizado", "Se actualizo el Inventario: " & txtComentario.EditValue, "Ok", My.Resources.ok)
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Error", "No se actualizo el Inventario", "error", My.Resources.problema)
                    End If
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Val turns an empty or missing focused secuencia into 0, which is treated as no selection.
    ''' Lines with that secuencia are deleted, and AcceptChanges then drops them from TB for good,
    ''' so GrabarInventario never sees them. It also commits any other pending row changes, even
    ''' when the dialog is cancelled.
    ''' </summary>
    Public Sub Eliminar()
        If Val(GridView1.GetFocusedRowCellValue("secuencia")) > 0 Then
            Dim _Mensaje = New Mensaje_Confirmacion
            _Mensaje.Titulo = "Eliminar"
            _Mensaje.Mensaje = "Eliminar el Producto : " & GridView1.GetFocusedRowCellValue("producto")
            _Mensaje.ShowDialog()
            If _Mensaje.Tag = "1" Then
                If _Mensaje.Respuesta = True Then
                    Dim _Producto As String = GridView1.GetFocusedRowCellValue("producto")
                    Dim Row() As DataRow = TB.Select("secuencia='" & GridView1.GetFocusedRowCellValue("secuencia") & "'")
                    For Each dr As DataRow In Row
                        dr.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & _Producto, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        TB.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()

    End Sub

    ''' <summary>
    ''' An accepted import replaces TB entirely and discards lines already entered. The imported
    ''' table needs the codigo_producto, cantidad and idzona columns read by GrabarInventario, and
    ''' secuencia for Bus_Producto and Eliminar.
    ''' </summary>
    Public Sub Importar()
        Dim _Frm As New Importar_TomaInventario
        _Frm.Tipo_Validador = Definiciones.eImportar_Excel.Toma_Inventario
        _Frm.ShowDialog()
        If _Frm.Tag = "1" Then
            TB = Nothing
            TB = _Frm.Tabla
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Opens the adjustment form for this warehouse and record; btnAjuste is shown only for
    ''' existing records.
    ''' </summary>
    Public Sub Ajuste()
        Dim _Frm As New Ajuste
        _Frm.Codigo_Almacen = cbAlmacen.EditValue
        _Frm.Id_Registro = Me._Id_Registro
        _Frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Adds a line when a product is already chosen, then clears the search text and the zone for
    ''' the next pair.
    ''' </summary>
    Private Sub cboZona_EditValueChanged(sender As Object, e As EventArgs) Handles cboZona.EditValueChanged
        If cboZona.EditValue <> Nothing Then
            Bus_Producto()
        End If
        If busGeneral.Codigo <> "" Then 'Produto por Codigo
            busGeneral.popTexto.EditValue = ""
            busGeneral.Focus()
            cboZona.EditValue = ""
        End If
    End Sub

    ''' <summary>
    ''' Skipped while the form reports it is initializing; after that, every date change rechecks
    ''' the period lock.
    ''' </summary>
    Private Sub deFecha_EditValueChanged(sender As Object, e As EventArgs) Handles deFecha.EditValueChanged
        If Not Me.IsInitializing Then ValidaPeriodo()
    End Sub

End Class
