' Loads the purchase-order screen, removes products from it and exports its detail grid. Inicio
' loads the lookups and this month's withholding parameters. It then either prepares an empty
' order or loads a stored one with its detail (TB) and distribution (TB_Dist) tables, and locks
' orders that are cancelled, approved or attended. It ends by binding TB to gcDetalle and
' recalculating through Actualizar and Actualizar_Labels. Eliminar removes a product of one
' warehouse from TB and TB_Dist together, so the two tables stay in step. iniciaTBCC adds the
' cost-centre columns and must run only once per table.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Methods this screen calls, as Tran_Orden_Compra_Mini_Edit has them (its detail grid is gcDetalle/gvDetalle), and the cost-centre table's columns.
Partial Public Class Tran_Orden_Compra_Edit

    Public Sub Eliminar()
        ' An empty product code means no product line is focused, which shows the error alert
        ' instead of the confirmation.
        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim msj As New Mensaje_Confirmacion()
            msj.Titulo = "Eliminar"
            msj.Mensaje = "Eliminar el Producto : " & gvDetalle.GetFocusedRowCellValue("producto")
            msj.ShowDialog()
            ' Both the dialog's Tag and its answer must be affirmative before anything is deleted.
            If msj.Tag = "1" Then
                If msj.Respuesta = True Then
                    ' The product name is read before deleting, while the focused row is still
                    ' that product's row.
                    Dim producto As String = gvDetalle.GetFocusedRowCellValue("producto")
                    Dim filas_a_eliminar() As DataRow
                    Dim filas_proforma_eliminar() As DataRow
                    ' A product is removed per warehouse, so rows of the same product in another
                    ' warehouse stay. idalmacen is placed in the filter unquoted and compared as a
                    ' number.
                    filas_a_eliminar = TB.Select("codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and idalmacen = " & gvDetalle.GetFocusedRowCellValue("idalmacen"))
                    filas_proforma_eliminar = TB_Dist.Select("codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and idalmacen = " & gvDetalle.GetFocusedRowCellValue("idalmacen"))
                    For Each fila As DataRow In filas_a_eliminar
                        ' Delete only marks rows that were already accepted; the AcceptChanges
                        ' calls below then take them out of the tables.
                        fila.Delete()
                    Next
                    For Each fila As DataRow In filas_proforma_eliminar
                        fila.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " + producto, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' These run on every path, including a refused confirmation and the no-selection alert.
        TB_Dist.AcceptChanges()
        TB.AcceptChanges()
        gvDetalle.RefreshData()
        gvDetalle.BestFitColumns()
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty temporary file; appending the suffix gives a different
        ' path, so the export writes a separate .xls file next to it.
        Dim namefile As String = My.Computer.FileSystem.GetTempFileName
        namefile = namefile + "_Orden_Compra.xls"
        gvDetalle.ExportToXls(namefile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is registered for .xls files.
        Process.Start(namefile)
    End Sub

    Public Sub Inicio()
        Try
            ' User validation runs before any data is loaded.
            Valida_Usuario()
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            TB_UM = Unidad_Medida_BL.ListaCB()
            cbUM.DataSource = TB_UM
            ' The withholding rate and base of the period, which calculaRetencion and a refused zero rate use.
            tasa_retencion_igv = Parametro_BL.Obtener_Variable(Now.Year, Now.Month, "tasa_retencion_igv")
            base_retencion_igv = Parametro_BL.Obtener_Variable(Now.Year, Now.Month, "base_retencion_igv")

            If _Id_Registro = 0 Then 'Insert
                deFechaEmision.EditValue = Now
                ' The tax rate follows the month of the emission date, while the withholding
                ' parameters above follow today's month.
                Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)
                ' The order keeps the day's dollar sale rate (Validar_Cabecera refuses an order without one).
                BE.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", deFechaEmision.EditValue)
                txtPorcRetencion.EditValue = tasa_retencion_igv
                txtImporteRetencion.EditValue = 0
                btnImprimir.Enabled = False
                cbMoneda.EditValue = "01"
                deFechaEntrega.EditValue = Now
                deFechaVencimiento.EditValue = Now
                Text = "Orden de Compra"
                TB = Compra_Orden_BL.Listar_Todos_Detalles(0)
                TB_Dist = Compra_Orden_BL.Listar_Todos_Detalles_Distribuciones(0, "")
                chIncluyeIGV.EditValue = "N"
            Else 'Edit
                ' An existing order hides the requested and proformed quantity columns.
                colCantidadSolicitada.Visible = False
                colCantidadProformada.Visible = False
                btnImprimir.Enabled = True
                BE = Compra_Orden_BL.Obtener_Cabecera(_Id_Registro)
                ' A loaded order keeps the tax rate it was saved with, rather than recomputing the
                ' rate for its date.
                IGV = BE.Porc_Impuesto
                IdAuditoria = BE.IdAuditoria
                Numero_Orden = BE.Numero_Orden
                busProveedor.Codigo = BE.IdPersona
                deFechaEmision.EditValue = BE.Fecha_Emision
                deFechaEntrega.EditValue = BE.Fecha_Entrega
                deFechaVencimiento.EditValue = BE.Fecha_Vencimiento
                cboFormaPago.Codigo = BE.Codigo_ForPag
                cbMoneda.EditValue = BE.Codigo_Moneda
                txtCondicionPago.EditValue = BE.Condicion_Pago
                txtObs.EditValue = BE.Observacion
                rgLocalExterior.EditValue = BE.Local_Exterior
                txtPorcRetencion.EditValue = BE.porc_retencion
                txtImporteRetencion.EditValue = BE.importe_retencion
                ' The number is zero-padded to seven digits after "001-": order 42 reads "Orden de
                ' Compra N° 001-0000042".
                Text = "Orden de Compra N° " + "001-" + BE.Numero_Orden.ToString("0000000")
                TB = Compra_Orden_BL.Listar_Todos_Detalles(_Id_Registro)
                TB_Dist = Compra_Orden_BL.Listar_Todos_Detalles_Distribuciones(_Id_Registro, "")

                chIncluyeIGV.EditValue = BE.Incluye_Impuesto
                txtTitulo.EditValue = BE.titulo_uso
                txtNroRef.EditValue = BE.referencia
                ' After rgLocalExterior, whose change sets the area of a local or foreign order.
                cboAreaTrabajo.Codigo = BE.area_trabajo
                busUsuario.Codigo = BE.Solicitante

                ' Each matching state appends its own label, so an order that is both approved and
                ' attended shows both suffixes.
                If BE.Codigo_Estado = "05" Then
                    Text = Text + " - Anulado"
                End If
                If BE.Flag_Aprobado = "S" Then
                    Text = Text + " - Aprobado"
                End If
                If BE.Codigo_Estado = "10" Then
                    Text = Text + " - Atendida"
                End If

                ' Orders that are cancelled (state "05"), approved or attended ("10") lose save, new, edit
                ' and delete.
                If BE.Codigo_Estado = "05" Or BE.Flag_Aprobado = "S" Or BE.Codigo_Estado = "10" Then
                    btnGrabar.Enabled = False
                    btnNuevo.Enabled = False
                    btnEditar.Enabled = False
                    btnEliminar.Enabled = False
                End If
            End If
            ' The order's criteria, which Imprimir prints and Grabar saves again for a foreign order.
            TBCriterios = Compra_Orden_BL.Listar_Criterios(_Id_Registro)
            ' TB is bound to the grid before Actualizar and Actualizar_Labels run, in both the
            ' new-order and loaded-order branches.
            gcDetalle.DataSource = TB
            gvDetalle.BestFitColumns()
            Actualizar("", "N")
            Actualizar_Labels()
            busProveedor.Focus()
        Catch ex As Exception
            ' Any failure while loading shows the exception message in the alert, and the form
            ' keeps whatever was loaded before the error.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>The columns cboProyecto_Actualizado fills for each cost centre.</summary>
    Sub iniciaTBCC()
        ' Columns.Add throws on a duplicate column name, so this must run only once for the table.
        TBCentroCosto.Columns.Add("centro_costo", GetType(String))
        TBCentroCosto.Columns.Add("descripcion", GetType(String))
        TBCentroCosto.Columns.Add("porcentaje", GetType(Decimal))
        TBCentroCosto.Columns.Add("peso", GetType(Decimal))
    End Sub

End Class
