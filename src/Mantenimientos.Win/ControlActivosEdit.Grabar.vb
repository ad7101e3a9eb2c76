' Manages a loan document whose header and product lines are edited on this form, and saves it.
' grabar validates the header and asks for confirmation. It then calls preparar, which copies the
' controls and the rows of TB into be, and creates the document when Idcomodato is 0 or updates it
' otherwise, calling inicio after success. The lookups' Actualizado events fill dependent fields:
' the client fills RUC and address, the distribution order sets the vendor, and choosing a
' document loads the series, whose change recomputes the next number. The methods share TB, be,
' Idcomodato, formProductos and the series tables.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Alerter

Partial Public Class ControlActivosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs all three checks without stopping at the first failure, so each missing lookup shows
    ''' its own alert and focus ends on the last failing control; returns True only when document,
    ''' client and vendor all have a code.
    ''' </summary>
    Function valida_cabecera()
        Dim Valor As Boolean = True
        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un Documento.", "", My.Resources.problema)
            busDocumento.Focus()
            Valor = False
        End If
        If cboClientes.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un cliente.", "", My.Resources.problema)
            cboClientes.Focus()
            Valor = False
        End If
        If cboVendedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un cliente.", "", My.Resources.problema)
            cboVendedor.Focus()
            Valor = False
        End If
        Return Valor
    End Function
    Sub producto()
        ' The empty True branch means an invalid header simply does nothing beyond the alerts
        ' already shown.
        If valida_cabecera() <> True Then
        Else
            ' The picker opens fully transparent and Timer1 raises its opacity by 0.25 every 200
            ' ms, so it reaches 1.0 after four ticks, about 800 ms.
            Timer1.Interval = 200
            formProductos = New ProductosInvetarios
            formProductos.Opacity = 0.0#
            Timer1.Enabled = True
            ' The picker opens with its category editor preset to a fixed code.
            formProductos.cbCategoria.EditValue = "06"
            formProductos.ShowDialog()
            ' A Tag of 1 is how the picker reports that rows were chosen; any other value leaves
            ' TB untouched.
            If formProductos.Tag = 1 Then
                ' A product already in the grid gets the picked quantity added to its quantity;
                ' new lines take the picked quantity.
                For Each Fila As DataRow In formProductos.Filas
                    ' Matching is by product code only, so picking an existing product merges into
                    ' that line instead of duplicating it.
                    Dim encontro As DataRow() = TB.Select("codigo_producto='" & Fila.Item("codigo_producto") & "'")
                    If encontro.Length > 0 Then
                        For Each Filta_Enocntradas As DataRow In encontro
                            Filta_Enocntradas.Item("cantidad") = Filta_Enocntradas.Item("cantidad") + Fila.Item("cantidad")
                        Next
                    Else
                        Dim Newfila As DataRow = TB.NewRow
                        ' The sequence is the row count plus one, e.g. with three rows the new
                        ' line gets 4.
                        Newfila.Item("secuencia") = TB.Rows.Count + 1
                        Newfila.Item("codigo_producto") = Fila.Item("codigo_producto")
                        Newfila.Item("producto") = Fila.Item("producto")
                        Newfila.Item("codigo_unimed") = Fila.Item("codigo_unimed")
                        Newfila.Item("cantidad") = Fila.Item("cantidad")
                        ' Bottles and boxes start at zero; preparar reads them instead of cantidad
                        ' under credential 111.
                        Newfila.Item("botellas") = 0
                        Newfila.Item("cajas") = 0
                        TB.Rows.Add(Newfila)
                    End If
                Next
                GridView2.RefreshData()
                GridView2.BestFitColumns()
            End If
        End If
    End Sub
    Sub preparar()
        be.Idcomodato = Idcomodato
        be.Idauditoria = Idauditoria
        be.Idpersona = cboClientes.Codigo
        be.Idvendedor = cboVendedor.Codigo
        be.Idauditoria = Idauditoria
        be.Direccion = txtDireccion.EditValue
        be.Ruc = txtRuc.EditValue
        be.Referencia = txtReferencia.EditValue
        be.Fecha_emision = deFechaInicio.EditValue
        be.Observacion = txtGlosa.EditValue
        ' A missing distribution order is stored as 0.
        be.IdOrdenDistribucion = IIf(cboOrdenDistribucion.Codigo = Nothing, 0, cboOrdenDistribucion.Codigo)
        be.Serie = cboSeries.EditValue
        be.Numero_documento = txtNumero_documento.EditValue
        be.Idtransaccion = Idtransaccion
        be.Codigo_documento = busDocumento.Codigo
        Dim lista As New List(Of TelviZo.BusinessEntities.Comodato_BE.detalleBE)
        Dim deta As TelviZo.BusinessEntities.Comodato_BE.detalleBE
        For Each fila As DataRow In TB.Rows
            deta = New TelviZo.BusinessEntities.Comodato_BE.detalleBE
            Dim cantidad_real As Decimal = 0
            ' Under credential 111 the saved quantity comes from the bottles and boxes columns,
            ' not from cantidad.
            If TelviZo.BusinessEntities.General.CredencialSistema = 111 Then
                If fila.Item("codigo_unimed") <> "04" Then
                    ' Each non-"04" unit sums over its presentations: the default one (flag "S")
                    ' adds the bottles, every other adds boxes times its factor, formatted with no
                    ' decimals. Example: 5 bottles, 2 boxes, a default presentation and one with
                    ' factor 12 give 5 + 24 = 29.
                    TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(fila.Item("codigo_unimed"))
                    ' With no presentations the quantity stays 0.
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each filadeta As DataRow In TBPresentaciones.Rows
                            If filadeta.Item("flag_predeterminado") = "S" Then
                                cantidad_real = cantidad_real + fila.Item("botellas")
                            Else
                                cantidad_real = cantidad_real + Format(fila.Item("cajas") * filadeta.Item("factor_alm_multiplica_por"), 0)
                            End If
                        Next
                    End If
                Else
                    ' Unit "04" takes the box count directly.
                    cantidad_real = fila.Item("cajas")
                End If
            Else
                cantidad_real = fila.Item("cantidad")
            End If
            deta.codigo_producto = fila.Item("codigo_producto")
            deta.Cantidad = cantidad_real
            deta.Descripcion = fila.Item("producto")
            ' The unit code is trimmed before it is sent.
            deta.Codigo_unimed = Trim(fila.Item("codigo_unimed"))
            lista.Add(deta)
        Next
        be.Detalles = lista
    End Sub
    ''' <summary>
    ''' Any exception during validation, preparation or saving is caught and shown with its message
    ''' in the alert.
    ''' </summary>
    Sub grabar()
        Try
            If valida_cabecera() <> True Then
            Else
                Dim msg As New Mensaje_Confirmacion
                msg.Titulo = "Comodato"
                msg.Mensaje = "¿Desea Grabar el documento?"
                msg.ShowDialog()
                If msg.Respuesta = True Then
                    ' The entity is built only after the user confirms, so cancelling leaves be as
                    ' it was.
                    preparar()
                    If Idcomodato = 0 Then
                        ' nuevo returns the new id; a value above 0 means success, and Idcomodato
                        ' keeps it so later saves go through actualizar.
                        Idcomodato = TelviZo.BusinessLogic.Comodato_BL.nuevo(be)
                        If Idcomodato > 0 Then
                            ' inicio runs only after a successful save, reloading the form.
                            inicio()
                            AlertControl1.Show(Me, "Exito", "Se guardo el documento con exito.", "", My.Resources.accept)
                        Else
                            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", "", My.Resources.problema)
                        End If
                    Else
                        If TelviZo.BusinessLogic.Comodato_BL.actualizar(be) = True Then
                            inicio()
                            AlertControl1.Show(Me, "Exito", "Se actualizo el documento con exito.", "", My.Resources.accept)
                        Else
                            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", "", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The 0.25 steps are exact in binary, so the equality test is reached: 0, 0.25, 0.5, 0.75,
        ' 1.0.
        If formProductos.Opacity = 1.0# Then
            Timer1.Enabled = False
        Else
            formProductos.Opacity += 0.25
        End If
    End Sub
    Private Sub cboClientes_Actualizado(Valor As String) Handles cboClientes.Actualizado
        If cboClientes.Codigo <> Nothing Then
            ' RUC and address come from the first row of the lookup's table.
            txtRuc.EditValue = cboClientes.Tabla.Rows(0).Item("numero_identidad")
            txtDireccion.EditValue = cboClientes.Tabla.Rows(0).Item("direccion")
        End If

    End Sub
    Private Sub ComodatoEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        grabar()
    End Sub
    Private Sub cboOrdenDistribucion_Actualizado(Valor As String) Handles cboOrdenDistribucion.Actualizado
        If cboOrdenDistribucion.Codigo <> Nothing Then
            ' Choosing a distribution order overwrites the vendor with that order's idvendedor.
            cboVendedor.Codigo = cboOrdenDistribucion.Tabla.Rows(0).Item("idvendedor")
        End If

    End Sub

    Sub buscaCorrelativo()
        ' The correlative is looked up for a fixed document code and the selected series.
        TBDocumento = TelviZo.BusinessLogic.SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie("033", cboSeries.EditValue, 0)
        ' Only new documents get a proposed number, numeric current number plus one (e.g. "120"
        ' gives 121); existing documents keep theirs but still read numero_items into total_items.
        If TBDocumento.Rows.Count > 0 And Idcomodato = 0 Then
            txtNumero_documento.EditValue = Val(TBDocumento.Rows(0).Item("numero_actual")) + 1
            total_items = TBDocumento.Rows(0).Item("numero_items")
        ElseIf TBDocumento.Rows.Count > 0 Then
            total_items = TBDocumento.Rows(0).Item("numero_items")
        End If
    End Sub

    Private Sub cboSeries_EditValueChanged(sender As Object, e As EventArgs) Handles cboSeries.EditValueChanged
        buscaCorrelativo()
    End Sub
    Public Sub Eliminar()
        ' An empty product code on the focused row means nothing is selected.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Eliminar"
            msg.Mensaje = "¿Esta seguro de eliminar el código : " & GridView2.GetFocusedRowCellValue("codigo_producto") & " - " & GridView2.GetFocusedRowCellValue("producto") & "?"
            msg.ShowDialog()
            ' Deletion needs both the dialog Tag "1" and a True answer.
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then
                    ' Code and name are read before deleting so the alert can still name the
                    ' removed line.
                    Dim codigo As String = GridView2.GetFocusedRowCellValue("codigo_producto")
                    Dim producto As String = GridView2.GetFocusedRowCellValue("producto")
                    GridView2.DeleteSelectedRows()
                    AlertControl1.Show(Me, "Eliminado", "Se elimino con exito el código : " + codigo + " - " + producto, "", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado ningun registro para eliminar", "", My.Resources.problema)
        End If
        ' AcceptChanges runs even when nothing was deleted, committing every pending row state in
        ' TB.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
    End Sub
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Private Sub busDocumento_Actualizado(Valor As String) Handles busDocumento.Actualizado
        If busDocumento.Codigo <> "" Then
            ' Series are reloaded only for new documents, so editing keeps the stored series and
            ' number.
            If Idcomodato = 0 Then
                Serie()
            End If
        End If
    End Sub
    Sub Serie()
        Try
            ' Series are filtered by the branch id read from the application settings.
            TBSeries = TelviZo.BusinessLogic.Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            cboSeries.Properties.DataSource = TBSeries
            cboSeries.ItemIndex = 0
            ' The first series is selected and its next number proposed; with no series, Rows(0)
            ' throws and the catch shows the alert.
            txtNumero_documento.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
