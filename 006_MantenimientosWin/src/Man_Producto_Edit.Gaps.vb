Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Methods Grabar and the price buttons of this screen call and that were missing from it.
Partial Public Class Man_Producto_Edit

    ''' <summary>Rebuilds BE.Caracteristicas from the rows of the characteristics grid.</summary>
    Public Sub caracteristicas()
        Dim lista As New List(Of Producto_BE.CaracteristicasBE)
        For Each fila As DataRow In TBCaracteristicas.Rows
            Dim c As New Producto_BE.CaracteristicasBE
            c.Iditem = fila.Item("iditem")
            lista.Add(c)
        Next
        BE.Caracteristicas = lista
    End Sub

    ''' <summary>Rebuilds BE.listaImagenes from the rows of the image grid.</summary>
    Public Sub galeria()
        Dim lista As New List(Of Producto_BE.GaleriaBE)
        For Each fila As DataRow In TBImagenes.Rows
            Dim g As New Producto_BE.GaleriaBE
            g.codigo_producto = txtCodigo.EditValue
            g.imagen = fila.Item("imagen")
            lista.Add(g)
        Next
        BE.listaImagenes = lista
    End Sub

    Public Sub recetaDetalle()
        Dim mot As New List(Of Producto_BE.RecetaBE)
        For Each FilaM As DataRow In TBReceta.Rows
            Dim Mo As New Producto_BE.RecetaBE()
            Mo.codigo_producto = FilaM("codigo_producto")
            Mo.cantidad = FilaM("cantidad")
            Mo.codigo_unimed = FilaM("codigo_unimed")
            mot.Add(Mo)
        Next
        BE.Receta = mot
    End Sub

    ''' <summary>Adds the chosen list and price type with the typed price and discount to the price grid.</summary>
    Sub agregarPrecio()
        If Val(cboListaPrecios.Codigo) = 0 Or Val(cboTipoPrecio.Codigo) = 0 Or Val(txtPrecio.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir la lista, el tipo de precio e ingresar el precio.", "", My.Resources.problema)
            Exit Sub
        End If
        For Each r As DataRow In TBListaPrecios.Select("idlista=" & Val(cboListaPrecios.Codigo) & " and idprecio=" & Val(cboTipoPrecio.Codigo))
            TBListaPrecios.Rows.Remove(r)
        Next
        Dim fila As DataRow = TBListaPrecios.NewRow
        fila("idlista") = Val(cboListaPrecios.Codigo)
        fila("idprecio") = Val(cboTipoPrecio.Codigo)
        fila("precio") = Val(txtPrecio.EditValue)
        fila("porc_descuento") = Val(txtDescuento.EditValue)
        fila("lista") = cboListaPrecios.Descripcion
        fila("tipo_precio") = cboTipoPrecio.Descripcion
        TBListaPrecios.Rows.Add(fila)
        TBListaPrecios.AcceptChanges()
        gcPrecios.DataSource = TBListaPrecios
        gvPrecios.BestFitColumns()
    End Sub

    Sub eliminarPrecio()
        If gvPrecios.GetFocusedDataRow Is Nothing Then Exit Sub
        For Each r As DataRow In TBListaPrecios.Select("idlista=" & gvPrecios.GetFocusedDataRow!idlista & " and idprecio=" & gvPrecios.GetFocusedDataRow!idprecio)
            TBListaPrecios.Rows.Remove(r)
        Next
        TBListaPrecios.AcceptChanges()
        gcPrecios.DataSource = TBListaPrecios
        gvPrecios.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Sends the product just saved to the online store through the products queue, the way the order
    ''' screens send theirs (pedidos_up).
    ''' </summary>
    Private Sub EnviarProducto()
        Dim correr As New RabbitMQ.EnviarColaMQ
        correr.sendQueue("productos_up" & General.PrefijoColas, Me.BE, "", General.ConexionMQ, General.ConexionMQSQLCompact, Definiciones.Maquina)
    End Sub

    ''' <summary>An updated product goes to the online store the same way.</summary>
    Private Sub UpdProductoEC()
        EnviarProducto()
    End Sub

End Class
