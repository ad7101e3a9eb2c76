' Drives a DevExpress form that creates a finished product (a parent with child codes) or loads
' one for viewing and cloning. On load, Inicio fills the lookups, then copies an existing or
' cloned product into the controls, and personaliza adjusts visibility. Category, line and
' sub-line editors form a cascade: each change reloads the next level's list. When the user saves,
' Grabar checks the input with validar, builds the shared BE entity from the controls and the
' codes and characteristics tables, and rejects a product code that already exists before
' inserting.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Imports Notificaciones
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI

Partial Public Class ProductoTerminadoPlumasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Written by Grabar with the new product code only after a successful insert, so it still
    ''' holds its earlier value if the form is closed without saving.
    ''' </summary>
    Public Property Codigo_padre As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal value As String)
            _codigo_padre = value
        End Set
    End Property

    ''' <summary>
    ''' When set before the form loads, Inicio copies that product's data into the controls as the
    ''' starting point for a new record.
    ''' </summary>
    Public Property Idclonar As String
        Get
            Return _idclonar
        End Get
        Set(ByVal value As String)
            _idclonar = value
        End Set
    End Property

    ''' <summary>
    ''' A non-empty value before load makes Inicio and ValidaUsuario treat the form as editing that
    ''' product; empty means a new product.
    ''' </summary>
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As String)
            _Id_Registro = Value
        End Set
    End Property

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

    Private Sub cbCategoria_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbCategoria.EditValueChanged
        ' The line list is emptied before Cargar_Linea runs, so the line editor never shows lines
        ' from the previous category while the reload happens.
        CType(Me.cbLinea.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()
    End Sub

    Private Sub cbLinea_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbLinea.EditValueChanged
        ' Reloads the sub-line list for the chosen line before generico runs.
        Cargar_SubLinea()
        generico()
    End Sub

    Private Sub cbSubLinea_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbSubLinea.EditValueChanged
        ' Acts only once category, line and sub-line all have values, which is when the
        ' abbreviation and code can be filled in.
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
            Me.txtAbreviadoSublinea.EditValue = cbSubLinea.GetColumnValue("abreviado")
            generico()
            Cargar_Codigo()
        End If
    End Sub


    Sub ValidaUsuario()
        Try
            ' Editing an existing product requires Modify access, while a new one requires Add
            ' access.
            If _Id_Registro <> "" Then
                ' In DevExpress BarItemVisibility, 0 is Always and 1 is Never, so the save button
                ' is hidden when the user lacks the access right.
                Me.btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Maestros_Producto, Definiciones.eTipoAcceso.Modificar), 0, 1)
            Else
                Me.btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Maestros_Producto, Definiciones.eTipoAcceso.Agregar), 0, 1)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Sub Inicio()
        Try

            ' All lookup data sources are bound before any EditValue is assigned below, so the
            ' assigned keys have rows to match.
            CType(cbUnidadMedida.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = Unidad_Medida_BL.ListaCB
            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            CType(cbCategoria.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = TB_Categoria
            CType(cboTipoProducto.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = Producto_BL.Lista_CB_Tipo_Producto
            TBMarcas = Marca_BL.Lista_CB(False, False)
            CType(cboMarca.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = TBMarcas


            ' Edit mode replaces BE with the stored product and loads its characteristics into the
            ' grid; new mode loads the characteristics for an empty product id.
            If _Id_Registro <> "" Then
                BE = Producto_BL.Obtener(Me._Id_Registro)
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto(Id_Registro)
                Me.GridControl1.DataSource = TBCaracteristicas
                Me.GridView1.BestFitColumns()
                IdAuditoria = BE.IdAuditoria
                Me.txtProducto.EditValue = BE.Producto
                Me.cbUnidadMedida.EditValue = BE.Codigo_UniMed
                ' The order category, line, sub-line is required: setting the category fires
                ' Cargar_Linea, which clears line and sub-line. Setting the line then fires the
                ' sub-line load, so a different order would blank the later editors.
                Me.cbCategoria.EditValue = BE.Idcategoria
                Me.cbLinea.EditValue = BE.Idlinea
                Me.cbSubLinea.EditValue = BE.Idsublinea
                Me.chEstado.EditValue = BE.Codigo_Estado
                Me.chInafecto.EditValue = BE.Flag_Inafecto
                Me.chPercepcion.EditValue = BE.Flag_Percepcion
                Me.chNoKardex.EditValue = BE.Flag_No_Kardex
                Me.cbTipoProducto.EditValue = BE.Tipo_Producto
                Me.cboMarca.EditValue = BE.Codigo_Marca

                'Compra
                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                Me.txtCodCompra.EditValue = BECompra.Codigo_Compra
                'Plumas
                Me.chkPlanificacion.EditValue = BE.Flag_planificacion
                Me.chkMaquinaria.EditValue = BE.Flag_maquinaria
                chkGenerico.EditValue = BE.Flag_Padre
            Else
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto("")
            End If

            ' Runs after the edit block, so if both ids are set the cloned product's data wins and
            ' replaces BE.
            If Idclonar <> "" Then
                BE = Producto_BL.Obtener(Me.Idclonar)
                ' Zero audit id marks the cloned entity as a new record rather than the source
                ' product's audit entry.
                IdAuditoria = 0

                ' Unlike edit mode, the clone copies the product code into txtCodigo as well.
                Me.txtCodigo.EditValue = BE.Codigo_Producto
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
                Me.cboMarca.EditValue = BE.Codigo_Marca

                Me.chkPlanificacion.EditValue = BE.Flag_planificacion
                Me.chkMaquinaria.EditValue = BE.Flag_maquinaria

            End If
            personaliza()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Sub personaliza()
        Dim _Credencial As General.eCredencial = General.CredencialSistema

        ' chkMaquinaria is made visible only for the Quadalio credential. Other credentials leave
        ' its visibility unchanged.
        Select Case _Credencial
            Case General.eCredencial.Quadalio
                chkMaquinaria.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' validar returns True when at least one check failed, so a True result stops the save before
    ''' anything is written to BE.
    ''' </summary>
    Sub Grabar()
        Try
            Dim _valido As Boolean = validar()
            If _valido = True Then
                Exit Sub
            End If
            ' Fields are written into the BE already held by the form, so in edit or clone mode
            ' any property not set below keeps the loaded value.
            BE.IdAuditoria = IdAuditoria
            BE.Producto = Me.txtProducto.EditValue
            BE.Codigo_Producto = Me.txtCodigo.EditValue
            BE.Secuencia_Producto = Secuencia_Producto

            ' A lookup with no selection is stored as an empty string for unit and as 0 for the
            ' numeric ids.
            If Me.cbUnidadMedida.EditValue = Nothing Then
                BE.Codigo_UniMed = ""
            Else
                BE.Codigo_UniMed = Me.cbUnidadMedida.EditValue
            End If

            If Me.cbCategoria.EditValue = Nothing Then
                BE.Idcategoria = 0
            Else
                BE.Idcategoria = Me.cbCategoria.EditValue
            End If

            If Me.cbLinea.EditValue = Nothing Then
                BE.Idlinea = 0
            Else
                BE.Idlinea = Me.cbLinea.EditValue
            End If

            If Me.cbSubLinea.EditValue = Nothing Then
                BE.Idsublinea = 0
            Else
                BE.Idsublinea = Me.cbSubLinea.EditValue
            End If

            BE.Codigo_Estado = Me.chEstado.EditValue

            If Me.cboMarca.EditValue = Nothing Then
                BE.Codigo_Marca = 0
            Else
                BE.Codigo_Marca = Me.cboMarca.EditValue
            End If

            '//****************cambiar por default********************//
            BE.Flag_Inafecto = "N"
            BE.Flag_Percepcion = "N"
            BE.Flag_planificacion = "N"
            BE.Flag_No_Kardex = "N"
            BE.Flag_Padre = "S"

            '//************************************************************************//

            BE.Tipo_Producto = 0

            'Compra
            Dim listCompraBE As New List(Of Producto_BE.CompraBE)
            ' A fresh purchase entity replaces the one loaded in Inicio, so only the current text
            ' box value is sent.
            BECompra = New Producto_BE.CompraBE

            ' With a purchase code, BE.Compras becomes a one-item list. With an empty box,
            ' BE.Compras is not assigned here.
            If Me.txtCodCompra.EditValue <> "" Then
                BECompra.Codigo_Compra = Me.txtCodCompra.EditValue
                listCompraBE.Add(BECompra)
                BE.Compras = listCompraBE
            Else
                BECompra = Nothing
            End If

            'Fin Compra
            'Hijos
            Dim listHijosE As New List(Of Producto_BE.HijosBE)
            ' Each row of TBCodigos becomes one child entry with its code, description and the two
            ' item ids. An empty table gives an empty child list.
            For Each drw As DataRow In TBCodigos.Rows
                BEHijos = New Producto_BE.HijosBE
                BEHijos.Codigo_hijo = drw.Item("codigo")
                BEHijos.Descripcion = drw.Item("descripcion")
                BEHijos.Iditem_color = drw.Item("iditem_color")
                BEHijos.Iditem_talla = drw.Item("iditem_talla")
                listHijosE.Add(BEHijos)
            Next
            BE.Hijos = listHijosE

            '*************CARACTERISTICAS******************'
            caracteristicas()


            'Fin Hijos
            If Producto_BL.Contar_Registro(Me.txtCodigo.EditValue, 0, 0, 0, 0) > 0 Then
                ' The duplicate check runs after BE has been filled, so an abort here leaves BE
                ' holding the edited values. The code is counted with the other four filters
                ' passed as 0.
                AlertControl1.Show(Me, "Error", "El Código de Producto ya existe", "", My.Resources.Resources.problema)
                Exit Sub
            End If

            ' The save goes through nuevoProductoTerminado for every path that reaches this point.
            If Producto_BL.nuevoProductoTerminado(BE) Then
                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Producto: " & Me.txtCodigo.EditValue, "Ok", My.Resources.Resources.ok)
                Codigo_padre = Me.txtCodigo.EditValue
                ' Tag "1" is set only on this successful path, which sets it apart from the close
                ' buttons that leave Tag unchanged.
                Me.Tag = "1"
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Function validar() As Boolean
        ' All checks run even after one fails, so every missing field raises its own alert. Focus
        ' ends on the last failing control, for example txtProducto when the description is empty.
        Dim valido As Boolean = False

        ' Val turns a missing or non-numeric selection into 0, which counts as not chosen; for
        ' example, no temporada selected gives Val = 0 and the check fails.
        If Val(cboTemporada.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Temporada.", "", My.Resources.Resources.problema)
            Me.cboTemporada.Focus()
            valido = True
        End If
        If Val(Me.cboMarca.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Marca.", "", My.Resources.Resources.problema)
            Me.cboMarca.Focus()
            valido = True
        End If
        If Val(Me.cbCategoria.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Categoria.", "", My.Resources.Resources.problema)
            Me.cbCategoria.Focus()
            valido = True
        End If
        If Val(Me.cbLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Linea.", "", My.Resources.Resources.problema)
            Me.cbLinea.Focus()
            valido = True
        End If
        If Val(Me.cbSubLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Sub Linea.", "", My.Resources.Resources.problema)
            Me.cbSubLinea.Focus()
            valido = True
        End If
        If Val(Me.cbUnidadMedida.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una U.M. .", "", My.Resources.Resources.problema)
            Me.cbUnidadMedida.Focus()
            valido = True
        End If
        If Me.txtProducto.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Descripción.", "", My.Resources.Resources.problema)
            Me.txtProducto.Focus()
            valido = True
        End If

        Return valido
    End Function

    Public Sub otrasCaracteristicas()
        '-------------------INSERTANDO UNA CARACTERISTICA EN LA TABLA detalle-----------------------
        Dim listCaractBE1 As New List(Of Producto_BE.CaracteristicasBE)
        ' Builds one characteristic per row of TBCaracteristicas, keeping only its iditem, and
        ' replaces the whole list on BE.
        For Each drw As DataRow In TBCaracteristicas.Rows
            BECaract1 = New Producto_BE.CaracteristicasBE
            BECaract1.Iditem = drw.Item("iditem")
            listCaractBE1.Add(BECaract1)
        Next
        BE.Caracteristicas = listCaractBE1
        '-------------------FIN------------------------------------------------
    End Sub

    Sub Cargar_Linea()
        Try
            ' Both lower levels are unbound and cleared before reloading, so a sub-line from the
            ' previous category cannot remain selected. Clearing cbLinea also fires its change
            ' handler, which reloads sub-lines for an empty line.
            CType(Me.cbLinea.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = Nothing
            CType(Me.cbSubLinea.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = Nothing
            Me.cbLinea.EditValue = Nothing
            Me.cbSubLinea.EditValue = Nothing
            ' The lines are filtered by the current category value, and the result is kept in
            ' TB_Linea so the category handler can clear it on the next change.
            TB_Linea = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
            CType(Me.cbLinea.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = TB_Linea

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Form-level holders reused while building the lists; a new instance is created for each row,
    ''' so list entries are distinct objects.
    ''' </summary>
    Private BECaract1 As Producto_BE.CaracteristicasBE
    Private BEHijos As Producto_BE.HijosBE
End Class
