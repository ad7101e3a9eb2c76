' Edits one dispatch: a header with date and gloss, plus a grid of product lines held in the
' DataTable TB. Lines come from three sources: the product picker, a multi-select inventory
' dialog, or an Excel import. The picker and dialog paths merge a repeated product code into its
' existing line by adding quantities, and the import collapses repeated codes into one row. On
' save, validar checks the header and that lines exist, preparar copies the grid rows into
' BE.Detalles with sequence numbers, and the business layer inserts or updates depending on
' whether Iddespacho is zero. Optional speech reads each added product code aloud.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class PrepararDespachoEdit
    ''' <summary>
    ''' TB is the grid's data source and the only store of lines; inicio and the import replace the
    ''' instance and rebind gcDespachos to it.
    ''' </summary>
    Dim TB As New DataTable
    Dim BL As New Despachos_BL
    ''' <summary>
    ''' Holds the header; for an existing dispatch inicio loads it, and preparar overwrites its
    ''' date, gloss and details just before saving.
    ''' </summary>
    Dim BE As New Despachos_BE

    ''' <summary>
    ''' Defaults to a fresh PrepararDespacho; guardar calls its actualizar after a successful save.
    ''' </summary>
    Public Property Padre As New PrepararDespacho
    ''' <summary>
    ''' Zero means a new dispatch inserted on save; any other value loads that dispatch and updates
    ''' it on save.
    ''' </summary>
    Public Property Iddespacho As Integer

    '--- variables para la reproduccion del texto---'
    Dim engSR As System.Speech.Recognition.SpeechRecognizer
    Dim engSS As System.Speech.Synthesis.SpeechSynthesizer
    ''' <summary>
    ''' Last product code sent to the synthesizer by agregar.
    ''' </summary>
    Dim codigo_speak As String = ""

    ''' <summary>
    ''' Opens the inventory picker without stock checks and, when it returns Tag 1, merges its
    ''' selected rows into TB. A code already present gets its quantity increased, with a picked
    ''' quantity of 0 counted as 1: an existing 3 plus picked 0 becomes 4, plus picked 2 becomes 5.
    ''' New codes are appended with the picked quantity as is.
    ''' </summary>
    Private Sub btnAgregarVarios_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregarVarios.ItemClick
        Dim f As New ProductosInvetarios
        f.NoValidaStock = True
        f.ShowDialog()
        If f.Tag = 1 Then
            For Each Dr As DataRow In f.Filas
                Dim filasD() As DataRow = TB.Select("codigo_producto='" & Dr("codigo_producto") & "'")
                If filasD.Length > 0 Then
                    For Each DrM As DataRow In filasD
                        DrM.Item("cantidad") = DrM.Item("cantidad") + IIf(Dr("cantidad") = 0, 1, Dr("cantidad"))
                    Next
                Else
                    Dim RowNew As DataRow = TB.NewRow

                    RowNew.Item("codigo_producto") = Dr("codigo_producto")
                    RowNew.Item("producto") = Dr("producto")
                    RowNew.Item("cantidad") = Dr("cantidad")
                    RowNew.Item("codigo_barras") = Dr("codigo_barras")
                    RowNew.Item("idempresa") = Dr("idempresa")
                    TB.Rows.Add(RowNew)
                End If
            Next
            ' Marks the added and changed rows as unchanged so TB carries no pending row states.
            TB.AcceptChanges()
            gcDespachos.Refresh()
            gvDespachos.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Runs on form load. For a new dispatch the detail for id 0 becomes the starting table and the
    ''' date defaults to now; otherwise header and detail are loaded for Iddespacho. Any failure
    ''' shows the support alert and leaves the form open.
    ''' </summary>
    Sub inicio()
        Try
            If Iddespacho = 0 Then
                TB = BL.traerDetallePorID(0)
                deFecha.EditValue = Now
                txtGlosa.Focus()
            Else
                BE = BL.traerDespachoPorID(Iddespacho)
                deFecha.EditValue = BE.Fecha
                txtGlosa.EditValue = BE.Glosa
                TB = BL.traerDetallePorID(Iddespacho)
                cboProducto.Focus()
            End If
            gcDespachos.DataSource = TB
            gvDespachos.BestFitColumns()
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Only under the PeltaZa credential is the company column shown and its combo filled; other
    ''' credentials leave it as designed.
    ''' </summary>
    Sub personaliza()
        Select Case CredencialSistema
            Case eCredencial.PeltaZa
                colEmpresa.Visible = True
                cbEmpresa.DataSource = Empresa_BL.Lista_CB("")
        End Select
    End Sub

    Private Sub GuiasAutomaticasEdit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub


    Private Sub cboProducto_Actualizado(ByVal Valor As String) Handles cboProducto.Actualizado
        agregar()
    End Sub

    ''' <summary>
    ''' Adds the product chosen in cboProducto, triggered by its Actualizado event. A code already
    ''' in TB is incremented by txtCantidad, with empty or 0 counting as 1; a new code gets a row
    ''' with txtCantidad as entered and the barcode from the first row of the picker's table.
    ''' Nothing is added when no code is chosen, but focus always returns to the picker for the next
    ''' entry.
    ''' </summary>
    Sub agregar()
        If cboProducto.Codigo <> Nothing Then
            Dim filasD() As DataRow = TB.Select("codigo_producto='" & cboProducto.Codigo & "'")
            If filasD.Length > 0 Then
                For Each Dr As DataRow In filasD
                    Dr.Item("cantidad") = Dr.Item("cantidad") + IIf(txtCantidad.EditValue = "" OrElse txtCantidad.EditValue = 0, 1, txtCantidad.EditValue)
                Next
                TB.AcceptChanges()
            Else
                Dim newRow As DataRow = TB.NewRow
                newRow.Item("codigo_producto") = cboProducto.Codigo
                newRow.Item("producto") = cboProducto.Descripcion
                newRow.Item("cantidad") = txtCantidad.EditValue
                newRow.Item("codigo_barras") = cboProducto.Tabla.Rows(0)("codigo_barras")
                TB.Rows.Add(newRow)
            End If

            ' Speech runs only when chkReproducir is on, which is also when its handler creates
            ' engSS. Mode 1 queues each character separately, so code A12 is spoken as A, 1, 2;
            ' mode 2 speaks the whole code. SpeakAsync returns at once, so entry can continue
            ' while speaking.
            If chkReproducir.EditValue = True Then
                codigo_speak = cboProducto.Codigo
                engSS.Rate = CInt(txtVelocidad.Value)
                Select Case rgTipoReproduccion.EditValue
                    Case 1
                        For n As Integer = 0 To codigo_speak.Length - 1
                            engSS.SpeakAsync(codigo_speak.Substring(n, 1))
                        Next
                    Case 2
                        engSS.SpeakAsync(codigo_speak)
                End Select

            End If

            TB.AcceptChanges()
            gcDespachos.Refresh()
            gvDespachos.BestFitColumns()
            cboProducto.Limpiar()
        End If
        cboProducto.Focus()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    ''' <summary>
    ''' Moving focus and calling UpdateCurrentRow commit any cell still being edited in the grid
    ''' into TB before it is read. validar returns True on failure, so the save stops there. On
    ''' success the parent list is refreshed and the form closes; if the business call returns False
    ''' the form stays open with no message.
    ''' </summary>
    Sub guardar()
        Try
            txtGlosa.Focus()
            gvDespachos.UpdateCurrentRow()
            txtGlosa.Focus()
            If validar() Then Exit Sub
            preparar()
            If Iddespacho = 0 Then
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se Guardo el despacho con exito.", "", My.Resources.accept)
                    Padre.actualizar()
                    Me.Close()
                End If
            Else
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se Actualizo el despacho con exito.", "", My.Resources.accept)
                    Padre.actualizar()
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub preparar()
        BE.Fecha = deFecha.EditValue
        BE.Glosa = txtGlosa.EditValue
        Dim n As Integer = 0

        Dim Detalle As TelviZo.BusinessEntities.Despachos_BE.DetelleBE
        Dim List As New List(Of TelviZo.BusinessEntities.Despachos_BE.DetelleBE)
        For Each Dr As DataRow In TB.Rows
            Detalle = New TelviZo.BusinessEntities.Despachos_BE.DetelleBE
            n += 1
            Detalle.Secuencia = n
            Detalle.Codigo_producto = Dr("codigo_producto")
            Detalle.Cantidad = Dr("cantidad")
            Detalle.idempresa = IIf(IsDBNull(Dr("idempresa")), 0, Dr("idempresa"))
            Detalle.glosa_detalle = IIf(IsDBNull(Dr("glosa_detalle")), "", Dr("glosa_detalle"))

            List.Add(Detalle)
        Next

        BE.Detalles = List

    End Sub

    ''' <summary>
    ''' Returns True when the dispatch must not be saved. Both checks run, so an empty gloss and an
    ''' empty grid raise two alerts.
    ''' </summary>
    Function validar()
        Dim res As Boolean = False
        If txtGlosa.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Glosa.", "", My.Resources.problema)
            txtGlosa.Focus()
            res = True
        End If

        If TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron registro.", "", My.Resources.problema)
            res = True
        End If
        Return res
    End Function


    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces TB with the sheet read by Importar_Excel, adding an idempresa column set to 0. Rows
    ''' are then collapsed by product code: the first row for a code gets the sum of all quantities
    ''' for that code and later rows are skipped, so rows A=2 and A=5 become one row A=7. A null
    ''' code is treated as an empty string in both filters. Lines entered earlier on the form are
    ''' replaced by the imported ones.
    ''' </summary>
    Private Sub btnImportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick

        Dim Frm As New Importar_Excel
        Frm.ShowDialog()

        If Frm.Tag = 1 Then
            Frm.Tabla.Columns.Add("idempresa", GetType(System.Int32))
            Frm.Tabla.AcceptChanges()
            TB = Frm.Tabla


            For Each Dr As DataRow In TB.Rows
                Dr("idempresa") = 0
            Next


            Dim dtImportar As New DataTable
            Dim dtNuevo As New DataTable

            dtImportar = Frm.Tabla.Clone
            dtImportar = Frm.Tabla.Copy
            dtNuevo = TB.Clone

            Dim cont As Integer

            For Each dr2 As DataRow In dtImportar.Rows
                cont = (From row In dtNuevo.Select("codigo_producto='" & IIf(IsDBNull(dr2("codigo_producto")), "", dr2("codigo_producto")) & "'") Select row).Count

                If cont = 0 Then
                    Dim cantidad As Decimal = dtImportar.Compute("sum(cantidad)", "codigo_producto='" & IIf(IsDBNull(dr2("codigo_producto")), "", dr2("codigo_producto")) & "'")
                    dr2.Item("cantidad") = cantidad
                    dtNuevo.ImportRow(dr2)
                End If

            Next

            TB = dtNuevo.Copy

            TB.AcceptChanges()
            gcDespachos.DataSource = TB
            gvDespachos.BestFitColumns()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Exports the grid as shown to a file named after the dispatch id, for example "Despacho
    ''' 15.xls", then opens it with the program associated with that extension.
    ''' </summary>
    Sub Exportar()
        Dim NombreArchivo As String = "Despacho " & Me.Iddespacho & ".xls"
        gvDespachos.ExportToXls(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(NombreArchivo)
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    ''' <summary>
    ''' After confirmation, which needs both dialog Tag "1" and Respuesta True, deletes every TB row
    ''' with the focused code. AcceptChanges after Delete removes those rows from TB.Rows, which
    ''' preparar relies on, since reading a deleted row's fields throws.
    ''' </summary>
    Sub Eliminar()
        If gvDespachos.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim newMsg As New Mensaje_Confirmacion
            newMsg.Titulo = "Eliminar"
            newMsg.Mensaje = "¿Esta seguro de eliminar el Código: " & gvDespachos.GetFocusedRowCellValue("producto") & "?"
            newMsg.ShowDialog()
            If newMsg.Tag = "1" Then
                If newMsg.Respuesta Then
                    Dim msj As String = gvDespachos.GetFocusedRowCellValue("producto")
                    Dim filasD() As DataRow = TB.Select("codigo_producto='" & gvDespachos.GetFocusedRowCellValue("codigo_producto") & "'")

                    For Each Dr As DataRow In filasD
                        Dr.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminando", "Se elimino el Código: " & msj, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        TB.AcceptChanges()
        gvDespachos.RefreshData()
        gvDespachos.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Checking creates a new synthesizer and recognizer and enables the mode and speed controls;
    ''' unchecking disposes them and disables the controls. agregar reads engSS only while the box
    ''' is checked.
    ''' </summary>
    Private Sub chkReproducir_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkReproducir.CheckedChanged
        Try
            If chkReproducir.EditValue Then
                rgTipoReproduccion.Enabled = True
                txtVelocidad.Enabled = True

                engSS = New System.Speech.Synthesis.SpeechSynthesizer
                engSR = New System.Speech.Recognition.SpeechRecognizer

            Else
                If engSR IsNot Nothing Then engSR.Dispose()
                engSS.Dispose()

                rgTipoReproduccion.Enabled = False
                txtVelocidad.Enabled = False
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Releases whichever speech engines were created.
    ''' </summary>
    Private Sub PrepararDespachoEdit_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If engSR IsNot Nothing Then engSR.Dispose()
        If engSS IsNot Nothing Then engSS.Dispose()
    End Sub

    Private Sub cboProducto_Load(sender As System.Object, e As System.EventArgs) Handles cboProducto.Load

    End Sub
End Class
