' Loads one plan row and shows it in the product form, and sets which credentials may edit the
' parent code. Inicio finds the row in TBCodigos by idplanBA and keeps it in drowEdit. It fills
' the lookup tables and binds them before it sets any editor value, so each value has a list to
' match. EsInicio stays "S" while sizes and channel are loaded, then turns "N" before the other
' fields are copied. personaliza reads only CredencialSistema and changes only txtPadre.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessLogic.Caracteristicas_BL
Imports TelviZo.BusinessEntities.General

Partial Public Class ProductoBA
    Inherits DevExpress.XtraEditors.XtraForm





    Public Sub Inicio()

        Try

            ' If no row matches, drowEdit is Nothing, so the first field read raises an exception
            ' and the Catch below reports it.
            drowEdit = TBCodigos.Select("idplan_ba=" & idplanBA).FirstOrDefault()

            TBColores = BLCaracteristicas.traerItemsPorCaracteristica("17")

            CodigoPadre = drowEdit("codigo_padre").ToString

            ' Compares as strings and sets ok only on color items whose iditem equals the row's
            ' idcolor; other rows keep their current ok value.
            For Each row As DataRow In TBColores.Rows

                Dim esColor As Boolean = row("iditem").ToString = drowEdit("idcolor").ToString()
                If (esColor) Then
                    row("ok") = True
                End If

            Next


            ' Keeps the loaded color, line, style and channel in shared fields before any control
            ' is filled.
            ColorOriginal = drowEdit("idcolor").ToString()
            LineaOriginal = drowEdit("idlinea").ToString()
            EstiloOriginal = drowEdit("nombre_estilo").ToString
            canalOrigen = drowEdit("idcanal").ToString


            gcColores.DataSource = TBColores
            gvColores.BestFitColumns()

            cbCanal.Properties.DataSource = Canal_BL.traerCanales

            LLenarTallas()

            TBMarcas = Marca_BL.Lista_CB(False, False)
            cbMarca.Properties.DataSource = TBMarcas
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB()


            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            cbCategoria.Properties.DataSource = TB_Categoria

            TBSubCategoria = BLCaracteristicas.traerItemsPorCaracteristica(31)
            cbSubCategoria.Properties.DataSource = TBSubCategoria

            TBMaterial = BLCaracteristicas.traerItemsPorCaracteristica(32)
            TBVigencia = BLCaracteristicas.traerItemsPorCaracteristica(30)

            Me.cbVigencia.Properties.DataSource = TBVigencia
            Me.cbMaterial.Properties.DataSource = TBMaterial

            EsInicio = "S"


            Me.cboLineaContable.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()


            cbTallas.EditValue = drowEdit("tallas").ToString

            txtCurva.EditValue = drowEdit("curva").ToString

            ' An empty idcanal becomes 0, and "5" becomes 5. A value that is not numeric makes
            ' Integer.Parse throw, which stops the rest of the load.
            cbCanal.EditValue = If(drowEdit("idcanal").ToString = "", 0, Integer.Parse(drowEdit("idcanal").ToString))

            ' Sets the same channel value again, this time through SetEditValue.
            cbCanal.SetEditValue(If(drowEdit("idcanal").ToString = "", 0, Integer.Parse(drowEdit("idcanal").ToString)))


            'Cuando seleccionan inicio a 1 se desencadena varios procesos qeu llaman a datos que no se consideran en plan
            EsInicio = "N"

            cbVigencia.EditValue = 1405

            cboProducto.Codigo = drowEdit("codigo_padre").ToString
            txtPadre.EditValue = drowEdit("codigo_padre").ToString
            txtColeccion.EditValue = drowEdit("coleccion").ToString
            cboTemporada.Codigo = drowEdit("idtemporada").ToString
            cbCategoria.EditValue = drowEdit("idcategoria")
            cbSubCategoria.EditValue = drowEdit("idsubcategoria")
            cbMarca.EditValue = drowEdit("codigo_marca")
            ' Empty line, sub-line and material ids show as 0; otherwise the raw column value is
            ' used.
            cbLinea.EditValue = IIf(drowEdit("idlinea").ToString = "", 0, drowEdit("idlinea"))
            cbSubLinea.EditValue = IIf(drowEdit("idsublinea").ToString = "", 0, drowEdit("idsublinea"))
            cbMaterial.EditValue = IIf(drowEdit("idmaterial").ToString = "", 0, drowEdit("idmaterial"))
            txtPVP.EditValue = drowEdit("pvp")
            txtNombreProducto.EditValue = drowEdit("nombre_estilo")
            txtEvento.EditValue = drowEdit("evento").ToString
            cboProducto.Descripcion = drowEdit("codigo_padre").ToString
            ' Supplier and client are assigned only when present, so an empty column leaves those
            ' controls as they were.
            If drowEdit("idproveedor").ToString <> "" Then cboProveedor.Codigo = drowEdit("idproveedor")
            If drowEdit("idCliente").ToString <> "" Then cboCliente.Codigo = drowEdit("idCliente")
            cboCaracterísticaTipoProducto.Codigo = drowEdit("idtipotrabajo").ToString
            txtProducto2.EditValue = drowEdit("descripcion").ToString
            cbRayaPrintSolido.EditValue = drowEdit("raya_print_solido").ToString
            cbCoreNocore.EditValue = drowEdit("flag_core").ToString
            cbLifecycle.EditValue = drowEdit("lifecycle").ToString
            cbRankingVtaColor.EditValue = drowEdit("ranking_vta_color").ToString
            cbMesa.EditValue = drowEdit("mesa").ToString
            cbUnidadMedida.EditValue = "01"
            cboLineaContable.EditValue = 2

            ' A LOCAL origin sets both cboHecho and cboTipoCompra; any other origin sets only
            ' cboTipoCompra and leaves cboHecho unchanged.
            If drowEdit("origen").ToString = "LOCAL" Then
                cboHecho.Codigo = 896
                cboTipoCompra.Codigo = 915
            Else
                cboTipoCompra.Codigo = 916
            End If

        Catch ex As Exception
            ' Controls filled before the failure keep their values, and the ones after it are not
            ' set.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub personaliza()
        ' Master, Programador, Gerente_General and Soporte enable txtPadre.
        ' Director_de_Operaciones and any other credential leave its Enabled state unchanged.
        Select Case CredencialSistema

            Case eCredencial.Master

                Me.txtPadre.Enabled = True

            Case eCredencial.Programador, eCredencial.Gerente_General, eCredencial.Soporte

                Me.txtPadre.Enabled = True

            Case eCredencial.Director_de_Operaciones

        End Select
    End Sub


    Sub SoloPadre(Value As Boolean)
    End Sub

End Class
