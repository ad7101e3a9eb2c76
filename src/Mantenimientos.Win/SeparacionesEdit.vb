' Edits one stock separation: a header (warehouse, responsible user, date, note) and a detail
' table of product quantities bound to the grid. Loading calls inicio, which fills the lookups and
' either starts an empty detail or reloads the header and detail for Idseparacion. The add,
' import, delete and cell-edit handlers all change the shared table TB. guardar validates it,
' copies header and rows into BE through preparar, saves it as new or as an update, then calls
' inicio again to reload. When Seguridad is set, quantities are checked against the disponible
' column both while editing and on save.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils
Imports System.Configuration
Public Class SeparacionesEdit
#Region "Variables"
    ''' <summary>
    ''' Header entity: filled by inicio for an existing separation and by preparar before saving.
    ''' Its CODIGO_ESTADO also decides whether btnEliminar may remove rows.
    ''' </summary>
    Private BE As New Separaciones_BE
    ''' <summary>
    ''' Detail rows shared by every handler; btnImportar replaces the whole object, so the grid must
    ''' be rebound afterwards.
    ''' </summary>
    Private TB As New DataTable
    Private BL As New Separaciones_BL
    ''' <summary>
    ''' Taken from the loaded header and written back by preparar so an update keeps it; it stays 0
    ''' for a new separation.
    ''' </summary>
    Private idauditoria As Integer
    ''' <summary>
    ''' Status of the loaded separation, used in the window title and in the delete denial message;
    ''' only assigned when Idseparacion is nonzero.
    ''' </summary>
    Private BEEstado As Estado_BE
    Private TB_UM As DataTable

#End Region
#Region "Propiedades"
    ''' <summary>
    ''' Turns on the stock checks and, in guardar, selects actualizar instead of actualizaDetalles
    ''' for an existing separation.
    ''' </summary>
    Private _seguridad As Boolean
    Property Seguridad() As Boolean
        Get
            Return _seguridad
        End Get
        Set(ByVal Value As Boolean)
            _seguridad = Value
        End Set
    End Property
    ''' <summary>
    ''' 0 means a new separation; guardar replaces it with the id returned by BL.nuevo, so the next
    ''' save takes the update path.
    ''' </summary>
    Private _idseparacion As Integer
    Public Property Idseparacion() As Integer
        Get
            Return _idseparacion
        End Get
        Set(ByVal Value As Integer)
            _idseparacion = Value
        End Set
    End Property

#End Region
#Region "Procedimientos"
    ''' <summary>
    ''' Runs on load and again after every successful save. For a new separation the detail is still
    ''' fetched with id 0, so the grid gets a table before any row is added. The responsible user
    ''' defaults to the configured usuario_id and is overwritten by the stored one when editing.
    ''' </summary>
    Sub inicio()
        Try
            cboResponsable.Codigo = ConfigurationManager.AppSettings("usuario_id")

            TB_UM = Unidad_Medida_BL.ListaCB
            cbUM.DataSource = TB_UM
            cboAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            If Idseparacion = 0 Then
                Me.Text = "Nueva Separacíon"
                TB = BL.traerDetalleSeparacionesPorID(Idseparacion)
                deFecha.EditValue = Now
                GridControl1.DataSource = TB
            Else
                BE = BL.traerSeparacionPoriD(Idseparacion)
                cboResponsable.Codigo = BE.Responsable
                deFecha.EditValue = BE.FECHA
                cboAlmacen.EditValue = BE.IDALMACEN
                txtGlosa.EditValue = BE.GLOSA

                TB = BL.traerDetalleSeparacionesPorID(Idseparacion)
                GridControl1.DataSource = TB
                GridView1.BestFitColumns()
                idauditoria = BE.IDAUDITORIA
                BEEstado = Estado_BL.Obtener(BE.CODIGO_ESTADO)
                Me.Text = "Separación N° " & Idseparacion & " - " & BEEstado.Estado
                ' Once an existing separation is loaded, the delete button is disabled; nothing in
                ' this class enables it again.
                btnEliminar.Enabled = False

            End If

        Catch ex As Exception
            ' Failures are reported in an alert with the exception text instead of propagating, so
            ' the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub SeparacionesEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        inicio()
    End Sub
    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        producto()
    End Sub
    ''' <summary>
    ''' Opens the product picker for the selected warehouse with the separation flag; Tag 1 means
    ''' the user confirmed. Picked codes already in TB get their quantity added, e.g. 5 existing
    ''' plus 3 picked gives 8. New codes become new rows carrying unit, name and available stock.
    ''' </summary>
    Sub producto()
        Dim MakeForm As New ProductosInvetarios
        MakeForm.Idalmacen = cboAlmacen.EditValue
        MakeForm.Flag_separacion = "S"
        MakeForm.ShowDialog()

        If MakeForm.Tag = 1 Then
            For Each row_detalle As DataRow In MakeForm.Filas
                ' The filter is built by quoting the product code inside the expression.
                Dim rh_d As DataRow() = TB.Select("codigo_producto='" & row_detalle.Item("codigo_producto") & "'")
                If rh_d.Length > 0 Then
                    For Each dr As DataRow In rh_d
                        dr("cantidad") = dr.Item("cantidad") + row_detalle.Item("cantidad")
                    Next
                Else
                    Dim dr As DataRow = TB.NewRow
                    dr("codigo_producto") = row_detalle.Item("codigo_producto")
                    dr("cantidad") = row_detalle.Item("cantidad")
                    dr("codigo_unimed") = row_detalle.Item("codigo_unimed")
                    dr("producto") = row_detalle.Item("producto")
                    dr("disponible") = row_detalle.Item("disponible")
                    TB.Rows.Add(dr)
                End If

            Next
            ' Marks all rows unchanged; preparar reads every row whatever its state, so nothing is
            ' lost for saving.
            TB.AcceptChanges()
            GridView1.RefreshData()
            GridView1.BestFitColumns()
        End If


    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub
    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
    ''' <summary>
    ''' Order matters: commit the open cell edit, check warehouse, check responsible, check stock,
    ''' and only then build BE and save.
    ''' </summary>
    Sub guardar()
        Try
            ' Pushes a value still being typed into TB, so the checks and preparar see it.
            GridView1.UpdateCurrentRow()
            ' Val turns an empty or missing selection into 0, which is refused.
            If Val(cboAlmacen.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un almacén.", "", My.Resources.problema)
                cboAlmacen.Focus()

                Exit Sub
            End If
            If cboResponsable.Codigo = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Responsable.", "", My.Resources.problema)
                cboResponsable.Focus()

                Exit Sub
            End If
            ' With Seguridad on, the first row over its available stock stops the save, e.g.
            ' cantidad 12 with disponible 10 is denied.
            For Each dr As DataRow In TB.Rows
                If Seguridad Then
                    If dr("cantidad") > dr("disponible") Then
                        AlertControl1.Show(Me, "Denegado", "El código " & dr("codigo_producto") & " supera la cantidad disponible, verifique la cantidad,", "", My.Resources.problema)
                        Exit Sub
                    End If
                End If
            Next
            preparar()
            If Idseparacion = 0 Then
                ' A returned id of 0 is treated as a failed insert.
                Idseparacion = BL.nuevo(BE)

                If Idseparacion <> 0 Then
                    AlertControl1.Show(Me, "Éxito", "Se guardo la separación.", "", My.Resources.accept)
                    ' Reloads from the stored data so the title shows the new number and status.
                    inicio()
                Else
                    AlertControl1.Show(Me, "Denegado", "Debe seleccionar un almacén.", "", My.Resources.problema)
                End If
            Else
                ' Without Seguridad only the detail lines are sent through actualizaDetalles; with
                ' it the full entity goes through actualizar.
                If Not Seguridad Then
                    Dim act = BL.actualizaDetalles(BE)
                    If act Then
                        AlertControl1.Show(Me, "Éxito", "Se Actualizo la separación.", "", My.Resources.accept)
                        inicio()
                    End If
                Else
                    Dim act = BL.actualizar(BE)
                    If act Then
                        AlertControl1.Show(Me, "Éxito", "Se Actualizo la separación.", "", My.Resources.accept)
                        inicio()
                    End If

                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the header controls into BE and rebuilds Detalles from every TB row, sending only
    ''' product code and quantity; unit, name and disponible stay on the form.
    ''' </summary>
    Sub preparar()

        BE.GLOSA = txtGlosa.EditValue
        BE.FECHA = deFecha.EditValue
        BE.IDALMACEN = cboAlmacen.EditValue
        BE.IDAUDITORIA = idauditoria
        BE.Responsable = cboResponsable.Codigo
        Dim Lista_Detalle As New List(Of Separaciones_BE.DetallesBE)

        For Each row As DataRow In TB.Rows
            Dim ent As New Separaciones_BE.DetallesBE

            ent.Codigo_producto = row("codigo_producto")
            ent.Cantidad = row("cantidad")
            ent.Codigo_producto = row("codigo_producto")
            Lista_Detalle.Add(ent)
        Next
        BE.Detalles = Lista_Detalle

    End Sub

    ''' <summary>
    ''' Reacts only to cantidad edits. A positive value over disponible is reset to 0 when Seguridad
    ''' is on, e.g. disponible 4 and input 6 gives 0 and an alert. Zero or negative input is always
    ''' forced to 0. Rows are found by the focused row's product code, so every row with that code
    ''' is affected.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

        Try
            If e.Column.FieldName = "cantidad" Then

                If e.Value > 0 Then
                    If Seguridad Then
                        For Each dr As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                            If dr("cantidad") > dr("disponible") Then
                                dr("cantidad") = 0
                                AlertControl1.Show(Me, "Denegado", "El código " & dr("codigo_producto") & " supera la cantidad disponible, verifique la cantidad,", "", My.Resources.problema)
                            End If
                        Next

                    End If
                Else
                    For Each dr As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        dr("cantidad") = 0
                    Next
                End If
            End If

            ' Commits after each edit so later Select and save calls see plain unchanged rows.
            TB.AcceptChanges()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Removal needs a focused code, no served or returned quantity (DBNull counts as 0), a header
    ''' status other than 10 or 31, and a confirmed dialog (Tag "1" and Respuesta True). All rows
    ''' sharing the focused code are deleted.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            If Val(IIf(IsDBNull(GridView1.GetFocusedRowCellValue("cantidad_devuelta")) = True, 0, GridView1.GetFocusedRowCellValue("cantidad_devuelta"))) <> 0 Or Val(IIf(IsDBNull(GridView1.GetFocusedRowCellValue("cantidad_atendida")) = True, 0, GridView1.GetFocusedRowCellValue("cantidad_atendida"))) <> 0 Then
                AlertControl1.Show(Me, "Denegado", "No puede eliminar un item que tiene movimientos.", "", My.Resources.problema)
                Exit Sub
            End If
            If BE.CODIGO_ESTADO = "10" Or BE.CODIGO_ESTADO = "31" Then
                AlertControl1.Show(Me, "Denegado", "No puede eliminar un item en el estado " & BEEstado.Estado & ".", "", My.Resources.problema)
                Exit Sub
            End If
            Dim MakeForm As New Mensaje_Confirmacion
            MakeForm.Titulo = "Eliminar"
            MakeForm.Mensaje = "¿Esta seguro de eliminar el Producto: " & GridView1.GetFocusedRowCellValue("producto") & "?"
            MakeForm.ShowDialog()
            If MakeForm.Tag = "1" Then
                Dim res As Boolean = MakeForm.Respuesta
                If res = True Then
                    Dim des As String = GridView1.GetFocusedRowCellValue("producto")
                    For Each dr As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        dr.Delete()

                    Next
                    AlertControl1.Show(Me, "Eliminando", "Se elimino el Producto: " & des, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro para eliminar", "", My.Resources.problema)

        End If
        ' AcceptChanges after Delete drops the deleted rows from TB, so preparar no longer sends
        ' them. The early exits above skip this step.
        TB.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Requires a warehouse and then discards the current detail: the imported table becomes TB,
    ''' with three decimal columns added. Served and returned quantities are zeroed, and available
    ''' stock is looked up in the kardex per product for the selected warehouse.
    ''' </summary>
    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Try
            If Val(cboAlmacen.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Almacén", "", My.Resources.problema)

            Else
                Dim MakeForm As New Importar_Excel
                MakeForm.ShowDialog()
                If MakeForm.Tag = 1 Then
                    MakeForm.Tabla.Columns.Add("cantidad_atendida", GetType(Decimal))
                    MakeForm.Tabla.Columns.Add("cantidad_devuelta", GetType(Decimal))
                    MakeForm.Tabla.Columns.Add("disponible", GetType(Decimal))
                    TB = MakeForm.Tabla
                    For Each dr As DataRow In TB.Rows
                        dr("cantidad_atendida") = 0
                        dr("cantidad_devuelta") = 0
                        If Val(cboAlmacen.EditValue) > 0 Then
                            dr("disponible") = Kardex_BL.buscarStockDisponible(dr("codigo_producto"), cboAlmacen.EditValue)
                        End If


                    Next
                    TB.AcceptChanges()
                    ' Rebinding is needed because TB now points to a different table.
                    GridControl1.DataSource = TB
                    GridView1.BestFitColumns()

                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        impresion()
    End Sub
    ''' <summary>
    ''' Loads the report's dataset and adds one row per detail line, repeating the header data on
    ''' each: company name and tax id from configuration, warehouse text, responsible description,
    ''' note and date. It also reads unidad_medida from TB.
    ''' </summary>
    Sub impresion()
        Dim Rpt As New Reportes.Win.RptSeperaciones
        Dim TB_Cabecera As New DataSet()
        Dim dr As DataRow = Nothing


        TB_Cabecera = Rpt_Logistica_BL.Separaciones
        For Each dr_de As DataRow In TB.Rows
            dr = TB_Cabecera.Tables(0).NewRow
            dr("empresa_rs") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
            dr("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")
            dr("almacen") = cboAlmacen.Text
            dr("unidad_medida") = dr_de.Item("unidad_medida")
            dr("responsable") = cboResponsable.Descripcion
            dr("glosa") = txtGlosa.EditValue
            dr("fecha") = deFecha.EditValue
            dr("codigo") = dr_de.Item("codigo_producto")
            dr("descripcion") = dr_de.Item("producto")
            dr("stock_disponible") = dr_de.Item("disponible")
            dr("cantidad_atendida") = dr_de.Item("cantidad_atendida")
            dr("cantidad_devuelta") = dr_de.Item("cantidad_devuelta")
            TB_Cabecera.Tables(0).Rows.Add(dr)
        Next
        TB_Cabecera.Tables(0).AcceptChanges()
        ' The report gets its connection string from General.Conexion before the preview opens.
        Rpt.SqlConnection1.ConnectionString = General.Conexion
        Rpt.DataSource = TB_Cabecera
        Rpt.ShowPreview()
    End Sub
#End Region

End Class
