' Edits one supplier agreement: a header (supplier, currency, start and expiry dates, title, note)
' and a grid of product lines held in the DataTable tb. On Load, inicio either builds an empty
' schema for a new agreement (Id_Registro = 0) or loads the header and lines through
' AcuerdoProveedor_BL, so Id_Registro has to be set before the form loads. Lines are added from a
' product picker and removed from the grid. guardar validates the header, asks for confirmation,
' copies form and table into the shared BE through prepara, then calls nuevo or actualiza. Other
' toolbar buttons export the grid, send a saved agreement for approval and show price information
' for the focused product.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports System.Configuration
Imports System.Data
Imports System.Data.SqlClient
Imports System
Public Class TranAcuerdoProveedor_edit
    ''' <summary>
    ''' Reused on every save; prepara overwrites its header fields and replaces Detalles each time.
    ''' </summary>
    Dim BE As New AcuerdosProveedor_BE
    ''' <summary>
    ''' Grid data source. The rest of the form reads its columns codigo_producto, producto,
    ''' codigo_unimed, unidad_medida, let_time, importe and porc_descuento by name.
    ''' </summary>
    Dim tb As New DataTable
    ''' <summary>
    ''' Taken from the loaded header and passed back through prepara; stays 0 for an agreement that
    ''' has not been loaded.
    ''' </summary>
    Dim idAuditoria As Integer
    Dim _Id_Registro As Integer
    ''' <summary>
    ''' 0 means a new agreement; guardar sets it to the id returned by nuevo.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick


        ' The picker opens only when the header is complete.
        If validaCabecera() = True Then


            Dim f As New TranAcuerdoProveedorProducto
            f.ShowDialog()
            ' Tag 1 marks an accepted selection, whose chosen rows are exposed through Filas.
            If f.Tag = 1 Then

                For Each dr As DataRow In f.Filas
                    Dim drGrid As DataRow = tb.NewRow
                    ' The duplicate check filters by code inside single quotes, e.g. P001 gives
                    ' codigo_producto = 'P001'; a match raises an alert and that row is skipped,
                    ' while the other picked rows are still added.
                    Dim dFilas() As DataRow = tb.Select("codigo_producto = '" & dr("codigo_producto") & "'")
                    If dFilas.Length > 0 Then
                        AlertControl1.Show(Me, "Degenedo", "El Producto " & dr("codigo_producto") & " se encuentra en lista.", "", My.Resources.problema)
                    Else
                        drGrid("codigo_producto") = dr("codigo_producto")
                        drGrid("producto") = dr("producto")
                        drGrid("codigo_unimed") = dr("codigo_unimed")
                        drGrid("unidad_medida") = dr("unidad_medida")
                        ' A null let_time becomes an empty string, because the new-mode schema
                        ' disallows nulls in every column.
                        drGrid("let_time") = IIf(IsDBNull(dr("let_time")), "", dr("let_time"))
                        ' Both amounts start at zero on each added line.
                        drGrid("importe") = 0
                        drGrid("porc_descuento") = 0
                        tb.Rows.Add(drGrid)
                    End If

                Next


            End If

            ' The grid is refreshed whenever the header is valid, even if the picker was
            ' cancelled.
            grdAcuerdos.RefreshDataSource()
            grdAcuerdos.Refresh()
            GridView1.BestFitColumns()
        End If

    End Sub
    ''' <summary>
    ''' Checks all four header fields without stopping at the first gap, showing one alert per
    ''' missing field, and returns False if any is missing. If both combos are empty, cboMoneda gets
    ''' focus last and keeps it.
    ''' </summary>
    Function validaCabecera() As Boolean
        Dim valor As Boolean = True
        If cboProveedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Campo requerido", "Falta elegir el Proveedor", "", My.Resources.problema)
            cboProveedor.Focus()
            valor = False
        End If

        If cboMoneda.Codigo = Nothing Then
            AlertControl1.Show(Me, "Campo requerido", "Falta elegir una moneda", "", My.Resources.problema)
            cboMoneda.Focus()
            valor = False
        End If
        If dtkFechaInicio.Text = "" Then
            AlertControl1.Show(Me, "Campo requerido", "Falta elegir una fecha de inicio", "", My.Resources.problema)
            valor = False
        End If
        If dtkCaducidad.Text = "" Then
            AlertControl1.Show(Me, "Campo requerido", "Falta elegir una fecha de caducidad", "", My.Resources.problema)
            valor = False
        End If
        Return valor
    End Function
    Private Sub TranAcuerdoProveedor_edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Sub inicio()
        ' New mode builds the schema; edit mode loads both header and lines from
        ' AcuerdoProveedor_BL.
        If Id_Registro = 0 Then
            ' Guard against adding the columns twice: guardar calls inicio again when nuevo
            ' returns 0, and adding an existing column name to a DataTable throws.
            If tb.Columns.Count = 0 Then

            Dim colCodProducto As DataColumn = New DataColumn
            colCodProducto.DataType = Type.GetType("System.String")
            colCodProducto.AllowDBNull = False
            colCodProducto.Caption = "Codigo"
            colCodProducto.ColumnName = "codigo_producto"
            tb.Columns.Add(colCodProducto)

            Dim colNombreProducto As DataColumn = New DataColumn
            colNombreProducto.DataType = Type.GetType("System.String")
            colNombreProducto.AllowDBNull = False
            colNombreProducto.Caption = "Producto"
            colNombreProducto.ColumnName = "producto"
            tb.Columns.Add(colNombreProducto)

            Dim colCodUnimed As DataColumn = New DataColumn
            colCodUnimed.DataType = Type.GetType("System.String")
            colCodUnimed.AllowDBNull = False
            colCodUnimed.Caption = "codigo_unimed"
            colCodUnimed.ColumnName = "codigo_unimed"
            tb.Columns.Add(colCodUnimed)

            Dim colimporte As DataColumn = New DataColumn
            colimporte.DataType = Type.GetType("System.Decimal")
            colimporte.AllowDBNull = False
            colimporte.Caption = "importe"
            colimporte.ColumnName = "importe"
            tb.Columns.Add(colimporte)

            Dim colUnidadMedida As DataColumn = New DataColumn
            colUnidadMedida.DataType = Type.GetType("System.String")
            colUnidadMedida.AllowDBNull = False
            colUnidadMedida.Caption = "U.M."
            colUnidadMedida.ColumnName = "unidad_medida"
            tb.Columns.Add(colUnidadMedida)

            Dim colPorcDscto As DataColumn = New DataColumn
            ' Unlike importe, this column is string typed, so the 0 assigned on add is stored as
            ' text.
            colPorcDscto.DataType = Type.GetType("System.String")
            colPorcDscto.AllowDBNull = False
            colPorcDscto.Caption = "% Dscto."
            colPorcDscto.ColumnName = "porc_descuento"
            tb.Columns.Add(colPorcDscto)


            Dim colLetTime As DataColumn = New DataColumn
            colLetTime.DataType = Type.GetType("System.String")
            colLetTime.AllowDBNull = False
            colLetTime.Caption = "Let Time"
            colLetTime.ColumnName = "let_time"
            tb.Columns.Add(colLetTime)
            End If

            grdAcuerdos.DataSource = tb
            GridView1.BestFitColumns()

        Else
            Dim ACB As AcuerdosProveedor_BE = AcuerdoProveedor_BL.traerAcuerdoCabecera(Id_Registro)
            cboProveedor.Codigo = ACB.IdProveedor
            cboMoneda.Codigo = ACB.Codigo_moneda
            dtkFechaInicio.EditValue = ACB.Fecha_inicio
            dtkCaducidad.EditValue = ACB.Fecha_caducidad
            txtObservacion.EditValue = ACB.Observacion
            txtTitulo.EditValue = ACB.Titulo
            ' Pads the id to six digits, e.g. 42 gives "Acuerdo N° 000042".
            Me.Text = "Acuerdo N° " & Id_Registro.ToString("000000")
            idAuditoria = ACB.IdAuditoria


            ' tb is replaced wholesale, so in edit mode the grid's columns come from the table the
            ' business layer returns.
            tb = AcuerdoProveedor_BL.traerAcuerdoDetalle(Id_Registro)
            grdAcuerdos.DataSource = tb
            GridView1.BestFitColumns()

        End If
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim f As New Man_Proveedor_Edit
        ' The supplier form opens only when a supplier is chosen.
        If cboProveedor.Codigo <> "" Then
            f.Id_Registro = cboProveedor.Codigo
            f.ShowDialog()
        End If
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        guardar()
    End Sub
    Sub guardar()
        ' Validation runs before the confirmation dialog, so an incomplete header never reaches
        ' prepara.
        If validaCabecera() = False Then Exit Sub
        Dim msg As New Mensaje_Confirmacion
        msg.Titulo = "Orden de Compra"
        msg.Mensaje = "¿Desea Grabar el Acuerdo?"
        msg.ShowDialog()
        If msg.Respuesta Then
            prepara()
            ' For a new agreement, each line's product is checked against existing agreements
            ' first; the first conflict shows the product and agreement id and aborts the whole
            ' save.
            If Id_Registro = 0 Then
                Dim dt As New DataTable
                For Each dtItem As AcuerdosProveedor_BE.DetalleBE In BE.Detalles
                    dt = AcuerdoProveedor_BL.verificaProductoConAcuerdo(dtItem.Codigo_producto)
                    If dt.Rows.Count > 0 Then
                        AlertControl1.Show(Me, "Proceso denegado", "El Codigo : " & dt.Rows(0)("Codigo_producto") & " se encuentra en el AC : " & dt.Rows(0)("IdAcuerdo"), "", My.Resources.problema)
                        Exit Sub
                    End If
                Next
                ' nuevo returns the new id, with 0 meaning nothing was saved.
                Id_Registro = AcuerdoProveedor_BL.nuevo(BE)

                If Id_Registro <> 0 Then
                    AlertControl1.Show(Me, "Nuevo Acuerdo", "Se grabo el Acuerdo", "Ok", My.Resources.ok)
                    ' With a nonzero id, inicio now takes the edit branch and reloads header and
                    ' lines from the database.
                    inicio()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el Acuerdo", "error", My.Resources.problema)
                    ' Id_Registro is still 0 here, so inicio rebinds the same tb and the entered
                    ' lines remain.
                    inicio()
                End If
            Else
                ' Updates skip the per-product agreement check done for new agreements.
                If AcuerdoProveedor_BL.actualiza(BE) Then
                    AlertControl1.Show(Me, "Acuerdo Actualizado", "Se actualizo el Acuerdo", "Ok", My.Resources.ok)
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el Acuerdo", "error", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Sub prepara()
        ' Copies the form state into BE; Codigo_Estado is set to "03" on every save, updates
        ' included.
        BE.idacuerdo = Id_Registro
        BE.IdAuditoria = idAuditoria
        BE.Fecha_registro = Now
        ' The company id comes from the "idempresa" key of the application settings.
        BE.IdEmpresa = ConfigurationManager.AppSettings("idempresa")
        BE.IdProveedor = cboProveedor.Codigo
        BE.Codigo_Estado = "03"
        BE.Codigo_moneda = cboMoneda.Codigo

        ' Dates are passed as the editors' display text, not as their EditValue.
        BE.Fecha_inicio = dtkFechaInicio.Text
        BE.Fecha_caducidad = dtkCaducidad.Text
        BE.Observacion = txtObservacion.Text
        BE.Titulo = txtTitulo.Text
        Dim DBE As AcuerdosProveedor_BE.DetalleBE
        Dim listdetalle As New List(Of AcuerdosProveedor_BE.DetalleBE)
        ' Every row currently in tb becomes one detail, in grid order.
        For Each dr As DataRow In tb.Rows
            DBE = New AcuerdosProveedor_BE.DetalleBE
            DBE.Codigo_producto = dr("codigo_producto")
            DBE.Codigo_unimed = dr("codigo_unimed")
            DBE.Importe = dr("importe")
            DBE.Porc_descuento = dr("porc_descuento")
            DBE.Let_time = dr("let_time")

            DBE.Producto = dr("producto")
            listdetalle.Add(DBE)
        Next
        BE.Detalles = listdetalle
    End Sub
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

        ' With no product code on the focused row, only the error alert is shown.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Eliminar"
            msg.Mensaje = "Eliminar el Producto : " & GridView1.GetFocusedRowCellValue("producto")
            msg.ShowDialog()

            ' Deletion needs both the dialog's Tag "1" and a positive answer.
            If msg.Tag = "1" Then
                If msg.Respuesta Then
                    Dim Producto As String = GridView1.GetFocusedRowCellValue("producto")
                    ' Every row with the focused code is deleted, not just the focused row.
                    Dim Filas() As DataRow = tb.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each DENF As DataRow In Filas
                        DENF.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & Producto, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' Runs on every path; it removes rows marked Deleted from tb, so prepara's loop does not
        ' read deleted rows, whose field values cannot be accessed.
        tb.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick

        ' A saved agreement closes without a prompt; an unsaved one asks first.
        If Id_Registro > 0 Then
            Me.Close()
        Else
            Dim msg As New Mensaje_Confirmacion
            msg.Mensaje = "¿Seguro que desea salir sin guardar los cambios?"
            msg.Titulo = "OC"
            msg.ShowDialog()

            If msg.Tag = 1 Then
                If msg.Respuesta Then
                    Me.Close()
                End If
            End If
        End If

    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        Exportar()

    End Sub
    Sub Exportar()
        ' GetTempFileName creates an empty temp file, and the suffix gives the export a separate
        ' name ending in .xls; Process.Start then opens it with the program associated with that
        ' extension.
        Dim fic As String = My.Computer.FileSystem.GetTempFileName() & "_Productos.xls"
        Me.GridView1.ExportToXls(fic)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(fic)

    End Sub

    Private Sub BarLargeButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem3.ItemClick
        ' Approval needs a saved agreement; Tag 1 on the dialog carries the selected user in
        ' codigo_usuario.
        If Id_Registro > 0 Then
            Dim ef As New EnvioAprobacion
            ef.ShowDialog()
            If ef.Tag = 1 Then
                AcuerdoProveedor_BL.envioAprobacion(Id_Registro, ef.codigo_usuario)
                AlertControl1.Show(Me, "Éxito", "El Acuerdo fue enviado.", "", My.Resources.accept)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe guardar el documento", "", My.Resources.problema)
        End If
    End Sub

    Private Sub btnHistorial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistorial.ItemClick
        ' When the product has an active agreement price, the first row's supplier, currency and
        ' amount are shown; otherwise a price history form opens from 1 January of the current
        ' year as a child of this form's MDI parent.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim codProducto As String = GridView1.GetFocusedRowCellValue("codigo_producto")
            Dim tbPAcuerdoActivo As DataTable = Producto_BL.buscarPrecioAcuerdo(codProducto)
            If tbPAcuerdoActivo.Rows.Count > 0 Then

                AlertControl1.Show(Me, "Precio con Acuerdo", tbPAcuerdoActivo.Rows(0)("proveedor") & vbCrLf & codProducto & " : " & tbPAcuerdoActivo.Rows(0)("moneda") & " " & tbPAcuerdoActivo.Rows(0)("importe"), "", My.Resources.accept)

            Else
                Dim f As New HistorialPrecios
                f.Codigo_producto = codProducto
                f.Fecha_inicio = New Date(Now.Year, 1, 1)
                f.MdiParent = Me.MdiParent

                If f.Visible Then
                    f.Focus()
                Else
                    f.Show()
                End If
                AlertControl1.Show(Me, "Precio Historico", "Buscando precios en todo el " & Now.Year, "", My.Resources.accept)
            End If

        End If

    End Sub
End Class
