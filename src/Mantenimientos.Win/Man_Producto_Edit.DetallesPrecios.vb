Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Methods Grabar and the price buttons of this screen call.
Partial Public Class Man_Producto_Edit

    ''' <summary>Rebuilds BE.Caracteristicas from the rows of the characteristics grid.</summary>
    Public Sub caracteristicas()
        Dim lista As New List(Of Producto_BE.CaracteristicasBE)
        For Each fila As DataRow In TBCaracteristicas.Rows
            Dim c As New Producto_BE.CaracteristicasBE
            c.Idcaracterisca = fila.Item("idcaracteristica")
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
        If AgregarFilaPrecio(TBListaPrecios, cboListaPrecios, cboTipoPrecio, txtPrecio.EditValue, txtDescuento.EditValue) Then
            gcPrecios.DataSource = TBListaPrecios
            gvPrecios.BestFitColumns()
        Else
            AlertControl1.Show(Me, "Denegado", "Debe elegir la lista, el tipo de precio e ingresar el precio.", "", My.Resources.problema)
        End If
    End Sub

    Sub eliminarPrecio()
        QuitarFilaPrecio(TBListaPrecios, gvPrecios.GetFocusedDataRow)
        gcPrecios.DataSource = TBListaPrecios
        gvPrecios.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Puts one price row (list, price type, price, discount) in a product's price table, replacing the
    ''' row of the same list and type; the other product screens share it. False when a value is missing.
    ''' </summary>
    Friend Shared Function AgregarFilaPrecio(ByVal tb As DataTable, ByVal lista As UC_Buscador_Nuevo, ByVal tipo As UC_Buscador_Nuevo, ByVal precio As Object, ByVal descuento As Object) As Boolean
        If Val(lista.Codigo) = 0 Or Val(tipo.Codigo) = 0 Or Val(precio) = 0 Then Return False
        For Each r As DataRow In tb.Select("idlista=" & Val(lista.Codigo) & " and idprecio=" & Val(tipo.Codigo))
            tb.Rows.Remove(r)
        Next
        Dim fila As DataRow = tb.NewRow
        fila("idlista") = Val(lista.Codigo)
        fila("idprecio") = Val(tipo.Codigo)
        fila("precio") = Val(precio)
        fila("porc_descuento") = Val(descuento)
        fila("lista") = lista.Descripcion
        fila("tipo_precio") = tipo.Descripcion
        tb.Rows.Add(fila)
        tb.AcceptChanges()
        Return True
    End Function

    Friend Shared Sub QuitarFilaPrecio(ByVal tb As DataTable, ByVal fila As DataRow)
        If fila Is Nothing Then Exit Sub
        For Each r As DataRow In tb.Select("idlista=" & fila!idlista & " and idprecio=" & fila!idprecio)
            tb.Rows.Remove(r)
        Next
        tb.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Sends the product just saved to the online store through the products queue, the way the order
    ''' screens send theirs (pedidos_up).
    ''' </summary>
    Private Sub EnviarProducto()
        Dim colaMQ As New RabbitMQ.EnviarColaMQ
        colaMQ.sendQueue("productos_up" & General.PrefijoColas, Me.BE, "", General.ConexionMQ, General.ConexionMQSQLCompact, Definiciones.Maquina)
    End Sub

    ''' <summary>An updated product goes to the online store the same way.</summary>
    Private Sub UpdProductoEC()
        EnviarProducto()
    End Sub

End Class
