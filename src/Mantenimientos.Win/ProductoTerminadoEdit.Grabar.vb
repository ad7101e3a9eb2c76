' Saves a finished product from this edit form and keeps its category, line and sub-line combos in
' step. Grabar calls validar first and stops if any check fails. It then copies the controls, the
' child-code table and the price-list table into the shared BE entity. It sends BE either as a new
' product or as new children of an existing product, depending on whether cboProducto has a code.
' Cargar_Linea and Cargar_SubLinea rebuild the dependent combos from the chosen category and line,
' so the lists always match the current selection.
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ProductoTerminadoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar()
        Try
            ' validar returns True when something is missing. Each failing check has already shown
            ' its own alert, so this method just stops.
            If validar() Then
                Exit Sub
            End If
            BE.IdAuditoria = Me.IdAuditoria
            ' The flag is inverted: a checked box stores "0", an unchecked one stores "1".
            If ckbAutomatico.Checked = True Then
                BE.flag_automatico = "0"
            Else
                BE.flag_automatico = "1"
            End If

            ' With purchase type 916, the last character of the parent code is replaced by the
            ' sequence: padre "ABC1" plus secuencia "05" gives "ABC05". Any other type appends it,
            ' giving "ABC105".
            If Val(cboTipoCompra.Codigo) = 916 Then
                BE.Codigo_Producto = ((txtPadre.EditValue).ToString.Substring(0, (txtPadre.EditValue).ToString.Length - 1)) & txtSecuencia.EditValue
            Else
                BE.Codigo_Producto = txtPadre.EditValue & txtSecuencia.EditValue
            End If


            BE.Producto = txtProducto.EditValue
            BE.Producto2 = txtProducto2.EditValue
            BE.Coleccion = txtColeccion.EditValue
            ' An empty combo is stored as "" for the unit and 0 for the numeric ids, so BE never
            ' receives Nothing for these fields.
            If cbUnidadMedida.EditValue = Nothing Then
                BE.Codigo_UniMed = ""
            Else
                BE.Codigo_UniMed = cbUnidadMedida.EditValue
            End If

            If cbCategoria.EditValue = Nothing Then
                BE.Idcategoria = 0
            Else
                BE.Idcategoria = cbCategoria.EditValue
            End If

            If cbLinea.EditValue = Nothing Then
                BE.Idlinea = 0
            Else
                BE.Idlinea = cbLinea.EditValue
            End If

            If cbSubLinea.EditValue = Nothing Then
                BE.Idsublinea = 0
            Else
                BE.Idsublinea = cbSubLinea.EditValue
            End If

            BE.Codigo_Estado = chEstado.EditValue

            If cbMarca.EditValue = Nothing Then
                BE.Codigo_Marca = 0
            Else
                BE.Codigo_Marca = cbMarca.EditValue
            End If

            BE.Flag_Inafecto = "N"
            BE.Flag_Percepcion = "N"

            BE.Flag_planificacion = "N"
            ' Solo_Padre is form-level state set elsewhere. When it is unset, "N" is stored.
            BE.Flag_Solo_Padre = IIf(Solo_Padre = Nothing, "N", Solo_Padre)
            BE.Flag_No_Kardex = "N"
            BE.Flag_Padre = "S"

            BE.Tipo_Producto = cboTipoProducto.EditValue

            BE.Codigo_Barras = txtCodBarras.EditValue
            Dim TBCompra As List(Of Producto_BE.CompraBE)
            BE.nombre_producto = txtNombreProducto.EditValue
            BE.secuencia = txtSecuencia.EditValue
            BE.flag_donacion = "N"
            'tabcompra
            TBCompra = New List(Of Producto_BE.CompraBE)()
            ' A purchase entry is attached only when a purchase code was typed. Otherwise
            ' BE.Compras is not assigned here and keeps whatever it already held.
            BECompra = New Producto_BE.CompraBE
            If txtCodCompra.EditValue <> "" Then
                BECompra.Codigo_Compra = txtCodCompra.EditValue
                TBCompra.Add(BECompra)
                BE.Compras = TBCompra
            Else
                BECompra = Nothing
            End If

            Dim codigos As New List(Of Producto_BE.HijosBE)
            Dim codigo As Producto_BE.HijosBE
            ' Each row of TBCodigos becomes one child entry. The columns codigo, descripcion,
            ' iditem_color, iditem_talla, color and talla must exist on every row.
            For Each codi As DataRow In TBCodigos.Rows
                codigo = New Producto_BE.HijosBE
                codigo.Codigo_hijo = codi.Item("codigo")
                codigo.Descripcion = codi.Item("descripcion")
                codigo.Iditem_color = codi.Item("iditem_color")
                codigo.Iditem_talla = codi.Item("iditem_talla")
                codigo.Colores = codi.Item("color")
                codigo.Tallas = codi.Item("talla")
                codigos.Add(codigo)
            Next
            BE.Hijos = codigos


            Dim ListaPrecios As List(Of Producto_BE.ListaPreciosBE)
            ListaPrecios = New List(Of Producto_BE.ListaPreciosBE)
            Dim BEListaPrecio As Producto_BE.ListaPreciosBE

            ' Under either credential branch, every row of TBListaPrecios is copied. A DBNull
            ' discount becomes 0.0, so a price row with no discount still saves.
            If General.CredencialSistema = General.eCredencial.SistemPos Or General.CredencialSistema = General.eCredencial.Todos Then
                For Each filaListaPrecio As DataRow In TBListaPrecios.Rows
                    BEListaPrecio = New Producto_BE.ListaPreciosBE
                    BEListaPrecio.Idlista = filaListaPrecio.Item("idlista")
                    BEListaPrecio.Idprecio = filaListaPrecio.Item("idprecio")
                    BEListaPrecio.Precio = filaListaPrecio.Item("precio")
                    BEListaPrecio.Descuento = IIf(IsDBNull(filaListaPrecio.Item("porc_descuento")), 0.0, filaListaPrecio.Item("porc_descuento"))
                    ListaPrecios.Add(BEListaPrecio)
                Next
            Else
                For Each filaListaPrecio As DataRow In TBListaPrecios.Rows
                    BEListaPrecio = New Producto_BE.ListaPreciosBE
                    BEListaPrecio.Idlista = filaListaPrecio.Item("idlista")
                    BEListaPrecio.Idprecio = filaListaPrecio.Item("idprecio")
                    BEListaPrecio.Precio = filaListaPrecio.Item("precio")
                    BEListaPrecio.Descuento = IIf(IsDBNull(filaListaPrecio.Item("porc_descuento")), 0.0, filaListaPrecio.Item("porc_descuento"))
                    ListaPrecios.Add(BEListaPrecio)
                Next
            End If

            BE.ListaPrecios = ListaPrecios
            caracteristicas()

            ' No cboProducto code means this is a brand-new product. A code means the children in
            ' TBCodigos are being added to an existing product.
            BE.Idpersona = cboProveedor.Codigo
            If cboProducto.Codigo = Nothing Then
                ' The duplicate check always drops the parent's last character before appending
                ' the sequence, whatever the purchase type. A positive count stops the save before
                ' anything is written.
                If Producto_BL.Contar_Registro(((txtPadre.EditValue).ToString.Substring(0, (txtPadre.EditValue).ToString.Length - 1)) & txtSecuencia.EditValue, 0, 0, 0, 0) > 0 Then
                    AlertControl1.Show(Me, "Error", "El Código de Producto ya existe", "", My.Resources.problema)
                    Exit Sub
                End If
                If Producto_BL.nuevoProductoTerminado(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Producto: " & BE.Codigo_Producto, "Ok", My.Resources.ok)
                    ' Codigo_padre is left on the form for the caller to read after the form
                    ' closes. On this path it holds the parent text as typed.
                    Codigo_padre = txtPadre.Text
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                ' Every child code is checked before inserting. The first one that already exists
                ' aborts the whole save, so no partial set of children is written.
                For Each codi As DataRow In TBCodigos.Rows
                    If Producto_BL.Contar_Registro(codi.Item("codigo"), 0, 0, 0, 0) > 0 Then
                        AlertControl1.Show(Me, "Denegado", "El Código " & codi.Item("codigo") & " ya existe.", "", My.Resources.problema)
                        Exit Sub
                    End If
                Next
                If Producto_BL.nuevoHijoProductoTerminado(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Producto: " & txtPadre.EditValue, "Ok", My.Resources.ok)
                    Codigo_padre = txtPadre.Text & txtSecuencia.EditValue

                    ' Codigo_padre ends up as the same code built for BE.Codigo_Producto, trimmed
                    ' the same way for purchase type 916.
                    If Val(cboTipoCompra.Codigo) = 916 Then
                        Codigo_padre = ((txtPadre.EditValue).ToString.Substring(0, (txtPadre.EditValue).ToString.Length - 1)) & txtSecuencia.EditValue
                    Else
                        Codigo_padre = txtPadre.EditValue & txtSecuencia.EditValue
                    End If


                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any exception in the save, including type conversions of control or row values, ends
            ' here as a support alert carrying the exception message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Function validar() As Boolean
        ' Every check runs, even after one fails. The user therefore sees one alert per missing
        ' field, and focus ends on the last failing control.
        Dim resultado As Boolean = False
        ' Val returns 0 for an empty or non-numeric value, so an unselected combo and a selected
        ' id of 0 are both rejected.
        If Val(cboTemporada.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Temporada.", "", My.Resources.problema)
            cboTemporada.Focus()
            resultado = True
        End If

        If Val(cbMarca.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Marca.", "", My.Resources.problema)
            cbMarca.Focus()
            resultado = True
        End If

        If Val(cbCategoria.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Categoria.", "", My.Resources.problema)
            cbCategoria.Focus()
            resultado = True
        End If

        If Val(cbLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Linea.", "", My.Resources.problema)
            cbLinea.Focus()
            resultado = True
        End If

        If Val(cbSubLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Sub Linea.", "", My.Resources.problema)
            cbSubLinea.Focus()
            resultado = True
        End If

        If Val(cbUnidadMedida.EditValue) = 0 Then
            ' ChrW(46) is a period, so the message ends in "U.M. .".
            AlertControl1.Show(Me, "Denegado", "Debe elegir una U." & ChrW(46) & "M. .", "", My.Resources.problema)
            cbUnidadMedida.Focus()
            resultado = True
        End If
        If Val(cboTipoProducto.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Línea Contable", "", My.Resources.problema)
            cboTipoProducto.Focus()
            resultado = True
        End If

        ' Text fields are compared against "", so an empty editor value counts as missing.
        If txtPadre.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "No se a ingresado el código Padre " & ChrW(46), "", My.Resources.problema)
            txtPadre.Focus()
            resultado = True
        End If

        If txtProducto.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Descripción" & ChrW(46), "", My.Resources.problema)
            txtProducto.Focus()
            resultado = True
        End If

        If txtNombreProducto.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Nombre Producto" & ChrW(46), "", My.Resources.problema)
            txtNombreProducto.Focus()
            resultado = True
        End If
        If txtSecuencia.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Secuencia" & ChrW(46), "", My.Resources.problema)
            txtSecuencia.Focus()
            resultado = True
        End If

        ' The lookup needs the chosen category id to be present in TB_Categoria. It reads the
        ' first match to decide whether the characteristic rules apply.
        Dim filaCategoria As DataRow() = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
        If filaCategoria(0)("flag_categoria_comercial") = "S" Then
            ' For a category flagged "S", the save is rejected when exactly one GENERO row with
            ' idItem 1408 is found in TBCaracteristicas.
            Dim TBCaracteristicas2 As DataRow() = TBCaracteristicas.Select("caracteristica='GENERO' And idItem=1408")
            If TBCaracteristicas2.Length = 1 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Genero Valido.", "", My.Resources.problema)
                XtraTabControl1.TabIndex = 3
                resultado = True
            End If
        End If


        Return resultado
    End Function

    ''' <summary>
    ''' Replaces BE.Caracteristicas with one entry per row of TBCaracteristicas. Only each row's
    ''' iditem is carried over. An empty table yields an empty list rather than Nothing.
    ''' </summary>
    Public Sub otrasCaracteristicas()


        Dim caracteristicas As New List(Of Producto_BE.CaracteristicasBE)
        Dim caracteristica As Producto_BE.CaracteristicasBE

        For Each fila As DataRow In TBCaracteristicas.Rows
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = fila.Item("iditem")
            caracteristicas.Add(caracteristica)
        Next

        BE.Caracteristicas = caracteristicas

    End Sub

    Public Sub Cargar_Linea()
        Try
            ' Both the line and sub-line lists are cleared, so a sub-line from the previous
            ' category cannot stay selected against a new category.
            cbLinea.Properties.DataSource = Nothing
            cbSubLinea.Properties.DataSource = Nothing

            cbLinea.EditValue = Nothing
            cbSubLinea.EditValue = Nothing

            ' Lines are fetched for the current category only.
            TB_Linea = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)

            cbLinea.Properties.DataSource = TB_Linea
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the sub-line list for the current category and line pair. Any earlier sub-line
    ''' choice is cleared first.
    ''' </summary>
    Public Sub Cargar_SubLinea()
        Try
            cbSubLinea.Properties.DataSource = Nothing
            cbSubLinea.EditValue = Nothing
            TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
            cbSubLinea.Properties.DataSource = TB_SubLinea
            ' When the line has no sub-lines but the line list itself is not empty, Cargar_Codigo
            ' is called right away instead of waiting for a sub-line choice.
            If TB_SubLinea.Rows.Count = 0 And Not TB_Linea.Rows.Count = 0 Then
                Cargar_Codigo()
            End If
        Catch ex As Exception
            ' Failures while loading, such as an empty category or line value rejected by the
            ' lookup, are reported with the same support alert used by the save.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
