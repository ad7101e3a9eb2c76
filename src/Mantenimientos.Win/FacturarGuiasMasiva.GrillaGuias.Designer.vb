' Every control of the form is already created and placed by the other parts of
' InitializeComponent; of the parts that were lost, the guides' grid is written plainly with the columns its code reads:
' the guides are ticked in "ok" (gvPrincipal_CellValueChanged loads the lines of the ticked ones) and selected together
' for Generar Documentos (the selected rows).
Partial Class FacturarGuiasMasiva

    Friend WithEvents colOk, colGuia, colFecha, colAlmacen, colCliente, colMoneda, colPedido, colComentario, colEstadoGuia, colIdKardex As DevExpress.XtraGrid.Columns.GridColumn

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.OptionsSelection.MultiSelect = True
        Me.colOk = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "OK", .FieldName = "ok", .Visible = True, .VisibleIndex = 0}
        Me.colGuia = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Guía", .FieldName = "documento", .Visible = True, .VisibleIndex = 1}
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Fecha", .FieldName = "fecha", .Visible = True, .VisibleIndex = 2}
        Me.colAlmacen = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Almacén", .FieldName = "almacen", .Visible = True, .VisibleIndex = 3}
        Me.colCliente = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Cliente", .FieldName = "persona", .Visible = True, .VisibleIndex = 4}
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 5
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Moneda", .FieldName = "codigo_moneda", .Visible = True, .VisibleIndex = 6}
        Me.colPedido = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Pedido", .FieldName = "idpedido", .Visible = True, .VisibleIndex = 7}
        Me.colComentario = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Comentario", .FieldName = "comentario", .Visible = True, .VisibleIndex = 8}
        Me.colEstadoGuia = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Estado", .FieldName = "estado", .Visible = True, .VisibleIndex = 9}
        Me.colIdKardex = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "Id", .FieldName = "idkardex", .Visible = True, .VisibleIndex = 10}
        ' Only the tick is typed.
        For Each c In {Me.colGuia, Me.colFecha, Me.colAlmacen, Me.colCliente, Me.colCantidad, Me.colMoneda, Me.colPedido, Me.colComentario, Me.colEstadoGuia, Me.colIdKardex}
            c.OptionsColumn.AllowEdit = False
        Next
        Me.colOk.ColumnEdit = Me.chkOK
        ' The invoice's customer (the guide's order's), looked up as the customer filter above it is.
        Me.busCliente.CargarTodo = True
        Me.busCliente.Filtro = "a.tipo_persona=1"
        Me.busCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.Facturacion
        Me.busCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Entidad_SegunAcceso
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOk, Me.colGuia, Me.colFecha, Me.colAlmacen, Me.colCliente, Me.colCantidad, Me.colMoneda, Me.colPedido, Me.colComentario, Me.colEstadoGuia, Me.colIdKardex})
    End Sub
End Class
