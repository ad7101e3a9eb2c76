' Runs a DevExpress form that either creates a new fabric product or adds colour child codes to an
' existing one. Load calls Inicio, which sets up the columns of TBCodigos, fills the lookup combos
' and the colour grid, and fills the controls from Id_Registro or copies them from Idclonar. The
' category, line and subline combos cascade: each change clears the levels below it and reloads
' them, and Cargar_Codigo builds the code again. Grabar copies the controls and the TBCodigos rows
' into the shared BE entity and lets caracteristicas check Modelo and Temporada. It then inserts a
' new fabric or appends children, depending on whether cboProducto has a code.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Partial Public Class ProductoEdit_Exit
    Inherits DevExpress.XtraEditors.XtraForm

    Private Shared Sub cboProducto_ActualizadoExtracted()
        Dim BE As New Producto_BE
    End Sub

    ''' <summary>
    ''' Written by Grabar: it holds the txtGenerico code after a new fabric is saved, or after a
    ''' duplicate child code stops the save, so the caller can read it once the form closes.
    ''' </summary>
    Public Property Codigo_padre As String
        Get
            Return _codigo_padre
        End Get
        Set(value As String)
            _codigo_padre = value
        End Set
    End Property

    ''' <summary>
    ''' When not empty, Inicio copies the descriptive fields of this product into the form, leaving
    ''' the code fields blank.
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
    ''' When not empty, Inicio loads this product into the controls for editing.
    ''' </summary>
    Public Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property

    Private Sub Man_Parametro_PuntoVenta_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        ' Clearing the line source and its table first means no line from the previous category
        ' stays selectable while Cargar_Linea reloads.
        cbLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()
    End Sub

    Private Sub cbLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbLinea.EditValueChanged
        ' Cargar_Codigo runs here as well as from the subline handler, so lines with no sublines
        ' still get a code.
        Cargar_Codigo()
        Cargar_SubLinea()
    End Sub
    Private Sub cbSubLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbSubLinea.EditValueChanged
        ' All three levels must be set before the code is rebuilt. Cargar_SubLinea sets the
        ' subline to Nothing, and that change then passes through here without regenerating
        ' anything.
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
            Cargar_Codigo()
        End If
    End Sub
    Sub Inicio()

        Try
            ' The columns are added on every call. Inicio runs once from Load, and a second call
            ' would raise on the duplicate column names and end in the Catch.
            TBCodigos.Columns.Add("generico", GetType(System.String))
            TBCodigos.Columns.Add("codigo", GetType(System.String))
            TBCodigos.Columns.Add("descripcion", GetType(System.String))
            TBCodigos.Columns.Add("color", GetType(System.String))
            TBCodigos.Columns.Add("print", GetType(System.String))
            TBCodigos.Columns.Add("iditem_color", GetType(System.Int32))
            TBCodigos.AcceptChanges()
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB
            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            cbCategoria.Properties.DataSource = TB_Categoria

            cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()

            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            cargarColores()
            ' Edit mode. Each combo is set in the order category, line, subline, because setting a
            ' level fires its EditValueChanged handler, which clears and reloads the levels below
            ' it.
            If _Id_Registro <> "" Then

                BE = Producto_BL.Obtener(_Id_Registro)
                ' IdAuditoria is kept in a field so that Grabar can copy it back into BE.
                IdAuditoria = BE.IdAuditoria

                txtCodigo.EditValue = BE.Codigo_Producto
                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado
                chInafecto.EditValue = BE.Flag_Inafecto
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex
                cbTipoProducto.EditValue = BE.Tipo_Producto
                txtCodBarras.EditValue = BE.Codigo_Barras
                txtProducto2.EditValue = BE.Producto2
                ' The purchase code comes from a separate call on the same id and is only shown;
                ' Grabar does not read txtCodCompra.
                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                txtCodCompra.EditValue = BECompra.Codigo_Compra
                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria

            End If

            ' Clone mode. If Id_Registro is also set, this block runs second, so it overwrites the
            ' loaded fields and resets IdAuditoria.
            If Idclonar <> "" Then

                BE = Producto_BL.Obtener(Idclonar)
                ' Zero here means Grabar carries no audit id from the source product.
                IdAuditoria = 0
                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado
                chInafecto.EditValue = BE.Flag_Inafecto
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex
                cbTipoProducto.EditValue = BE.Tipo_Producto
                txtProducto2.EditValue = BE.Producto2
                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub cargarColores()
        ' Val turns a non-numeric characteristic code into 0 before CInt, so an empty selector
        ' asks for characteristic 0.
        TBColores = BLCaracteristicas.traerItemsPorCaracteristica(CInt(Val(cboCaracteristicasColorTelas.Codigo)))
        TBColores.Columns.Add("print", GetType(Boolean))
        TBColores.Columns.Add("prov", GetType(System.String))
        ' hijo: a colour the fabric picked in Producto already has as a child; it shows ticked and makes no new code.
        TBColores.Columns.Add("hijo", GetType(Boolean))

        TBColores.AcceptChanges()
        ' The children of the fabric chosen in cboProducto. When no fabric is chosen, no colour is
        ' marked hijo.
        Dim hijos As DataTable = Producto_BL.traerItemsDeHijos(cboProducto.Codigo)

        For Each row As DataRow In TBColores.Rows()
            row("prov") = ""
            row("print") = False
            ' Numeric filter per colour. For example, if hijos holds a row with iditem 12, the
            ' colour row with iditem 12 gets hijo True.
            row("hijo") = hijos.Select("iditem = " & row("iditem")).Length > 0
            ' The "ok" column of the loaded table starts out equal to hijo, so existing children
            ' show ticked.
            row("ok") = row("hijo")

        Next
        ' Accepting the changes leaves the rows Unchanged, so the defaults just written do not
        ' count as user edits.
        TBColores.AcceptChanges()
        gcColores.DataSource = TBColores
        gvColores.BestFitColumns()
    End Sub
    Public Sub Grabar()
        Try
            BE.IdAuditoria = IdAuditoria
            ' The product code is taken from txtGenerico, not from the txtCodigo box that Inicio
            ' fills.
            BE.Codigo_Producto = txtGenerico.EditValue
            BE.Producto = txtProducto.EditValue
            BE.Producto2 = txtProducto2.EditValue
            ' Empty combos become "" or 0, so BE never receives Nothing for unit, category, line
            ' or subline.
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
            ' The parent and flag fields are saved as the constants below whatever the check boxes
            ' show. Codigo_Marca is set to 0 and then replaced by cbMarca.
            BE.Codigo_Padre = "S"
            BE.Codigo_Marca = 0
            BE.Flag_Inafecto = "N"
            BE.Flag_Percepcion = "N"
            BE.Flag_planificacion = "N"
            BE.Flag_No_Kardex = "N"
            BE.Flag_Padre = "S"
            BE.Idpersona = cboProveedor.Codigo
            BE.Secuencia_Producto = Secuencia_Producto

            BE.Codigo_Marca = cbMarca.EditValue
            Dim Hijos As List(Of Producto_BE.HijosBE)
            Dim Hijo As Producto_BE.HijosBE
            Hijos = New List(Of Producto_BE.HijosBE)()
            ' Each row of TBCodigos becomes one child, carrying its code, description and colour
            ' item id.
            For Each row As DataRow In TBCodigos.Rows
                Hijo = New Producto_BE.HijosBE()
                Hijo.Codigo_hijo = row("codigo")
                Hijo.Descripcion = row("descripcion")
                Hijo.Iditem_color = row("iditem_color")
                Hijos.Add(Hijo)
            Next
            BE.Hijos = Hijos

            ' caracteristicas returns True on failure. BE is already filled by then, but nothing
            ' is saved when it fails.
            If caracteristicas() = True Then
                Exit Sub
            End If

            ' An empty cboProducto code means a new fabric is being created. Otherwise colour
            ' children are added to the chosen fabric.
            If cboProducto.Codigo = "" Then
                ' A new fabric is refused if its generic code already exists. Contar_Registro is
                ' called with zero for its other filters.
                If Producto_BL.Contar_Registro(txtGenerico.EditValue, 0, 0, 0, 0) > 0 Then
                    AlertControl1.Show(Me, "Denegado", "El Código de Tela ya existe.", "", My.Resources.problema)
                    Exit Sub
                Else

                    If Producto_BL.nuevaTela(BE) = True Then
                        AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Producto: " & txtProducto.EditValue, "", My.Resources.ok)
                        ' The saved code is handed to the caller through Codigo_padre before the
                        ' form closes.
                        Codigo_padre = txtGenerico.EditValue
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Denegado", "No se grabo el registro", "", My.Resources.problema)
                    End If
                End If

            Else
                ' Every child code is checked before anything is written, and the first duplicate
                ' stops the save. For example, with children A1 and A2 where A2 exists, the A2
                ' alert shows and nuevoHijoTelas is never called.
                For Each row As DataRow In TBCodigos.Rows
                    If Producto_BL.Contar_Registro(row("codigo"), 0, 0, 0, 0) > 0 Then
                        AlertControl1.Show(Me, "Denegado", "El Código " & row("codigo") & " ya existe.", "", My.Resources.problema)
                        Codigo_padre = txtGenerico.EditValue
                        Exit Sub
                    End If
                Next

                If Producto_BL.nuevoHijoTelas(BE) = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Producto: " & txtProducto.EditValue, "", My.Resources.ok)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se actualizo el registro", "", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Checks both selectors without stopping at the first failure, so the user sees each
    ''' missing-field alert. It rebuilds BE.Caracteristicas with up to two entries, Modelo first and
    ''' then Temporada.
    ''' </summary>
    Public Function caracteristicas() As Boolean

        Dim listaCaracteristicas As New List(Of Producto_BE.CaracteristicasBE)()
        Dim caracteristica As Producto_BE.CaracteristicasBE
        Dim Error_car As Boolean = False
        ' Val makes an empty or non-numeric code count as 0, which means nothing is selected.
        If Val(cboModelo.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Modelo.", "", My.Resources.problema)
            cboModelo.Focus()
            Error_car = True
        Else
            caracteristica = New Producto_BE.CaracteristicasBE()
            caracteristica.Iditem = cboModelo.Codigo
            listaCaracteristicas.Add(caracteristica)
        End If

        If Val(cboTemporada.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Temporada.", "", My.Resources.problema)
            cboTemporada.Focus()
            Error_car = True
        Else
            caracteristica = New Producto_BE.CaracteristicasBE()
            caracteristica.Iditem = cboTemporada.Codigo
            listaCaracteristicas.Add(caracteristica)
        End If

        ' The list is assigned even on failure and may then hold only one entry or none.
        BE.Caracteristicas = listaCaracteristicas

        Return Error_car
    End Function
    Public Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = Nothing
            cbSubLinea.Properties.DataSource = Nothing
            cbLinea.EditValue = Nothing
            cbSubLinea.EditValue = Nothing
            ' Clearing both lower combos first means a new category never leaves a stale line or
            ' subline selected.
            TB_Linea = FamiliaLinea_BL.Lista_CB(CStr(cbCategoria.EditValue), False)
            cbLinea.Properties.DataSource = TB_Linea
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Cargar_SubLinea()
        Try
            cbSubLinea.Properties.DataSource = Nothing
            cbSubLinea.EditValue = Nothing
            TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(CStr(cbCategoria.EditValue), CStr(cbLinea.EditValue))
            cbSubLinea.Properties.DataSource = TB_SubLinea
            ' When the chosen line has no sublines, the subline handler can never see all three
            ' levels set, so the code is built here instead.
            If TB_SubLinea.Rows.Count = 0 And TB_Linea.Rows.Count <> 0 Then
                Cargar_Codigo()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
