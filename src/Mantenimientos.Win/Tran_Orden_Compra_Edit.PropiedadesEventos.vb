' Partial form class for editing a purchase order: its detail lines sit in the grid view gvDetalle
' over the table TB, and the toolbar buttons hand off to routines such as Grabar, Exportar,
' Imprimir, Eliminar and Distribucion. Public properties let the caller pass context in before the
' form is shown, such as a parent form, cost-center and distribution tables, state codes and the
' record id. A cell edit on a line with a product code runs Actualizar and then
' actualizaDistribucion for that product, and the labels are refreshed after it. The Editar flag
' decides whether grid editors may open. An Id_Registro of zero marks an order not yet saved,
' which changes how exiting and emission-date edits behave.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports Utilitarios
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General

Partial Public Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Atributos"
#End Region

#Region "Propiedades"

    Public Property Master As Boolean
        Get
            Return _Master
        End Get
        Set(ByVal value As Boolean)
            _Master = value
        End Set
    End Property

    Public Property Compra_directa As Boolean
        Get
            Return _compra_directa
        End Get
        Set(ByVal value As Boolean)
            _compra_directa = value
        End Set
    End Property

    Public Property PadreCompraDirecta As CompraDirecta
        Get
            Return _PadreCompraDirecta
        End Get
        Set(ByVal value As CompraDirecta)
            _PadreCompraDirecta = value
        End Set
    End Property

    Public Property Dist As DataTable
        Get
            Return _dist
        End Get
        Set(ByVal value As DataTable)
            _dist = value
        End Set
    End Property

    Public Property Padre As Tran_Orden_Compra
        Get
            Return _padre
        End Get
        Set(ByVal value As Tran_Orden_Compra)
            _padre = value
        End Set
    End Property

    Public Property Seguridad As Boolean
        Get
            Return _seguridad
        End Get
        Set(ByVal value As Boolean)
            _seguridad = value
        End Set
    End Property

    Public Property CentroCosto As DataTable
        Get
            Return _centroCosto
        End Get
        Set(ByVal value As DataTable)
            _centroCosto = value
        End Set
    End Property

    Public Property Cuenta_contable As String
        Get
            Return _cuenta_contable
        End Get
        Set(ByVal value As String)
            _cuenta_contable = value
        End Set
    End Property
    Public Property Detalles As DataTable
        Get
            Return _detalles
        End Get
        Set(ByVal value As DataTable)
            _detalles = value
        End Set
    End Property
    Public Property Codigo_estado As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
    Public Property Flag_comparativo As String
        Get
            Return _flag_comparativo
        End Get
        Set(ByVal value As String)
            _flag_comparativo = value
        End Set

    End Property
    ''' <summary>
    ''' A value of zero is read as an unsaved order: btnSalir then asks for confirmation before
    ''' closing, and deFechaEmision changes update the delivery date and tax rate.
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set

    End Property
    Public Property Aprobador As Boolean
        Get
            Return _aprobador
        End Get
        Set(ByVal value As Boolean)
            _aprobador = value
        End Set
    End Property
#End Region

#Region "Procedimientos"

    ''' <summary>
    ''' Editar is set after Inicio, so whatever Inicio leaves in it is overwritten and the grid
    ''' opens ready to edit.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
        Editar = True
    End Sub


    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        ' Rows with an empty product code skip recalculation but still reach AcceptChanges and the
        ' label refresh below.
        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Select Case e.Column.FieldName
                ' The second argument to Actualizar is "S" only when importe_total itself was
                ' edited, and "N" for every other column; each branch then updates the
                ' distribution for the same product.
                Case "cantidad"
                    Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"), "N")
                    actualizaDistribucion(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
                Case "precio_unitario"
                    Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"), "N")
                    actualizaDistribucion(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
                Case "importe_total"
                    Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"), "S")
                    actualizaDistribucion(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
                Case "porc_descuento"
                    ' A null discount counts as 0. For example, a typed 120 raises the alert and
                    ' the cell is set to 100, and the line is then recalculated with 100.
                    If IIf(IsDBNull(gvDetalle.GetFocusedRowCellValue("porc_descuento")) = True, 0, gvDetalle.GetFocusedRowCellValue("porc_descuento")) > 100 Then
                        AlertControl1.Show(Me, "Error", "El %Dscto. no puede ser mayor al 100 %", "error", My.Resources.problema)
                        gvDetalle.SetFocusedValue(100.0)
                    End If
                    Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"), "N")
                    actualizaDistribucion(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
                Case "flag_inafecto"
                    Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"), "N")
                    actualizaDistribucion(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
            End Select
        End If

        ' Committing TB after every edit leaves its rows in the Unchanged state, so any later code
        ' that looks at row states will not see these edits as pending.
        TB.AcceptChanges()
        gvDetalle.BestFitColumns()
        Actualizar_Labels()
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' A saved order closes at once; an unsaved one needs confirmation first.
        If Id_Registro > 0 Then
            Me.Close()
        Else
            Dim F As New Mensaje_Confirmacion
            F.Mensaje = "¿Seguro que desea salir sin guardar los cambios?"
            F.Titulo = "OC"
            F.ShowDialog()

            ' The form closes only when the dialog's Tag is 1 and Respuesta is True; any other
            ' result leaves the order open.
            If F.Tag = 1 Then
                If F.Respuesta = True Then
                    Me.Close()
                End If
            End If
        End If
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub


    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub


    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub


    Private Sub chIncluyeIGV_CheckedChanged(sender As Object, e As EventArgs) Handles chIncluyeIGV.CheckedChanged
        ' An empty product code is passed here because the IGV toggle affects the whole order, not
        ' a single line.
        Actualizar("", "N")
        Actualizar_Labels()
    End Sub


    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' The supplier's mail lookup runs before printing so Imprimir has it available.
        buscaCorreoProveedor()
        Imprimir("S")
    End Sub


    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' New lines can be added only after the header validates.
        If Validar_Cabecera() = True Then
            Producto()


            If TB.Rows.Count > 0 Then
                ' Compute with an empty filter takes the latest fecha_entrega across all rows in
                ' TB. The header delivery date then follows the latest line, and vencimiento is
                ' run again from it.
                Dim fecha As Date = TB.Compute("max(fecha_entrega)", "")
                deFechaEntrega.EditValue = fecha
                vencimiento()

            End If
        End If
    End Sub


    Private Sub GridView2_ShowingEditor(sender As Object, e As ComponentModel.CancelEventArgs) Handles gvDetalle.ShowingEditor
        ' Cancelling here blocks every cell editor while Editar is False; btnEditar and form load
        ' switch it back on.
        If Editar = False Then
            e.Cancel = True
        Else
            e.Cancel = False
        End If
    End Sub


    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvDetalle.FocusedRowChanged
    End Sub


    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' A missing flag_acuerdo counts as "N"; only lines marked "S" (price under agreement) are
        ' refused, and then Editar stays as it was.
        If IIf(IsDBNull(gvDetalle.GetFocusedRowCellValue("flag_acuerdo")) = True, "N", gvDetalle.GetFocusedRowCellValue("flag_acuerdo")) = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede cambiar un PU con acuerdo.", "", My.Resources.problema)
            Exit Sub
        End If
        Editar = True
        gvDetalle.ShowEditor()
    End Sub


    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub


    Private Sub btnDistribucion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDistribucion.ItemClick
        Distribucion()
    End Sub


    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        ' Both conditions are evaluated because And does not short-circuit. Only new orders react,
        ' and only to a real change. The delivery date copies the emission date, and the tax rate
        ' is looked up from that date's year and month numbers.
        If _Id_Registro = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            deFechaEntrega.EditValue = deFechaEmision.EditValue
            Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)
        End If
    End Sub

    Public Sub Valida_Usuario()
        Try
            ' btnLiquidar and btnEtiquetas depend on the same program's Anular and Imprimir
            ' rights, while btnDistribucionUnidades uses its own program's Consultar right.
            btnLiquidar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FrmTrn_Facturas_x_Pagar_Detalle, eTipoAcceso.Anular) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnEtiquetas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FrmTrn_Facturas_x_Pagar_Detalle, eTipoAcceso.Imprimir) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnDistribucionUnidades.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TranOrdComp_DistribucionUnidades, eTipoAcceso.Consultar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            ' If a check throws, buttons set before the failure keep their new visibility and the
            ' rest keep their old one; the error text goes into the alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
