' Drives a DevExpress form that creates, edits or clones a finished product, chosen by the
' properties the caller sets before the form loads. On Load, Inicio builds two in-memory tables,
' binds the lookup combos, then fills the editors from the record named by Id_Registro and
' afterwards from the one named by Idclonar. Writing the category and line combos during that fill
' fires their change handlers, which cascade category to line to subline and recompute the
' sequence. Credential tweaks and optional tab hiding run last, and the save button hands off to
' Grabar.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ProductoTerminadoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' VB string comparison treats Nothing like "", so an unset Id_Registro, Idclonar or Solo_Padre
    ''' behaves like an empty one in every check below.
    ''' </summary>
    Dim _Id_Registro, _idclonar, _codigo_padre, _solo_padre As String
    Public Property Codigo_padre As String
        Get
            Return _codigo_padre
        End Get
        Set(value As String)
            _codigo_padre = value
        End Set
    End Property
    ''' <summary>
    ''' Only the exact value "S" makes Inicio hide tab pages 2 to 4, so it must be set before the
    ''' form loads.
    ''' </summary>
    Public Property Solo_Padre As String
        Get
            Return _solo_padre
        End Get
        Set(value As String)
            _solo_padre = value
        End Set
    End Property

    ''' <summary>
    ''' When non-empty, its record is copied after any Id_Registro load, so copied fields overwrite
    ''' those of the edited record if both are set.
    ''' </summary>
    Public Property Idclonar As String
        Get
            Return _idclonar
        End Get
        Set(value As String)
            _idclonar = value
        End Set
    End Property


    ''' <summary>
    ''' A non-empty value switches Inicio to loading that product and makes ValidaUsuario check edit
    ''' rights instead of save rights.
    ''' </summary>
    Public Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value

        End Set
    End Property

    ''' <summary>
    ''' Inicio runs once per load; Columns.Add throws on a duplicate name, so TBCodigos and
    ''' TBListaPrecios must not already hold these columns.
    ''' </summary>
    Private Sub Man_Parametro_PuntoVenta_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick

        Me.Close()

    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()

    End Sub

    ''' <summary>
    ''' The old line source and TB_Linea are cleared first so Cargar_Linea fills lines for the new
    ''' category only.
    ''' </summary>
    Private Sub cbCategoria_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Me.cbLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()
    End Sub
    ''' <summary>
    ''' In edit mode Inicio writes txtPadre before cbLinea, so this search uses the loaded code; the
    ''' sequence it finds is later replaced by BE.secuencia.
    ''' </summary>
    Private Sub cbLinea_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLinea.EditValueChanged
        Cargar_SubLinea()
        generico()

        ' Only a generic code of length 7 or 8 recomputes the sequence; Nothing or any other
        ' length leaves txtSecuencia as it was.
        If Not IsNothing(codigo_generico) Then
            If codigo_generico.Length = 7 Then
                ' Length 7 passes the length of the first season row's abbreviation, so that table
                ' needs at least one row here.
                Me.txtSecuencia.EditValue = Producto_BL.BuscarSecuenciaProductoPadre(Me.txtPadre.EditValue, cboTemporada.Tabla.Rows(0).Item("abreviado").ToString.Length)
            ElseIf codigo_generico.Length = 8 Then
                Me.txtSecuencia.EditValue = Producto_BL.BuscarSecuenciaProductoPadre(Me.txtPadre.EditValue, 916)
            End If
        End If

    End Sub

    Private Sub cbSubLinea_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSubLinea.EditValueChanged
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
        End If
    End Sub

    ''' <summary>
    ''' In the DevExpress bar-item visibility enum 0 shows the button and 1 hides it, so the button
    ''' appears only when the user has the right.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            If _Id_Registro <> "" Then
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ProductosTerminados, eTipoAcceso.Edicion), 0, 1)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ProductosTerminados, eTipoAcceso.Grabar), 0, 1)
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Schema, lookups and defaults are set before loading records, so loaded values replace the
    ''' defaults and land in combos that already have data sources.
    ''' </summary>
    Public Sub Inicio()

        Try
            TBCodigos.Columns.Add("codigo_padre", GetType(System.String))
            TBCodigos.Columns.Add("codigo", GetType(System.String))
            TBCodigos.Columns.Add("descripcion", GetType(System.String))
            TBCodigos.Columns.Add("color", GetType(System.String))
            TBCodigos.Columns.Add("talla", GetType(System.String))
            TBCodigos.Columns.Add("iditem_color", GetType(System.Int32))
            TBCodigos.Columns.Add("iditem_talla", GetType(System.Int32))

            ' Calling AcceptChanges on a table with columns and no rows leaves nothing pending.
            TBCodigos.AcceptChanges()

            TBListaPrecios.Columns.Add("idlista", GetType(System.Int32))
            TBListaPrecios.Columns.Add("idprecio", GetType(System.Int32))
            TBListaPrecios.Columns.Add("precio", GetType(System.Decimal))
            TBListaPrecios.Columns.Add("porc_descuento", GetType(System.Decimal))

            TBListaPrecios.Columns.Add("lista", GetType(System.String))
            TBListaPrecios.Columns.Add("tipo_precio", GetType(System.String))

            TBListaPrecios.AcceptChanges()


            Me.cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB
            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            Me.cbCategoria.Properties.DataSource = TB_Categoria


            Me.cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto


            TBMarcas = Marca_BL.Lista_CB(False, False)
            Me.cbMarca.Properties.DataSource = TBMarcas


            ' Characteristic ids 31, 32 and 30 feed department, material and vigencia; the same
            ' ids pick the saved items further down.
            TBDepartamento = BLCaracteristicas.traerItemsPorCaracteristica(31)
            Me.cbDepartamento.Properties.DataSource = TBDepartamento


            TBMaterial = BLCaracteristicas.traerItemsPorCaracteristica(32)
            TBVigencia = BLCaracteristicas.traerItemsPorCaracteristica(30)
            Me.cbVigencia.Properties.DataSource = TBVigencia
            Me.cbMaterial.Properties.DataSource = TBMaterial


            Me.cboTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto


            ' BE is read here before the edit or clone branch reassigns it, so the collection
            ' comes from whatever BE already holds.
            Me.txtColeccion.EditValue = BE.Coleccion
            cboTipoPrecio.Codigo = 1

            ' Default vigencia for new records; an edited record with a characteristic 30 row
            ' replaces it.
            cbVigencia.EditValue = 1405

            If (_Id_Registro <> "") Then
                BE = Producto_BL.Obtener(_Id_Registro)
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto(Id_Registro)

                Me.GridControl1.DataSource = TBCaracteristicas
                Me.GridView1.BestFitColumns()

                IdAuditoria = BE.IdAuditoria

                Me.txtPadre.EditValue = BE.Codigo_Producto
                Me.txtProducto.EditValue = BE.Producto
                Me.cbUnidadMedida.EditValue = BE.Codigo_UniMed
                ' Setting category fires its handler and reloads lines, so the line and subline
                ' values must be written after it in this order.
                Me.cbCategoria.EditValue = BE.Idcategoria
                Me.cbLinea.EditValue = BE.Idlinea
                Me.cbSubLinea.EditValue = BE.Idsublinea
                Me.chEstado.EditValue = BE.Codigo_Estado
                Me.chInafecto.EditValue = BE.Flag_Inafecto
                Me.chPercepcion.EditValue = BE.Flag_Percepcion
                Me.chNoKardex.EditValue = BE.Flag_No_Kardex
                Me.cbTipoProducto.EditValue = BE.Tipo_Producto
                Me.cbMarca.EditValue = BE.Codigo_Marca
                Me.txtCodBarras.EditValue = BE.Codigo_Barras
                Me.txtProducto2.EditValue = BE.Producto2

                ' The purchase code comes from a separate query rather than from BE.
                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                Me.txtCodCompra.EditValue = BECompra.Codigo_Compra
                Me.chkPlanificacion.EditValue = BE.Flag_planificacion
                Me.chkMaquinaria.EditValue = BE.Flag_maquinaria

                Me.chkGenerico.EditValue = BE.Flag_Padre
                Me.txtNombreProducto.EditValue = BE.nombre_producto
                Me.txtSecuencia.EditValue = BE.secuencia

                If TBCaracteristicas.Rows.Count <> 0 Then

                    ' Select can return several rows; only the first match of each id is used, and
                    ' a missing id leaves the combo as it is.
                    Dim fila() As DataRow = TBCaracteristicas.Select("idcaracteristica = 31")
                    Dim fila2() As DataRow = TBCaracteristicas.Select("idcaracteristica = 32")
                    Dim fila3() As DataRow = TBCaracteristicas.Select("idcaracteristica = 30")

                    If fila.Count > 0 Then
                        Me.cbDepartamento.EditValue = fila(0).Item("iditem")
                    End If

                    If fila2.Count > 0 Then
                        Me.cbMaterial.EditValue = fila2(0).Item("iditem")
                    End If

                    If fila3.Count > 0 Then
                        Me.cbVigencia.EditValue = fila3(0).Item("iditem")
                    End If

                End If
            Else
                ' New records still load the characteristic table with an empty id, but it is not
                ' bound to the grid here.
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto("")
            End If

            If Idclonar <> "" Then
                ' Code, barcode, generic flag, name and sequence are not copied, so the clone
                ' keeps whatever those editors already show.
                BE = Producto_BL.Obtener(Idclonar)

                ' Zeroing the audit id makes the copy carry no audit id from its source.
                IdAuditoria = 0


                Me.txtProducto.EditValue = BE.Producto
                Me.cbUnidadMedida.EditValue = BE.Codigo_UniMed
                Me.cbCategoria.EditValue = BE.Idcategoria
                Me.cbLinea.EditValue = BE.Idlinea
                Me.cbSubLinea.EditValue = BE.Idsublinea
                Me.chEstado.EditValue = BE.Codigo_Estado
                Me.chInafecto.EditValue = BE.Flag_Inafecto
                Me.chPercepcion.EditValue = BE.Flag_Percepcion
                Me.chNoKardex.EditValue = BE.Flag_No_Kardex
                Me.cbTipoProducto.EditValue = BE.Tipo_Producto
                Me.cbMarca.EditValue = BE.Codigo_Marca

                Me.txtProducto2.EditValue = BE.Producto2

                Me.chkPlanificacion.EditValue = BE.Flag_planificacion
                Me.chkMaquinaria.EditValue = BE.Flag_maquinaria
            End If

            ' Runs after loading, so under SMH the product type becomes 2 and the unit "01" even
            ' for an edited or cloned record.
            personaliza()

            If Solo_Padre = "S" Then
                SoloPadre(False)
            End If

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Only the listed credentials change the form; any other value leaves it untouched.
    ''' </summary>
    Public Sub personaliza()
        Select Case CredencialSistema
            Case eCredencial.PuntoDeVenta
                Me.chkMaquinaria.Visible = True

            Case eCredencial.Marandatos
                Me.txtPadre.Enabled = True

            Case eCredencial.SEATAR
                Me.txtPadre.Enabled = True
            Case eCredencial.Swindon
                Me.txtPadre.Enabled = True

            Case eCredencial.SMH
                Me.cbTipoProducto.EditValue = 2
                Me.cbUnidadMedida.EditValue = "01"

        End Select
    End Sub
    ''' <summary>
    ''' Passing False hides tab pages 2 to 4 and True shows them again.
    ''' </summary>
    Public Sub SoloPadre(ByVal Value As Boolean)
        XtraTabPage2.PageVisible = Value
        XtraTabPage3.PageVisible = Value
        XtraTabPage4.PageVisible = Value

    End Sub
End Class
