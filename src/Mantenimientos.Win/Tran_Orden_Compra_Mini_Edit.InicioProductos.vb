' Backs a purchase order edit form: it loads a saved or new order into two tables, lets the user
' add and remove product lines, and keeps line amounts and form totals current. TB holds one row
' per product and warehouse and is bound to GridView2. TB_Dist holds the matching distribution
' rows. Product rows enter through Producto and leave through Eliminar. Each change should be
' followed by Actualizar, which computes importe_total per line, and then Actualizar_Labels, which
' sums those amounts. IGV must be set before the totals are computed: Tasa_IGV is called for a new
' order, and the saved rate is used for an existing one.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class Tran_Orden_Compra_Mini_Edit
    Inherits XtraForm

    ''' <summary>
    ''' Removes the focused product from both tables, but only when the confirmation dialog reports
    ''' Tag "1" and Respuesta True; any other answer removes nothing.
    ''' </summary>
    Public Sub Eliminar()
        ' A blank product code on the focused row leads to the error alert instead of the
        ' confirmation.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim msj As New Mensaje_Confirmacion()
            msj.Titulo = "Eliminar"
            msj.Mensaje = "Eliminar el Producto : " & GridView2.GetFocusedRowCellValue("producto")
            msj.ShowDialog()
            If msj.Tag = "1" Then
                If msj.Respuesta = True Then
                    Dim producto As String = GridView2.GetFocusedRowCellValue("producto")
                    Dim filas_a_eliminar() As DataRow
                    Dim filas_proforma_eliminar() As DataRow
                    ' The product code is quoted and the warehouse number is not, so the same
                    ' product in another warehouse is kept.
                    filas_a_eliminar = TB.Select("codigo_producto='" & GridView2.GetFocusedRowCellValue("codigo_producto") & "' and idalmacen = " & GridView2.GetFocusedRowCellValue("idalmacen"))
                    ' TB_Dist is filtered with the same product and warehouse key, so detail rows
                    ' and their distributions are removed together.
                    filas_proforma_eliminar = TB_Dist.Select("codigo_producto='" & GridView2.GetFocusedRowCellValue("codigo_producto") & "' and idalmacen = " & GridView2.GetFocusedRowCellValue("idalmacen"))
                    For Each fila As DataRow In filas_a_eliminar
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
        ' Deleted rows stay in Rows, marked Deleted, until AcceptChanges. This runs on every path,
        ' including cancel and error, and commits all pending changes in both tables, not only
        ' these deletes.
        TB_Dist.AcceptChanges()
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file. Appending the suffix yields a different path
        ' ending in .xls, so Process.Start opens the export with whatever program is associated
        ' with that extension.
        Dim namefile As String = My.Computer.FileSystem.GetTempFileName
        namefile = namefile + "_Orden_Compra.xls"
        GridView2.ExportToXls(namefile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(namefile)
    End Sub
    ''' <summary>
    ''' Fills the currency and unit lookups, then branches on _Id_Registro: zero starts a new order,
    ''' and any other value loads the saved header and detail tables. Both paths end by binding TB
    ''' and computing line and form totals.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            TB_UM = Unidad_Medida_BL.ListaCB()
            cbUM.DataSource = TB_UM

            If _Id_Registro = 0 Then 'Insert
                deFechaEmision.EditValue = Now
                ' The tax rate is looked up for the emission date's year and month, so IGV is set
                ' before Actualizar_Labels runs at the end.
                Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)
                btnImprimir.Enabled = False
                btnAprobar.Enabled = False
                cbMoneda.EditValue = "01"
                deFechaEntrega.EditValue = Now
                deFechaVencimiento.EditValue = Now
                Text = "Orden de Compra"
                ' Both detail tables are fetched with id 0 for a new order.
                TB = Compra_Orden_BL.Listar_Todos_Detalles(0)
                TB_Dist = Compra_Orden_BL.Listar_Todos_Detalles_Distribuciones(0, "")
                chIncluyeIGV.EditValue = "N"
                ' personaliza runs only after TB is assigned, because one of its cases adds
                ' columns to TB.
                If General.CredencialSistema = General.eCredencial.Talratro Then
                    personaliza()
                End If
            Else 'Edit
                colCantidadSolicitada.Visible = False
                colCantidadProformada.Visible = False
                btnImprimir.Enabled = True
                btnAprobar.Enabled = True
                BE = Compra_Orden_BL.Obtener_Cabecera(_Id_Registro)
                ' An existing order keeps the tax rate stored in its header instead of looking it
                ' up again.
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
                txtDireccionEntrega.EditValue = BE.Direccion_Entrega
                rgLocalExterior.EditValue = BE.Local_Exterior
                ' The number is padded to seven digits behind a fixed prefix. For example, order
                ' 42 gives "Orden de Compra N° 001-0000042".
                Text = "Orden de Compra N° " + "001-" + BE.Numero_Orden.ToString("0000000")
                TB = Compra_Orden_BL.Listar_Todos_Detalles(_Id_Registro)
                If General.CredencialSistema = General.eCredencial.Talratro Then
                    personaliza()
                    ' Rebuilds cajas and botellas from cantidad using the non-default
                    ' presentation's factor. Example: cantidad 30 with factor 12 gives 30/12 =
                    ' 2.5, so cajas is 2 after Fix, and botellas is 30 Mod 12 = 6.
                    For Each fila As DataRow In TB.Rows
                        Dim cajas As Decimal = 0
                        Dim botellas As Decimal = 0
                        ' Lines whose unit code is "04" copy cantidad into cajas with zero
                        ' botellas. Lines with no presentations leave both columns untouched.
                        If fila("codigo_unimed") <> "04" Then
                            TBPresentaciones = Unidad_Medida_BL.ListaDetalles(fila("codigo_unimed"))
                            If TBPresentaciones.Rows.Count > 0 Then
                                For Each presentacion As DataRow In TBPresentaciones.Rows
                                    If presentacion("flag_predeterminado") <> "S" Then
                                        cajas = cajas + fila("cantidad") / presentacion("factor_alm_multiplica_por")
                                        botellas = fila("cantidad") Mod presentacion("factor_alm_multiplica_por")
                                    End If
                                Next
                                fila("cajas") = Fix(cajas)
                                fila("botellas") = botellas
                            End If
                        Else
                            fila("cajas") = fila("cantidad")
                            fila("botellas") = 0
                        End If
                    Next
                End If
                TB_Dist = Compra_Orden_BL.Listar_Todos_Detalles_Distribuciones(_Id_Registro, "")

                chIncluyeIGV.EditValue = BE.Incluye_Impuesto
                txtTitulo.EditValue = BE.titulo_uso
                txtNroRef.EditValue = BE.referencia

                ' The suffixes are appended independently, so an order that is both approved and
                ' attended shows both.
                If BE.Codigo_Estado = "05" Then
                    Text = Text + " - Anulado"
                End If
                If BE.Flag_Aprobado = "S" Then
                    Text = Text + " - Aprobado"
                End If
                If BE.Codigo_Estado = "10" Then
                    Text = Text + " - Atendida"
                End If

                ' Orders that are cancelled (state "05"), approved or attended ("10") lose save, new,
                ' edit, delete and approve.
                If BE.Codigo_Estado = "05" Or BE.Flag_Aprobado = "S" Or BE.Codigo_Estado = "10" Then
                    btnGrabar.Enabled = False
                    btnNuevo.Enabled = False
                    btnEditar.Enabled = False
                    btnEliminar.Enabled = False
                    btnAprobar.Enabled = False
                End If
            End If
            ' The grid is bound after personaliza so any added columns exist. Actualizar("") then
            ' recomputes every line before the labels sum them.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
            Actualizar("")
            Actualizar_Labels()
            busProveedor.Focus()
        Catch ex As Exception
            ' Any failure while loading shows a generic support message, with the exception text
            ' passed as the extra alert argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Adjusts the layout by the numeric credential value. Case 111 adds Int32 cajas and botellas
    ''' columns to TB, so TB must already be assigned. A second call on the same table would throw,
    ''' because a DataTable rejects duplicate column names.
    ''' </summary>
    Public Sub personaliza()
        Select Case General.CredencialSistema
            Case 40
                txtTitulo.Visible = False
                txtCentroCosto.Visible = False
                chIncluyeIGV.Text = "Precios incluyen IVA"
            Case 111
                deFechaEmision.Enabled = True
                txtTitulo.Visible = False
                txtCentroCosto.Visible = False
                btnDistribucion.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                chIncluyeIGV.Text = "Precios incluyen IVA"
                colCajas.Visible = True
                colBotellas.Visible = True
                colCantidad.Visible = False
                colFechaEntrega.Visible = False
                Dim col_cajas As System.Data.DataColumn = New System.Data.DataColumn
                col_cajas.DataType = System.Type.GetType("System.Int32")
                col_cajas.ColumnName = "cajas"
                TB.Columns.Add(col_cajas)
                TB.AcceptChanges()
                Dim col_botellas As System.Data.DataColumn = New System.Data.DataColumn
                col_botellas.DataType = System.Type.GetType("System.Int32")
                col_botellas.ColumnName = "botellas"
                TB.Columns.Add(col_botellas)
                TB.AcceptChanges()
                lblSubTotal.Visible = True
                lblInafecto.Visible = True
                lblImpuesto.Visible = True
                chIncluyeIGV.EditValue = "S"
                colObservaciones.Visible = False
                colPrecioUnitario.Visible = False
                coldscto.Visible = False
                colTotal.Visible = False
            Case Else
                colCajas.Visible = False
                colBotellas.Visible = False
                colCantidad.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Opens the product picker, seeded with the delivery address, warehouse and supplier. When the
    ''' picker returns Tag "1", each row in its Filas is merged into TB for the warehouse chosen in
    ''' the picker.
    ''' </summary>
    Public Sub Producto()
        Dim frm As New Tran_Productos_Edit
        frm.Flag_Partida = False
        frm.txtEntrega.EditValue = txtDireccionEntrega.Text
        frm.cboAlmacen.Codigo = cboAlmacen.Codigo
        frm.IdProveedor = busProveedor.Codigo
        frm.ShowDialog()
        If frm.Tag = "1" Then
            Dim cantidad As Double
            For Each row As DataRow In frm.Filas
                Dim filas_a_actualizar() As DataRow
                filas_a_actualizar = TB.Select("codigo_producto='" & row("codigo_producto") & "' and idalmacen=" & frm.cboAlmacen.Codigo)
                ' An existing line for the same product and warehouse has its quantity increased,
                ' and a picked quantity of zero counts as one. Example: an existing 5 plus a
                ' picked 0 gives 6, and plus a picked 3 gives 8.
                If filas_a_actualizar.Length > 0 Then
                    For Each fila As DataRow In filas_a_actualizar
                        If row("cantidad") = 0 Then
                            cantidad = 1
                        Else
                            cantidad = row("cantidad")
                        End If
                        fila("cantidad") = fila("cantidad") + cantidad
                    Next
                Else
                    ' A new line takes its price from the picker's importe and starts with zeroed
                    ' request and proforma links. Its importe_total of 0 is replaced when
                    ' Actualizar runs below.
                    Dim nueva_fila As DataRow = TB.NewRow()
                    nueva_fila("codigo_producto") = row("codigo_producto")
                    nueva_fila("producto") = row("producto")
                    nueva_fila("marca") = ""
                    nueva_fila("flag_inafecto") = row("flag_inafecto")
                    nueva_fila("obs") = ""
                    nueva_fila("codigo_unimed") = row("codigo_unimed")
                    nueva_fila("cantidad") = row("cantidad")
                    nueva_fila("precio_unitario") = row("importe")
                    nueva_fila("porc_descuento") = row("porc_descuento")
                    nueva_fila("importe_total") = 0.0
                    nueva_fila("codigo_compra") = row("codigo_compra")
                    nueva_fila("idsolicitud") = 0
                    nueva_fila("idproforma") = 0
                    nueva_fila("idauditoria_solicitud") = 0
                    nueva_fila("idauditoria_proforma") = 0
                    nueva_fila("cantidad_atendida_solicitud") = 0.0
                    nueva_fila("cantidad_atendida_proforma") = 0.0
                    nueva_fila("cantidad_solicitada") = 0.0
                    nueva_fila("cantidad_proforma") = 0.0
                    nueva_fila("cantidad_oc_solicitada") = 0.0
                    nueva_fila("cantidad_oc_proformada") = 0.0
                    nueva_fila("idalmacen") = frm.cboAlmacen.Codigo
                    ' The abbreviation is read from the first row of the picker's warehouse table.
                    nueva_fila("abreviado") = frm.cboAlmacen.Tabla.Rows(0)("abreviado")
                    nueva_fila("fecha_entrega") = frm.Fecha_entrega
                    nueva_fila("centro_costo") = txtCentroCosto.EditValue
                    ' cajas and botellas are set only under this credential check, the same check
                    ' under which Inicio calls personaliza.
                    If General.CredencialSistema = General.eCredencial.Talratro Then
                        nueva_fila("cajas") = 0
                        nueva_fila("botellas") = 0
                    End If
                    TB.Rows.Add(nueva_fila)
                    ' Only new lines get a distribution row: secuencia 1, the picker's partida and
                    ' the header delivery date. The merge branch above changes TB alone.
                    Dim fila_dist As DataRow = TB_Dist.NewRow()
                    fila_dist("secuencia") = 1
                    fila_dist("codigo_producto") = row("codigo_producto")
                    fila_dist("partida") = frm.Partida
                    fila_dist("idalmacen") = frm.cboAlmacen.Codigo
                    fila_dist("cantidad_solicitada") = row("cantidad")
                    fila_dist("centro_costo") = ""
                    fila_dist("idproyecto") = 0
                    fila_dist("fecha_entrega") = deFechaEntrega.EditValue
                    fila_dist("idcentrogestion") = 0
                    TB_Dist.Rows.Add(fila_dist)
                End If
            Next
            Actualizar("")
            GridView2.RefreshData()
            GridView2.BestFitColumns()
        End If
        ' The labels are recomputed even when the picker was cancelled.
        Actualizar_Labels()
    End Sub
    ''' <summary>
    ''' Recomputes importe_total as cantidad × price × (1 − porc_descuento/100), for one product
    ''' code or for every row when the code is "". Example: 4 × 25 with 10% gives 4 × (25 − 2.5) =
    ''' 90.
    ''' </summary>
    Public Sub Actualizar(ByVal codigo_producto As String)
        Dim filas_actualizar() As DataRow
        filas_actualizar = TB.Select("codigo_producto='" & codigo_producto & "'")
        ' IIf evaluates both arguments, so the Select above runs even when every row is chosen.
        For Each fila As DataRow In IIf(codigo_producto = "", TB.Rows, filas_actualizar)
            ' A null price resets price and discount to zero but leaves importe_total unchanged. A
            ' price of zero or less also leaves importe_total as it was.
            If Not IsDBNull(fila.Item("precio_unitario")) Then
                If fila.Item("precio_unitario") > 0 Then
                    If General.CredencialSistema = General.eCredencial.Talratro Then
                        Dim equivalencia As Decimal = fila.Item("precio_unitario")
                        ' The presentation details are fetched once per row, inside the loop.
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(fila.Item("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each presentacion As DataRow In TBPresentaciones.Rows
                                If presentacion("flag_predeterminado") <> "S" Then
                                    ' For credential 111 the price is for the larger presentation.
                                    ' For example, 120 / factor 12 gives 10 per unit. The discount
                                    ' is taken from the per-unit price. With no non-default
                                    ' presentation, equivalencia stays the full price.
                                    equivalencia = fila.Item("precio_unitario") / presentacion("factor_alm_multiplica_por")
                                End If
                            Next
                        End If
                        fila.Item("importe_total") = (fila.Item("cantidad")) * (equivalencia - (fila.Item("porc_descuento") / 100) * equivalencia)
                    Else
                        fila.Item("importe_total") = (fila.Item("cantidad")) * (fila.Item("precio_unitario") - (fila.Item("porc_descuento") / 100) * fila.Item("precio_unitario"))
                    End If
                End If
            Else
                fila.Item("precio_unitario") = 0
                fila.Item("porc_descuento") = 0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds every total from TB's importe_total values, so Actualizar must have run first. Rows
    ''' flagged inafecto add to Inafecto and carry no tax. Descuento is reset to zero and never
    ''' accumulated.
    ''' </summary>
    Public Sub Actualizar_Labels()
        SubTotal = 0
        TotalPU = 0
        Impuesto = 0
        Descuento = 0
        Inafecto = 0
        Total = 0
        Dim incluye_igv As String = chIncluyeIGV.EditValue
        For Each fila As DataRow In TB.Rows
            SubTotal = SubTotal + fila.Item("importe_total")
            TotalPU = TotalPU + fila.Item("cantidad") * fila.Item("precio_unitario")
            If fila.Item("flag_inafecto") = "S" Then
                Impuesto = Impuesto + 0.0
                Inafecto = Inafecto + fila.Item("importe_total")
            Else
                If incluye_igv = "S" Then
                    ' With IGV 18, an included amount of 118 yields tax 118 − 118/1.18 = 18. An
                    ' excluded amount of 100 yields tax 100 × 1.18 − 100 = 18.
                    Impuesto = Impuesto + fila.Item("importe_total") - (fila.Item("importe_total") / (1 + IGV / 100))
                Else
                    Impuesto = Impuesto + ((fila.Item("importe_total")) * (1 + IGV / 100)) - (fila.Item("importe_total"))
                End If
                Inafecto = Inafecto + 0.0
            End If
        Next
        ' When prices include tax, the subtotal removes both tax and exempt amounts, and the total
        ' is the raw sum. Otherwise tax is added on top of the sum.
        If incluye_igv = "S" Then
            txtSubTotal.EditValue = SubTotal - Impuesto - Inafecto
            txtTotal.EditValue = SubTotal
        Else
            txtSubTotal.EditValue = SubTotal - Inafecto
            txtTotal.EditValue = SubTotal + Impuesto
        End If
        txtInafecto.EditValue = Inafecto
        txtDescuento.EditValue = Descuento
        txtImpuesto.EditValue = Impuesto
    End Sub
End Class
