' Drives the form for creating or editing a requirement document: Load runs Inicio, which sets
' toolbar access by user permission, loads the header and detail table and sets button states from
' the stored flags and status codes. The caller must set Id_Registro and Flag_Recepcion before the
' form loads, since every step branches on them. Zero means a new document, and Flag_Recepcion
' switches the form to its receiving role. The shared DataTable TB backs GridView2, and Producto,
' Eliminar and the context-menu edit all change it in place.
Imports System.Data
Imports DevExpress.Utils

Imports TelviZo
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Imports TelviZo.Win
Imports Mantenimientos.Win.Funciones
Imports DevExpress.XtraGrid.Views.Base

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Configuration

Partial Public Class Tran_Requerimiento_Kardex_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"

    ''' <summary>
    ''' Id of the document being edited; 0 means a new one. Valida_Usuario, Inicio and both lookup
    ''' handlers read the backing field, so it must be set before Load.
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return Me._Id_Registro
        End Get
        Set(value As Integer)
            Me._Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' When True the form opens in receiving mode: Grabar is hidden and Recepcionar, Rechazar or
    ''' Extornar may be shown instead of the edit actions.
    ''' </summary>
    Public Property Flag_Recepcion As Boolean
        Get
            Return Me._Flag_Recepcion
        End Get
        Set(value As Boolean)
            Me._Flag_Recepcion = value
        End Set
    End Property
#End Region

#Region "Eventos"
    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Reloads the series list when a document type is picked, but only for a new document, so an
    ''' existing record's series loaded in Inicio is not reset to the first item.
    ''' </summary>
    Private Sub busDocumento_Actualizado(ByVal Valor As String) Handles busDocumento.Actualizado
        If busDocumento.Codigo <> "" And _Id_Registro = 0 Then
            Serie_Documento()
        End If
    End Sub

    ''' <summary>
    ''' Copies the worker's description into the requester name only for new documents; an edited
    ''' record keeps the stored Nombre_Solicitante.
    ''' </summary>
    Private Sub busTrabajador_Actualizado(ByVal Valor As String) Handles busTrabajador.Actualizado
        If busTrabajador.Codigo <> "" And _Id_Registro = 0 Then
            txtNombreSolicitante.EditValue = busTrabajador.Descripcion
        End If
    End Sub

    ''' <summary>
    ''' Lines can be added only after the header validates, because Producto reads the chosen
    ''' warehouse from busAlmacen.
    ''' </summary>
    Private Sub btnAgregar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        If Validar_Cabecera() = True Then
            Producto()
        End If
    End Sub

    Private Sub btnProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecepcionar.Click
        Recepcionar()
    End Sub

    Private Sub btnRechazar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRechazar.Click
        Rechazar()
    End Sub

    Private Sub btnExtornar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExtornar.Click
        Extornar()
    End Sub

    Private Sub btnReEnviar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReEnviar.Click
        ReEnviar()
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    ''' <summary>
    ''' Grid cells are editable only through this menu: it raises Editar so the ShowingEditor check
    ''' lets the editor open on the focused row.
    ''' </summary>
    Private Sub menuModificar1_Click(sender As System.Object, e As System.EventArgs) Handles menuModificar1.Click
        Editar = True
        GridView2.ShowEditor()
    End Sub

    ''' <summary>
    ''' Cancels every editor request unless Editar was set by the context menu.
    ''' </summary>
    Private Sub GridView2_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridView2.ShowingEditor
        If Editar = False Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Moving to another row clears Editar, so each row needs its own menu click before it can be
    ''' edited.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        Editar = False
    End Sub

    Private Sub menuEliminar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuEliminar1.Click
        Eliminar()
    End Sub
#End Region

#Region "Funciones"
    ''' <summary>
    ''' Valida opciones del Usuario
    ''' </summary>
    Sub Valida_Usuario()
        Try
            If Flag_Recepcion = True Then
                btnGrabar.Visibility = BarItemVisibility.Never
                ' IIf returns 0 (BarItemVisibility.Always) when access is granted, otherwise
                ' Never. Receiving mode checks rights on the Requerimientos program, while editing
                ' mode checks them on Requerimientos_Edicion.
                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos, eTipoAcceso.Exportar) = True, 0, BarItemVisibility.Never)
                btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos, eTipoAcceso.Imprimir) = True, 0, BarItemVisibility.Never)
            Else
                ' A new document needs Insertar rights to show Grabar; an existing one needs
                ' Modificar.
                If _Id_Registro = 0 Then
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos_Edicion, eTipoAcceso.Insertar) = True, 0, BarItemVisibility.Never)
                Else
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos_Edicion, eTipoAcceso.Modificar) = True, 0, BarItemVisibility.Never)
                End If
                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos_Edicion, eTipoAcceso.Exportar) = True, 0, BarItemVisibility.Never)
                btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos_Edicion, eTipoAcceso.Imprimir) = True, 0, BarItemVisibility.Never)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Serie_Documento()
        Try
            ' Lists the series of the selected document type for this branch, taken from the
            ' idsucursal app setting with single quotes doubled, e.g. a'b becomes a''b, so the
            ' value stays one SQL string literal.
            cbSerie.Properties.DataSource = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)
            If _Id_Registro = 0 Then
                ' A new document defaults to the first series; existing documents set the series
                ' explicitly in Inicio.
                cbSerie.ItemIndex = 0
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Inicio()
        Try
            Valida_Usuario()
            ' Limits the document lookup to types whose flag_requerimiento is 'S', with null
            ' treated as 'N'.
            busDocumento.Filtro = "ISNULL(flag_requerimiento,'N')='S'"
            TB_Partida = Partida_BL.Lista_CB("E")
            cbPartida.DataSource = TB_Partida

            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                lbProyecto.Visible = True
                busProyecto.Visible = True
            Else
                lbProyecto.Visible = False
                busProyecto.Visible = False
            End If

            If ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                colPartida.Visible = True
            Else
                colPartida.Visible = False
            End If

            ' Branches on new versus existing: a new document starts dated now with printing
            ' disabled, and an existing one loads its header into the controls and locks the
            ' document type and series.
            If _Id_Registro = 0 Then
                btnImprimir.Enabled = False
                deFecha.EditValue = Now
                deFechaEntrega.EditValue = Now

                Me.Text = "Requerimiento"
                ' For a new document the detail table is loaded with id 0 and becomes the grid's
                ' starting data.
                TB = Requerimiento_Kardex_BL.Listar_Todos_Detalles(0)
                colCantAtendida.Visible = False
            Else
                btnImprimir.Enabled = True
                busDocumento.Enabled = False

                cbSerie.Enabled = False
                BE = Requerimiento_Kardex_BL.Obtener_Cabecera(_Id_Registro)

                IdAuditoria = BE.IdAuditoria
                Numero_Documento = BE.Numero_Documento

                busAreaTrabajo.Codigo = BE.Area_Trabajo
                busTrabajador.Codigo = BE.IdPersona
                cboProveedores.Codigo = BE.IdProveedor

                deFecha.EditValue = BE.Fecha_Requerimiento
                busAlmacen.Codigo = BE.IdAlmacen
                deFechaEntrega.EditValue = BE.Fecha_Entrega

                txtComentario.EditValue = BE.Obs

                busDocumento.Codigo = BE.Codigo_Documento
                busCentroCostos.Codigo = BE.Centro_Costo

                txtNombreSolicitante.EditValue = BE.Nombre_Solicitante
                ' The series list is filled here directly, because busDocumento_Actualizado skips
                ' Serie_Documento for existing records.
                cbSerie.Properties.DataSource = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)
                cbSerie.EditValue = BE.Numero_Serie

                ' Transfer type 17 checks rbTansf; any other value checks rbVenta.
                If BE.IdTipo_Transferencia = 17 Then
                    rbTansf.Checked = True
                    rbVenta.Checked = False
                Else
                    rbVenta.Checked = True
                    rbTansf.Checked = False
                End If

                If BE.IdProyecto > 0 Then
                    busProyecto.Codigo = BE.IdProyecto
                End If

                ' Builds the caption from zero-padded numbers, e.g. series 1 and document 245 give
                ' "Requerimiento N° 001-0000245". Status suffixes are then appended, and several
                ' may appear together.
                Me.Text = "Requerimiento N° " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")

                If BE.Codigo_Estado = "05" Then
                    Me.Text &= " - Anulado"
                End If

                If BE.Flag_Aprobado = "S" Then
                    Me.Text &= " - Aprobado"
                End If

                If BE.Flag_Recepcionado = "S" Then
                    Me.Text &= " - Recepcionado"
                End If
                If BE.Flag_Rechazado = "S" Then
                    Me.Text &= " - Rechazado"
                End If
                If BE.Codigo_Estado = "06" Then
                    Me.Text &= " - En Proceso"
                End If
                If BE.Codigo_Estado = "10" Then
                    Me.Text &= " - Atendida"
                End If

                TB = Requerimiento_Kardex_BL.Listar_Todos_Detalles(_Id_Registro)

                ' Editing mode on a document that is approved and rejected but neither received
                ' nor annulled ("05") can be resent and edited again. Any other document with one
                ' of those flags or states is locked against saving and adding lines.
                If _Flag_Recepcion = False And BE.Flag_Aprobado = "S" And BE.Flag_Rechazado = "S" And BE.Flag_Recepcionado <> "S" And BE.Codigo_Estado <> "05" Then
                    btnReEnviar.Visible = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos_Edicion, eTipoAcceso.Habilitar) = True, True, False)
                    btnGrabar.Enabled = True

                    btnAgregar.Enabled = True

                ElseIf BE.Codigo_Estado = "05" Or BE.Flag_Aprobado = "S" Or BE.Flag_Recepcionado = "S" Or BE.Flag_Rechazado = "S" Then
                    btnGrabar.Enabled = False

                    btnAgregar.Enabled = False
                End If

                ' In receiving mode an approved document still pending receipt shows Recepcionar
                ' and Rechazar, each according to the user's rights, and adds lines again.
                If _Flag_Recepcion = True And BE.Flag_Aprobado = "S" And BE.Flag_Recepcionado <> "S" And BE.Flag_Rechazado <> "S" And BE.Codigo_Estado <> "05" Then
                    btnAgregar.Enabled = True
                    btnRecepcionar.Visible = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos, eTipoAcceso.Recepcionar) = True, True, False)
                    btnRechazar.Visible = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos, eTipoAcceso.Rechazar) = True, True, False)

                ElseIf _Flag_Recepcion = True And BE.Flag_Aprobado = "S" And BE.Flag_Recepcionado = "S" And BE.Flag_Rechazado <> "S" And BE.Codigo_Estado <> "05" Then
                    ' A received document can be reversed only if no quantity has been served yet.
                    ' The cantidad_atendida values of all detail rows are summed, e.g. 0 + 0 = 0
                    ' shows Extornar, while any served quantity keeps it hidden.
                    Dim cantidad As Decimal = 0.0

                    For Each row As DataRow In TB.Rows
                        cantidad += row("cantidad_atendida")
                    Next
                    If cantidad = 0 Then
                        btnExtornar.Visible = IIf(UsuarioBL.EsAccesible(ePrograma.Requerimientos, eTipoAcceso.Extornar) = True, True, False)
                    End If
                End If
            End If

            ' The grid is bound after both branches have set TB, and personaliza runs after
            ' binding so its column changes apply to the loaded data.
            GridControl1.DataSource = TB
            busDocumento.Focus()

            personaliza()
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub personaliza()
        ' Adjusts the form for the installed credential: one enables the machinery column with its
        ' lookup, the other may make the grid read-only and shows the served-quantity column at
        ' position 8 for existing documents.
        Select Case CredencialSistema
            Case eCredencial.Chalaco
                cboMaquinaria.DataSource = ConsumoMaquinaria_BL.cbMaquinarias
                colMaquinaria.Visible = True

            Case eCredencial.VELDELOR
                If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                    GridView2.OptionsBehavior.ReadOnly = True
                End If
                If Id_Registro > 0 Then
                    colCantAtendida.Visible = True
                    colCantAtendida.VisibleIndex = 8
                End If
        End Select
    End Sub


    Sub Eliminar()
        ' Deletes only after the confirmation dialog returns Tag "1" and Respuesta True. All TB
        ' rows with the focused product code are removed, not just the focused row.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim mensaje As New Mensaje_Confirmacion
            mensaje.Titulo = "Eliminar"
            mensaje.Mensaje = "Eliminar el Producto : " & GridView2.GetFocusedRowCellValue("producto")
            mensaje.ShowDialog()

            If mensaje.Tag = "1" Then
                If mensaje.Respuesta = True Then
                    Dim Descripcion_Producto As String = GridView2.GetFocusedRowCellValue("producto")
                    For Each row As DataRow In TB.Select("codigo_producto='" & GridView2.GetFocusedRowCellValue("codigo_producto") & "'")
                        row.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & Descripcion_Producto, "", My.Resources.ok)

                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "", My.Resources.problema)
        End If

        ' AcceptChanges runs on every path and commits the deletions, so the removed rows leave TB
        ' entirely instead of staying in the Deleted state.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
    End Sub

    Sub Exportar()

        ' The export goes to a file named after a fresh temp-file path plus "_Requerimiento.xls",
        ' and Process.Start then opens it with the program associated with .xls.
        Dim archivoExportado As String = My.Computer.FileSystem.GetTempFileName & "_Requerimiento.xls"
        GridView2.ExportToXls(archivoExportado)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivoExportado)
    End Sub

    Sub Producto()
        Dim frm As New ProductosInvetarios

        ' Stock is not validated by default. The VELDELOR credential turns validation back on and
        ' sets flag_cantidad_cero to "N".
        frm.NoValidaStock = True
        ' The product picker gets the partida option and the header's warehouse, so the warehouse
        ' must be chosen first; the header check in btnAgregar_ItemClick comes before this.
        frm.Flag_Partida = colPartida.Visible
        frm.Idalmacen = busAlmacen.Codigo

        frm.Width = 1100
        frm.gcProductos.Height = 420
        frm.gcProductos.Dock = DockStyle.Bottom

        If CredencialSistema = eCredencial.VELDELOR Then
            frm.NoValidaStock = False
            frm.flag_cantidad_cero = "N"
        End If

        frm.ShowDialog()

        ' Tag "1" means the user confirmed a selection. Each chosen product either increases an
        ' existing line or becomes a new one.
        If frm.Tag = "1" Then
            For Each RowProducto As DataRow In frm.Filas
                Dim Row() As DataRow = TB.Select("codigo_producto='" & RowProducto("codigo_producto") & "'")

                ' A product already in TB gets 1 added to each matching line's cantidad, e.g. 3
                ' becomes 4, whatever quantity was picked in the dialog.
                If Row.Length > 0 Then
                    For Each fila As DataRow In Row
                        fila("cantidad") += 1
                    Next

                Else
                    ' New lines copy code, name, quantity, purchase code, machinery and unit from
                    ' the picker row. The single frm.Partida value applies to every line added in
                    ' this pass.
                    Dim Rows As DataRow = TB.NewRow
                    Rows("codigo_producto") = RowProducto("codigo_producto")
                    Rows("producto") = RowProducto("producto")
                    Rows("cantidad") = RowProducto("cantidad")
                    Rows("partida") = frm.Partida
                    Rows("codigo_compra") = RowProducto("codigo_compra")
                    Rows("idmaquinaria") = RowProducto("idmaquinaria")
                    Rows("unidad_medida") = RowProducto("unidad_medida")
                    TB.Rows.Add(Rows)
                End If
            Next
            GridView2.RefreshData()
            GridView2.BestFitColumns()
        End If
    End Sub
#End Region

End Class
