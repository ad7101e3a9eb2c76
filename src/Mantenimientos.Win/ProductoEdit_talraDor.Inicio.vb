' Sets up the product edit form: on load it fills the lookup editors from the business-logic
' layer, builds the colour grid and, when a record or clone id has been set beforehand, copies
' that product into the controls. Id_Registro and Idclonar must be assigned before the form loads,
' because Inicio reads them only once. The category, line and sub-line editors form a cascade:
' changing the category reloads the lines, and changing the line or sub-line copies its
' abbreviation and rebuilds the code through Cargar_Codigo. The bar buttons either close the form
' or hand off to Grabar.
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Security.Cryptography
Imports System.IO.Compression

Partial Public Class ProductoEdit_talraDor
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal Value As String)
            _codigo_padre = Value

        End Set
    End Property

    ''' <summary>
    ''' Id of a product whose data seeds a new record; it is read only in Inicio.
    ''' </summary>
    Public Property Idclonar() As String
        Get
            Return _idclonar
        End Get
        Set(ByVal Value As String)
            _idclonar = Value

        End Set
    End Property


    ''' <summary>
    ''' Id of the product being edited; an empty value means a new product. It is read only in
    ''' Inicio.
    ''' </summary>
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As String)
            _Id_Registro = Value

        End Set
    End Property

    ''' <summary>
    ''' Handles MyBase.Load wires this handler, so setup runs once, when the form is first shown,
    ''' after the properties above have been assigned.
    ''' </summary>
    Private Sub Man_Parametro_PuntoVenta_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

#Region "RELLENAR COMBOS"
    Private Sub cbCategoria_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        ' The line lookup is detached before TB_Linea is emptied, so it never shows rows from the
        ' previous category while Cargar_Linea refills the table.
        cbLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Call Cargar_Linea()
    End Sub

    Private Sub cbLinea_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLinea.EditValueChanged
        ' A DBNull abbreviation leaves the previous text in place rather than blanking it.
        If Not IsDBNull(Me.cbLinea.GetColumnValue("abreviado")) Then
            txtAbreviadoLinea.EditValue = Me.cbLinea.GetColumnValue("abreviado")
        End If
        ' The code is rebuilt before the sub-lines are reloaded for the new line.
        Call Cargar_Codigo()
        Call Cargar_SubLinea()
    End Sub

    Private Sub cbSubLinea_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSubLinea.EditValueChanged


        ' The code is rebuilt only once category, line and sub-line all have a value; And
        ' evaluates all three comparisons.
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
            If Not IsDBNull(Me.cbSubLinea.GetColumnValue("abreviado")) Then
                txtAbreviadoSublinea.EditValue = Me.cbSubLinea.GetColumnValue("abreviado")
            End If
            Call Cargar_Codigo()
        End If

    End Sub

#End Region

    Sub Inicio()
        Try
            ' These columns are the schema for the generated code rows. Inicio expects TBCodigos
            ' to have none of them yet, since adding a duplicate column name throws and lands in
            ' the Catch.
            TBCodigos.Columns.Add("generico", GetType(String))
            TBCodigos.Columns.Add("codigo", GetType(String))
            TBCodigos.Columns.Add("descripcion", GetType(String))
            TBCodigos.Columns.Add("color", GetType(String))
            TBCodigos.Columns.Add("print", GetType(String))
            TBCodigos.Columns.Add("iditem_color", GetType(Integer))
            TBCodigos.AcceptChanges()
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB
            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")

            TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto("")
            cbCategoria.Properties.DataSource = TB_Categoria
            cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            cargarColores()
            ' Edit mode copies the stored product into the controls. Category is set before line
            ' and sub-line because each EditValue change fires the cascade handlers above, and
            ' those load the next lookup's rows.
            If _Id_Registro <> "" Then
                BE = Producto_BL.Obtener(_Id_Registro)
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
                cbMarca.EditValue = BE.Codigo_Marca
                txtCodBarras.EditValue = BE.Codigo_Barras
                txtProducto2.EditValue = BE.Producto2
                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                txtCodCompra.EditValue = BECompra.Codigo_Compra
                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
            End If
            ' Clone mode runs after edit mode and overwrites what it set. Setting IdAuditoria to 0
            ' and leaving out the code, brand, barcode and purchase code means the copy starts as
            ' a new product that keeps the source's classification and flags.
            If Idclonar <> "" Then
                BE = Producto_BL.Obtener(Idclonar)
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
            ' Any failure while loading is shown as an alert with the exception message. The form
            ' stays open with whatever was loaded before the error.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub cargarColores()

        ' Val turns a non-numeric or empty Codigo into 0 instead of throwing.
        TBColores = BLCaracteristicas.traerItemsPorCaracteristica(CInt(Val(cboCaracteristicasColorTelas.Codigo)))


        TBColores.Columns.Add("print", GetType(Boolean))
        TBColores.Columns.Add("prov", GetType(String))
        ' hijo: a colour the fabric picked in Producto already has as a child; it shows ticked and makes no new code.
        TBColores.Columns.Add("hijo", GetType(Boolean))
        TBColores.AcceptChanges()
        Dim hijos As DataTable = Producto_BL.traerItemsDeHijos(cboProducto.Codigo)
        Dim FR As DataRow
        For Each FR In TBColores.Rows
            FR("prov") = ""
            FR("print") = False
            ' A colour counts as a child when hijos has a row with the same iditem. For example,
            ' colour iditem 12 with a hijos row of iditem 12 gives hijo True, and ok is ticked to
            ' match.
            FR("hijo") = hijos.Select("iditem = " & FR("iditem")).Length > 0
            FR("ok") = FR("hijo")
        Next
        ' Accepting again makes these defaults the baseline, so only the user's own edits show as
        ' row changes.
        TBColores.AcceptChanges()

        gcColores.DataSource = TBColores
        gvColores.BestFitColumns()
    End Sub

    Private Shared Sub cboProducto_ActualizadoExtracted()
        Dim BE As Producto_BE = New Producto_BE()

    End Sub

End Class
