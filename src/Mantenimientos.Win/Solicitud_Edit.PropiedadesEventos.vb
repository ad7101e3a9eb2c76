' The form's public properties only store and return values in private fields, and its handlers
' connect the toolbar and the `gvSolicitud` grid to helper routines that do the real work. Edits
' to quantity, price, discount or exempt-flag cells recalculate the focused product through
' `Actualizar` and then `actualizaDistribucion`. After any cell change the edits are committed to
' `TB` and the labels are refreshed. Grid editing depends on the `Editar` flag: Load clears it,
' ShowingEditor blocks editors while it is False, and the Edit button sets it. `Id_Registro` above
' zero marks a saved document, which changes how exit, approval sending and date changes behave.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.prjContab
Imports TelviZo.BusinessLogic.prjContabBL
Imports TelviZo.BusinessEntities.ProcLogisticoPagos
Imports TelviZo.BusinessLogic.ProcLogisticoPagosBL
Imports TelviZo.BusinessLogic.ContabilidadBL
Imports TelviZo.BusinessEntities.ParamGenerales
Imports TelviZo.BusinessLogic.ParamGeneralesBL
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors


Partial Public Class Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each property below stores and returns its backing field unchanged, with no validation, and
    ''' nothing in this file runs when one is set.
    ''' </summary>
    Public Property Idlinea() As Integer
        Get
            Return _idlinea
        End Get
        Set(ByVal value As Integer)
            _idlinea = value
        End Set
    End Property

    Public Property Idcategoria() As Integer
        Get
            Return _idcategoria
        End Get
        Set(ByVal value As Integer)
            _idcategoria = value
        End Set
    End Property

    Public Property Idmodulo() As Integer
        Get
            Return _Idmodulo
        End Get
        Set(ByVal value As Integer)
            _Idmodulo = value
        End Set
    End Property

    Public Property Detalle() As DataTable
        Get
            Return _Detalle
        End Get
        Set(ByVal value As DataTable)
            _Detalle = value
        End Set
    End Property

    Public Property Tipo_compra() As Integer
        Get
            Return _Tipo_compra
        End Get
        Set(ByVal value As Integer)
            _Tipo_compra = value
        End Set
    End Property

    Public Property Seguridad() As Boolean
      Get
        Return _Seguridad
      End Get
      Set(ByVal value As Boolean)
        _Seguridad = value
      End Set
    End Property

    Public Property CentroCosto() As DataTable
      Get
        Return _centroCosto
      End Get
      Set(ByVal value As DataTable)
        _centroCosto = value
      End Set
    End Property

    Public Property Padre() As Solicitudes
      Get
        Return _Padre
      End Get
      Set(ByVal value As Solicitudes)
        _Padre = value
      End Set
    End Property

    Public Property Cuenta_contable() As String
        Get
            Return _Cuenta_contable
        End Get
        Set(ByVal value As String)
            _Cuenta_contable = value
        End Set
    End Property

    Public Property Partida() As String
        Get
            Return _Partida
        End Get
        Set(ByVal value As String)
            _Partida = value
        End Set
    End Property

    ''' <summary>
    ''' In this file a value above zero means the document is already saved. Exit then skips the
    ''' confirmation dialog and approval sending is allowed. Date changes compare the backing field
    ''' `_Id_Registro` to zero directly.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    Public Property Aprobador() As Boolean
        Get
            Return _aprobador
        End Get
        Set(ByVal value As Boolean)
            _aprobador = value
        End Set
    End Property

    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
        ' Set after Inicio so grid editors stay closed until the Edit button is used. ShowingEditor
        ' cancels every edit while Editar is False.
        Editar = False

    End Sub

   
    ''' <summary>
    ''' The first four recalculating columns share the same two-step order: `Actualizar` first, then
    ''' `actualizaDistribucion`. Both receive only the focused row's product code, so other rows are
    ''' left untouched.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvSolicitud.CellValueChanged
        ' Rows with an empty product code skip every recalculation below but still reach the
        ' commit, best-fit and label refresh at the end.
        If gvSolicitud.GetFocusedRowCellValue("codigo_producto") <> "" Then
            If e.Column.FieldName = "cantidad_solicitada" Then
                Actualizar(gvSolicitud.GetFocusedRowCellValue("codigo_producto"))
                actualizaDistribucion(gvSolicitud.GetFocusedRowCellValue("codigo_producto"))
            ElseIf e.Column.FieldName = "precio_referencial" Then
                Actualizar(gvSolicitud.GetFocusedRowCellValue("codigo_producto"))
                actualizaDistribucion(gvSolicitud.GetFocusedRowCellValue("codigo_producto"))

            ElseIf e.Column.FieldName = "porc_descuento" Then

                ' A DBNull discount counts as 0. A value over 100 is forced to 100 before
                ' recalculating, so entering 120 shows the alert and recalculates with 100.
                If IIf(IsDBNull(gvSolicitud.GetFocusedRowCellValue("porc_descuento")), 0, gvSolicitud.GetFocusedRowCellValue("porc_descuento")) > 100 Then
                    AlertControl1.Show(Me, "Error", "El %Dscto. no puede ser mayor al 100 %", "error", My.Resources.problema)
                    gvSolicitud.SetFocusedValue(100.0)
                End If

                Actualizar(gvSolicitud.GetFocusedRowCellValue("codigo_producto"))
                actualizaDistribucion(gvSolicitud.GetFocusedRowCellValue("codigo_producto"))

            ElseIf e.Column.FieldName = "flag_inafecto" Then
                Actualizar(gvSolicitud.GetFocusedRowCellValue("codigo_producto"))
                actualizaDistribucion(gvSolicitud.GetFocusedRowCellValue("codigo_producto"))
            ElseIf e.Column.FieldName = "cuenta" Then
                ' Account edits are committed without any recalculation, because the account does
                ' not enter the amounts.
                TB.AcceptChanges()
            End If
        End If
        ' AcceptChanges runs for every edited column, so the rows in `TB` end up Unchanged and no
        ' row state records the grid edits.
        TB.AcceptChanges()
        gvSolicitud.BestFitColumns()
        Actualizar_Labels()


    End Sub

    ''' <summary>
    ''' For an unsaved document, the form closes only if the dialog returns Tag 1 and a True
    ''' Respuesta. Dismissing the dialog any other way keeps the form open.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        If Id_Registro > 0 Then
            Me.Close()
        Else
            Dim continuar As New Mensaje_Confirmacion
            continuar.Mensaje = "¿Seguro que desea salir sin guardar los cambios?"
            continuar.Titulo = "OC"
            continuar.ShowDialog()
            If continuar.Tag = 1 Then
                If continuar.Respuesta Then Me.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' This close path asks for no confirmation, whatever the value of `Id_Registro`.
    ''' </summary>
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' The recalculation is called with an empty product code rather than a specific row, followed
    ''' by a label refresh.
    ''' </summary>
    Private Sub chIncluyeIGV_CheckedChanged(sender As Object, e As EventArgs)
        Actualizar("")
        Actualizar_Labels()
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    ''' <summary>
    ''' `Producto` runs only when `Validar_Cabecera` returns True, so the header is checked before
    ''' any product is added.
    ''' </summary>
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        If Validar_Cabecera() Then

            Producto()
        End If
    End Sub

    ''' <summary>
    ''' Setting Cancel stops the cell editor from opening, which keeps the grid read-only until
    ''' `Editar` becomes True.
    ''' </summary>
    Private Sub GridView2_ShowingEditor(ByVal sender As Object, ByVal e As CancelEventArgs) Handles gvSolicitud.ShowingEditor
        If Editar = False Then
            e.Cancel = True
        End If


    End Sub

    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvSolicitud.FocusedRowChanged
    End Sub

    ''' <summary>
    ''' A DBNull `flag_acuerdo` is read as "N", so rows without the flag can be edited. Only "S"
    ''' blocks editing. Once set, `Editar` is not cleared anywhere in this file, so later rows stay
    ''' editable too.
    ''' </summary>
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        If IIf(IsDBNull(gvSolicitud.GetFocusedRowCellValue("flag_acuerdo")), "N", gvSolicitud.GetFocusedRowCellValue("flag_acuerdo")) = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede cambiar un PU con acuerdo.", "", My.Resources.problema)
        Else

            Editar = True
            gvSolicitud.ShowEditor()
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnDistribucion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDistribucion.ItemClick
        Distribucion()
    End Sub

    ''' <summary>
    ''' A Tag of 1 on the dialog means a recipient was chosen. The saved record id and that user's
    ''' code are then passed to the business layer, and a success alert follows.
    ''' </summary>
    Private Sub btnAprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        If Id_Registro > 0 Then
            Dim otipo As New EnvioAprobacion
            otipo.ShowDialog()

            If otipo.Tag = 1 Then
                Compra_Solicitud_BL.envioAprobacion(Id_Registro, otipo.codigo_usuario)
                AlertControl1.Show(Me, "Exito", "La solicitud fue enviada", "", My.Resources.accept)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe guardar el documento", "", My.Resources.problema)
        End If
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        ' The tax rate is reloaded only for unsaved documents and only when the value really
        ' changed. A date in March of some year passes that year and 3 to `Tasa_IGV`.
        If _Id_Registro = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)

        End If


    End Sub

    ''' <summary>
    ''' `btnAtenderItem` is shown only if the current user has "atender" access to the
    ''' `compra_solicitud` program. If the check throws, the alert reports the message and the
    ''' button's visibility stays as it was.
    ''' </summary>
    Public Sub Valida_Usuario()

        Try

            btnAtenderItem.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.compra_solicitud, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.atender), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Eliminar()
    ' The confirmation Tag is compared with "1" here as a string. The delete happens only if
    ' Respuesta is also True.
    If gvSolicitud.GetFocusedRowCellValue("codigo_producto") <> "" Then
        Dim elimina As New Mensaje_Confirmacion
        elimina.Titulo = "Eliminar"
        elimina.Mensaje = "Eliminar el Producto : " & gvSolicitud.GetFocusedRowCellValue("descripcion_articulo")
        elimina.ShowDialog()
        If elimina.Tag = "1" Then
            If elimina.Respuesta Then

                ' The product name is read before deleting, because the focused row is one of the
                ' rows about to be deleted.
                Dim producto As String = gvSolicitud.GetFocusedRowCellValue("producto")

                ' Rows are matched on both product code and warehouse id, so the filter reads like
                ' `codigo_producto='P01' and idalmacen = 3`. The same product in another warehouse
                ' keeps its rows.
                Dim r As DataRow() = TB.Select("codigo_producto='" & gvSolicitud.GetFocusedRowCellValue("codigo_producto") & "' and idalmacen = " & gvSolicitud.GetFocusedRowCellValue("idalmacen"))
                ' The same filter runs on `TB_Dist`, so a product's distribution rows are removed
                ' together with its detail row.
                Dim r_dist As DataRow() = TB_Dist.Select("codigo_producto='" & gvSolicitud.GetFocusedRowCellValue("codigo_producto") & "' and idalmacen = " & gvSolicitud.GetFocusedRowCellValue("idalmacen"))

                For Each f As DataRow In r
                    f.Delete()
                Next

                For Each f As DataRow In r_dist
                    f.Delete()
                Next

                AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & producto, "ok", My.Resources.ok)

            End If
        End If
    Else

        AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)

        
    End If

        ' Calling AcceptChanges after Delete removes the deleted rows from both tables, instead of
        ' leaving them marked Deleted. This block also runs when nothing was deleted, and it
        ' refreshes the grid either way.
        TB_Dist.AcceptChanges()
        TB.AcceptChanges()
    gvSolicitud.RefreshData()
    gvSolicitud.BestFitColumns()

    End Sub

    Public Sub Exportar()
        Dim archivo As String
        ' A random name plus a suffix gives an .xls path in the temp folder, and the export is
        ' written there.
        archivo = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_Detalle_Solicitud" & ".xls"
        ' The export takes its rows and columns from the grid view, so it reflects the grid's
        ' current layout and data.
        gvSolicitud.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' The file is launched right after it is written, so the user can open it and save it
        ' elsewhere.
        System.Diagnostics.Process.Start(archivo)

    End Sub

   
End Class
