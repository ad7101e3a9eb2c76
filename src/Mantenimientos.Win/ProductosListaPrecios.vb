' Lets the user pick products for a price list. The user filters by category, line and search
' text, or loads an Excel file of codes and prices, then checks rows in the grid and confirms.
' Actualizar and Nuevo copy the search inputs from controls into fields on the UI thread and start
' BackgroundWorker1. Actualizar_Inicio queries on the worker thread into TBNuevo and Msje_Error,
' and Actualizar_Fin, back on the UI thread, binds the result. Grabar leaves the checked rows in
' Filas, sets Tag to "1" and closes, so the caller should read Tag, Filas and Filtro_busqueda
' after the form closes.
Imports TelviZo.BusinessEntities.General
Imports System.ComponentModel
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Public Class ProductosListaPrecios
    ''' <summary>
    ''' Table bound to the grid. It is replaced by TBNuevo after each successful query, and Grabar
    ''' takes the checked "ok" rows from it.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Filled on the worker thread and only handed to TB in Actualizar_Fin, so the grid is never
    ''' rebound from the background thread.
    ''' </summary>
    Dim TBNuevo As DataTable
    ''' <summary>
    ''' Rows already in the caller's price list. Grabar uses them to reject products already present
    ''' for the chosen price type, matched by codigo_producto and idprecio.
    ''' </summary>
    Private _TBListaActual As New DataTable
    Dim Codigo_Categoria As String
    Dim Codigo_Linea As String
    Dim Filtro As String
    Dim Msje_Error As String
    Dim TipoBusqueda As eTipoBusqueda
    Dim _idProveedor As Integer

    ''' <summary>
    ''' Number of rows in the last Excel import. While it is nonzero, Grabar skips the duplicate
    ''' check, because an import is meant to update existing entries.
    ''' </summary>
    Dim contExcel As Integer
    Dim _codigo_moneda As String

    Dim _codigo_almacen As String
    Dim _centro_costo As String
    Dim _fecha_entrega As Date
    Dim _filtro_busqueda As String
    ''' <summary>
    ''' Imported rows with codigo_producto, precio_unitario and porc_descuento. It is cleared once
    ''' their prices have been copied onto the query result.
    ''' </summary>
    Dim TBExcel As New DataTable
    Dim _Flag_Partida As Boolean
    ''' <summary>
    ''' Extra condition text passed to Producto_BL.Listar_Todos2. The import fills it with an IN
    ''' list of codes, and Actualizar_Inicio adds the state and FLAG_PADRE conditions to it.
    ''' </summary>
    Dim filtroGeneral As String

#Region "Propiedades"

    Public Property TBListaActual As DataTable
        Get
            Return _TBListaActual
        End Get
        Set(ByVal value As DataTable)
            _TBListaActual = value
        End Set
    End Property
    Public Property Centro_costo As String
        Get
            Return _centro_costo
        End Get
        Set(ByVal value As String)
            _centro_costo = value
        End Set
    End Property


    Public Property Codigo_almacen As String
        Get
            Return _codigo_almacen
        End Get
        Set(ByVal value As String)
            _codigo_almacen = value
        End Set
    End Property


    Public Property Fecha_entrega As Date
        Get
            Return _fecha_entrega
        End Get
        Set(ByVal value As Date)
            _fecha_entrega = value
        End Set
    End Property

    Public Property Filtro_busqueda As String
        Get
            Return _filtro_busqueda
        End Get
        Set(ByVal value As String)
            _filtro_busqueda = value
        End Set
    End Property

    Public Property Flag_Partida As Boolean
        Get
            Return _Flag_Partida
        End Get
        Set(ByVal value As Boolean)
            _Flag_Partida = value
        End Set
    End Property

    Public Property Codigo_moneda As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property

    ''' <summary>
    ''' Output of Grabar: the checked rows of TB, read by the caller after the form closes.
    ''' </summary>
    Dim _Filas As DataRow()
    Public Property Filas As DataRow()
        Get
            Return _Filas
        End Get
        Set(ByVal value As DataRow())
            _Filas = value
        End Set
    End Property

    Dim _Partida As String
    Public Property Partida As String
        Get
            Return _Partida
        End Get
        Set(ByVal value As String)
            _Partida = value
        End Set
    End Property
    Public Property IdProveedor As Integer
        Get
            Return _idProveedor
        End Get
        Set(ByVal value As Integer)
            _idProveedor = value
        End Set
    End Property

#End Region

#Region "Eventos"

    ''' <summary>
    ''' If a query is running, Yes requests cancellation and lets the form close. No or Cancel keep
    ''' the form open.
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

    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" tells the caller that nothing was chosen. Grabar sets "1" instead.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub


    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' The event fires before the new value is stored, so SetFocusedValue commits the check first.
    ''' Toggling "ok" either way resets cantidad to 1, and typing a quantity checks the row.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        If e.Column.FieldName = "ok" Then
            GridView1.SetFocusedValue(e.Value)
            GridView1.SetFocusedRowCellValue("cantidad", 1)
            GridView1.UpdateCurrentRow()
        ElseIf e.Column.FieldName = "cantidad" Then
            GridView1.SetFocusedRowCellValue("ok", True)
            GridView1.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub


    ''' <summary>
    ''' Runs on the worker thread, so Actualizar_Inicio must work only from fields set beforehand
    ''' and must not touch controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub cbCategoria_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Auditoria()
    End Sub

#End Region

#Region "Procedimientos"

    ''' <summary>
    ''' Takes the grid highlight colours from the TB_Estados rows for states '01' and '02'. If
    ''' either row is missing, drColor(0) throws and the error is shown as an alert. Users with the
    ''' ADMIN_CADENA credential see the bottle and box codes instead of the quantity column.
    ''' </summary>
    Sub Inicio()

        Try

            'COLORES
            Dim drColor As DataRow() = TB_Estados.Select("codigo_estado='01'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(drColor(0).Item("id_color"))
            drColor = TB_Estados.Select("codigo_estado='02'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(drColor(0).Item("id_color"))

            'CARGAR COMBOS
            cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")
            cbEmpresa.DataSource = Empresa_BL.Lista_CB("")

            colCodigoCars.Visible = False
            colMoneda.Visible = False
            colFlagAcuerdo.Visible = False
            colCompra.Visible = False
            colCodigoBotella.Visible = False
            colCodigoCaja.Visible = False

            If CredencialSistema = eCredencial.ADMIN_CADENA Then
                colCodigoBotella.Visible = True
                colCodigoCaja.Visible = True
                colCantidad.Visible = False
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        ' A cleared combo is passed on to the query as an empty string.
        If cbCategoria.EditValue = Nothing Then
            Codigo_Categoria = ""
        Else
            Codigo_Categoria = cbCategoria.EditValue
        End If

        If cbLinea.EditValue = Nothing Then
            Codigo_Linea = ""
        Else
            Codigo_Linea = cbLinea.EditValue
        End If

        ' An empty text box keeps the previous Filtro and TipoBusqueda. For example, after Nuevo
        ' sets Filtro to a new code, a later search with a blank box still searches that code.
        If txtFlitro.EditValue = Nothing Then
            If Filtro = Nothing Then
                Filtro = ""
            End If
        Else
            Filtro = txtFlitro.EditValue

            ' Maps the radio index to a search type. Any other index leaves the previous
            ' TipoBusqueda.
            If rgFiltro.SelectedIndex = 0 Then
                TipoBusqueda = eTipoBusqueda.Todos
            ElseIf rgFiltro.SelectedIndex = 1 Then
                TipoBusqueda = eTipoBusqueda.Descripcion
            ElseIf rgFiltro.SelectedIndex = 2 Then
                TipoBusqueda = eTipoBusqueda.CodigoCompra
            ElseIf rgFiltro.SelectedIndex = 3 Then
                TipoBusqueda = eTipoBusqueda.Codigo
            End If

        End If

        ' Nothing converts to the enum's zero value, which shows the progress item. Actualizar_Fin
        ' hides it again with Never.
        BarEditItem1.Visibility = Nothing
        btnNuevo.Enabled = False
        btnBuscar.Enabled = False

        ' The buttons stay disabled until Actualizar_Fin, so a second run cannot be started while
        ' one is busy.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub Actualizar_Inicio()
        'aqui se hace la consulta
        Msje_Error = ""
        Try

            ' Example: after importing codes A and B the condition becomes "a.codigo_producto in
            ' ('A','B') and a.codigo_estado='01' and a.FLAG_PADRE='S' ". With no condition, only
            ' the state and FLAG_PADRE parts are used.
            If filtroGeneral = Nothing Or Trim(filtroGeneral) = "" Then
                filtroGeneral += " a.codigo_estado='01' and a.FLAG_PADRE='S' "
            Else
                filtroGeneral += " and a.codigo_estado='01' and a.FLAG_PADRE='S' "
            End If

            TBNuevo = Producto_BL.Listar_Todos2(Filtro, TipoBusqueda, Codigo_Categoria, Codigo_Linea, filtroGeneral, IdProveedor, 0, "N")

            ' Copies imported prices onto matching products. Apostrophes are doubled for the
            ' Select expression, so O'B is searched as 'O''B'. If several imported rows share a
            ' code, the last one wins.
            If Not IsNothing(TBExcel) Then
                If TBExcel.Rows.Count > 0 Then
                    For Each dr As DataRow In TBNuevo.Rows
                        Dim ListaPrecios As DataRow() = TBExcel.Select("codigo_producto='" & dr("codigo_producto").ToString().Replace("'", "''") & "'")
                        For I As Integer = 0 To ListaPrecios.Length - 1
                            Dim fila As DataRow = ListaPrecios(I)
                            dr("importe") = fila("precio_unitario")
                            dr("porc_descuento") = fila("porc_descuento")
                        Next
                    Next
                End If
            End If

            ' Accepting makes the overlaid prices the rows' current values instead of pending
            ' edits.
            TBNuevo.AcceptChanges()

        Catch ex As Exception
            ' The message is stored rather than shown because this code runs off the UI thread.
            ' Actualizar_Fin reports it.
            Msje_Error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so it is where controls are updated and
    ''' the grid is rebound.
    ''' </summary>
    Sub Actualizar_Fin()

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnBuscar.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            TB = TBNuevo

            ' Repeats the price overlay and also checks each imported row, so Grabar picks them
            ' up. Afterwards filtroGeneral and TBExcel are cleared so the next plain search is not
            ' limited to the imported codes.
            If Not IsNothing(TBExcel) Then
                If TBExcel.Rows.Count > 0 Then
                    For Each dr As DataRow In TB.Rows
                        Dim ListaPrecios As DataRow() = TBExcel.Select("codigo_producto='" & dr("codigo_producto").ToString().Replace("'", "''") & "'")
                        For I As Integer = 0 To ListaPrecios.Length - 1
                            Dim fila As DataRow = ListaPrecios(I)
                            dr("importe") = fila("precio_unitario")
                            dr("porc_descuento") = fila("porc_descuento")
                            dr("ok") = True
                        Next
                    Next
                    TB.AcceptChanges()
                    filtroGeneral = ""
                    TBExcel.Clear()
                End If
            End If


            Me.GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If

    End Sub
    Sub Grabar()
        Try

            ' Val returns 0 for an empty or non-numeric code, and that case is refused.
            If Val(cboTipoPrecio.Codigo) = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un Tipo de Precio.", "", My.Resources.problema)
                Exit Sub
            End If

            ' Comparing the boolean column with the text 'True' selects the checked rows.
            Dim Fila As DataRow() = TB.Select("ok='" & True & "'")

            For i As Integer = 0 To Fila.Length - 1

                Dim dr As DataRow = Fila(i)

                ' This check runs only when the caller supplied an existing list and no import is
                ' active. The first match aborts the whole save with a message naming the product
                ' code.
                If TBListaActual.Rows.Count > 0 And contExcel = 0 Then
                    Dim FilaActual As DataRow() = TBListaActual.Select("codigo_producto='" & dr("codigo_producto").ToString().Replace("'", "''") & "' and idprecio=" & cboTipoPrecio.Codigo & "")
                    For j As Integer = 0 To FilaActual.Length - 1
                        Dim dr2 As DataRow = FilaActual(j)
                        AlertControl1.Show(Me, "Denegado", "El código " & dr2("codigo_producto") & " ya se encuentra en la lista de precios.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If

            Next

            ' Commits the focused row's pending edit so the selection at the next Select includes
            ' it.
            GridView1.UpdateCurrentRow()

            If GridView1.RowCount = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "No ha elegido ningun producto.", "", My.Resources.problema)
                Exit Sub
            End If

            _Filas = TB.Select("ok='" & True & "'")

            If _Filas.Length = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe elegido al menos un producto.", "", My.Resources.problema)
                Exit Sub
            End If

            Me.Tag = "1"
            ' Passes the search text back to the caller along with the chosen rows.
            Filtro_busqueda = (txtFlitro.EditValue)


            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Exportar()

        Dim Todo As String
        ' GetTempFileName creates an empty temp file, and the suffix gives a second name ending in
        ' .xls. Process.Start then opens that file with whatever program is associated with .xls.
        Todo = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
        GridView1.ExportToXls(Todo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(Todo)

    End Sub
    Sub Auditoria()
        ' Opens the audit viewer for the focused row's idauditoria and runs the search again after
        ' the viewer closes.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim form As New Ver_Auditoria
            form.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            form.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' After the product editor closes, category and line are cleared and the search switches to
    ''' that editor's Id_Registro by code, so the newly created product is listed.
    ''' </summary>
    Sub Nuevo()
        Try
            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If

            Dim form As New Man_Producto_Edit
            form.ShowDialog()

            Codigo_Categoria = ""
            Codigo_Linea = ""
            Filtro = form.Id_Registro
            TipoBusqueda = eTipoBusqueda.Codigo

            BarEditItem1.Visibility = Nothing
            btnNuevo.Enabled = False
            btnBuscar.Enabled = False

            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Runs only after the user confirms. Importar_Excel returning Tag 1 means rows were loaded,
    ''' and their codes then restrict the next query.
    ''' </summary>
    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick

        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        Dim f As New Mensaje_Confirmacion()
        f.Titulo = "Productos"
        f.Mensaje = "Si el Código de Producto ya existe en la Lista de Precios, se actualiza la información. Si no existe, el Código de Producto se agrega a la Lista de Precios ¿Desea actualizar?"
        f.ShowDialog()

        If f.Respuesta = True Then
            Dim form As New Importar_Excel
            filtroGeneral = ""
            form.ShowDialog()

            If form.Tag = 1 Then
                Dim codigo As String = ""
                TBExcel = form.Tabla
                contExcel = TBExcel.Rows.Count

                For Each fila As DataRow In TBExcel.Rows
                    ' Example: codes A and O'B build "'A','O''B',", and the trailing comma is
                    ' removed below.
                    codigo += "'" & fila("codigo_producto").ToString().Replace("'", "''") & "',"
                Next

                ' Drops the trailing comma. With no imported rows there is nothing to search.
                If codigo = "" Then Exit Sub
                codigo = codigo.Substring(0, codigo.Length - 1)

                filtroGeneral = "a.codigo_producto in (" & codigo & ")"

                ' Reuses the current category, line, text filter and search type together with the
                ' imported code list.
                Actualizar()

            End If

        End If
    End Sub
End Class
