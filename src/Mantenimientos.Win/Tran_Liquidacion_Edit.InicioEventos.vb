' Loads, edits and exports a liquidation record and its detail items. On load, Inicio checks user
' permissions and fills the currency and person-type lists. It then either prepares an empty
' detail table for a new record or loads the header and details of an existing one, locking
' buttons when the record is in state "05" or its accounting period is closed. The DataTable TB is
' the shared state: it is bound to GridControl1, every toolbar handler reads it, and Eliminar
' changes it only in memory. Id_Registro must be set before the form loads, because Inicio and
' Valida_Usuario branch on whether it is zero.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class Tran_Liquidacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Zero marks a new record and any other value is the id of an existing one; it is read during
    ''' Load, so changing it later does not reconfigure the form.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return Me._Id_Registro
        End Get
        Set(ByVal Value As Integer)
            Me._Id_Registro = Value
        End Set
    End Property

#Region "Iniciar"
    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' Restricts the auxiliary search to persons of the selected type and clears the chosen code so
    ''' an auxiliary of the old type does not stay selected; for example, type 2 gives the filter
    ''' a.tipo_persona='2'.
    ''' </summary>
    Public Sub Tipo_Auxiliar()
        busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Proveedores
        busAuxiliar.Filtro = "a.tipo_persona='" & cbTipoAuxiliar.EditValue & "'"
        busAuxiliar.Codigo = ""
        busAuxiliar.Focus()
    End Sub


    ''' <summary>
    ''' Builds the form in two modes keyed on _Id_Registro, then binds TB to the grid; every failure
    ''' is caught and shown as an alert, so the form can stay open half-initialized.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()

            cbMoneda.Properties.DataSource = Varios_BL.Lista_CB_Monedas("")
            cbMoneda.EditValue = "01"

            cbTipoAuxiliar.Properties.DataSource = Varios_BL.Lista_CB_Tipo_Persona()
            ' Setting the person type raises cbTipoAuxiliar_EditValueChanged, which runs
            ' Tipo_Auxiliar and configures the auxiliary search.
            cbTipoAuxiliar.EditValue = 2

            ' The project picker appears only when the setting is exactly "S"; Validar_Cabecera
            ' demands a project only while the picker is visible.
            If ConfigurationManager.AppSettings.Item("flag_requiere_proyecto") = "S" Then
                lbProyecto.Visible = True
                busProyecto.Visible = True
            Else
                lbProyecto.Visible = False
                busProyecto.Visible = False
            End If

            If _Id_Registro = 0 Then
                btnImprimir.Enabled = False
                btnVerAsiento.Enabled = False
                btnCambiarDetalle.Enabled = False
                deFechaEmision.EditValue = Now()
                Text = "Liquidacion"
                ' The detail query with id 0 supplies the table's columns, and clearing the rows
                ' leaves TB empty, so the first item added triggers header validation.
                TB = Liquidacion_BL.Listar_Todos_Detalles(0)
                TB.Rows.Clear()
            Else
                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True
                btnCambiarDetalle.Enabled = True

                ' Existing record: IdVoucher and IdAuditoria are kept in fields for use by other
                ' members of the form.
                BE = Liquidacion_BL.Obtener_Cabecera(_Id_Registro)
                IdVoucher = BE.IdVoucher
                IdAuditoria = BE.IdAuditoria

                txtTipoCambio.EditValue = BE.Tipo_Cambio

                ' A project id of zero or less leaves the picker empty.
                If BE.IdProyecto > 0 Then busProyecto.Codigo = BE.IdProyecto
                deFechaEmision.EditValue = BE.Fecha
                txtGlosa.EditValue = BE.Glosa
                ' The type must be set before busAuxiliar.Codigo, because a change of type runs
                ' Tipo_Auxiliar, which clears the code.
                cbTipoAuxiliar.EditValue = BE.Tipo_Persona
                busAuxiliar.Codigo = BE.IdPersona
                cbMoneda.EditValue = BE.Codigo_Moneda

                TB = Liquidacion_BL.Listar_Todos_Detalles(_Id_Registro)

                ' The voucher number is padded to four digits, so 37 becomes "Liquidacion (#
                ' 0037)".
                Text = "Liquidacion (# " & Voucher_BL.Obtener_Voucher(IdVoucher).ToString("0000") & ")"

                If BE.Codigo_Estado = "05" Then Text = Text & " - Anulado"

                ' The period lookup uses the year and month of the emission date and the book code
                ' from the codigo_libro_liquidacion setting, and "S" marks the period as closed.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, ConfigurationManager.AppSettings.Item("codigo_libro_liquidacion")) = "S" Then
                    Text = Text & " - Periodo Cerrado"
                    btnCambiarDetalle.Enabled = False
                End If

                ' Either an annulled record or a closed period disables all the editing buttons;
                ' btnCambiarDetalle is disabled only for a closed period.
                If BE.Codigo_Estado = "05" Or Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, ConfigurationManager.AppSettings.Item("codigo_libro_liquidacion")) = "S" Then
                    btnEliminar.Enabled = False
                    btnGrabar.Enabled = False
                    btnNoRegistrado.Enabled = False
                    btnNuevo.Enabled = False
                    btnARendir.Enabled = False
                End If

                ' These header fields are always locked for existing records, whatever their
                ' state.
                txtTipoCambio.Enabled = False
                cbMoneda.Enabled = False
                busProyecto.Enabled = False
                deFechaEmision.Enabled = False

            End If

            busAuxiliar.Focus()
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()

            Actualizar_Labels()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cmdSalir_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

#End Region

#Region "Funciones Propias"

    ''' <summary>
    ''' Buttons without permission are hidden, not disabled. Saving needs the Agregar right for new
    ''' records and the Modificar right for existing ones, and viewing the journal entry depends on
    ''' the Modificar right of the journal program.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            If _Id_Registro = 0 Then
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Liquidacion, eTipoAcceso.Agregar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Liquidacion, eTipoAcceso.Modificar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            End If

            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Liquidacion, eTipoAcceso.ExportarExcel), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Liquidacion, eTipoAcceso.Imprimir), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            btnCambiarDetalle.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Liquidacion, eTipoAcceso.CambiarDetalle), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Contab_Libro_Diario, eTipoAcceso.Modificar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Detalles"

    ''' <summary>
    ''' Puts the selling exchange rate for the given currency and date into the exchange-rate box; a
    ''' failed lookup shows an alert and leaves the box as it was.
    ''' </summary>
    Public Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Eliminar"
    ''' <summary>
    ''' Acts only when the focused row has liquidacion_item above zero, and deletes only when the
    ''' dialog returns Tag "1" and Respuesta True; every row sharing that item number is removed.
    ''' </summary>
    Public Sub Eliminar()
        If GridView2.GetFocusedRowCellValue("liquidacion_item") > 0 Then
            Dim Mj As New Mensaje_Confirmacion
            Mj.Titulo = "Eliminar"
            Mj.Mensaje = "Eliminar el Documento : " & GridView2.GetFocusedRowCellValue("doc")
            Mj.ShowDialog()
            If Mj.Tag = "1" Then
                If Mj.Respuesta = True Then
                    Dim doc As String = CStr(GridView2.GetFocusedRowCellValue("doc"))
                    Dim DRs As DataRow()
                    Dim DR As DataRow
                    DRs = TB.Select("liquidacion_item='" & GridView2.GetFocusedRowCellValue("liquidacion_item") & "'")
                    For Each DR In DRs
                        DR.Delete()
                    Next

                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Documento: " & doc, "ok", My.Resources.ok)

                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' AcceptChanges runs on every path, even after a cancel, so deleted rows leave the table
        ' entirely and any other pending row changes are also committed.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub

#End Region

#Region "GRID"
    Public Sub Exportar()
        ' GetTempFileName creates a temporary file, and appending the suffix gives a new, distinct
        ' path for the export; Process.Start then opens it with the program registered for .xls.
        Dim fileExists As String = My.Computer.FileSystem.GetTempFileName + "_Liquidacion.xls"
        GridView2.ExportToXls(fileExists)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(fileExists)
    End Sub
#End Region

#Region "Validar"
    ''' <summary>
    ''' Checks the header fields in order and stops at the first one missing, focusing it. On
    ''' success it locks the exchange rate, currency and project, and nothing in this form unlocks
    ''' them again.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        If cbTipoAuxiliar.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Tipo de Auxiliar", "error", My.Resources.problema)
            cbTipoAuxiliar.Focus()
            Return False
        End If

        If busAuxiliar.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Auxiliar", "error", My.Resources.problema)
            busAuxiliar.Focus()
            Return False
        End If

        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        End If

        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Moneda", "error", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If

        ' A project code of Nothing or 0 counts as missing, but only while the picker is visible.
        If busProyecto.Visible = True And (busProyecto.Codigo = Nothing Or busProyecto.Codigo = 0) Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proyecto", "error", My.Resources.problema)
            busProyecto.Focus()
            Return False
        End If

        txtTipoCambio.Enabled = False
        cbMoneda.Enabled = False
        busProyecto.Enabled = False

        Return True
    End Function

#End Region

#Region "Eventos del formulario"
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick

        ' The header is validated only while TB has no items; once rows exist, it is assumed to
        ' have passed validation already and stays locked.
        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() = True Then
                Registrado(False)
            End If
        Else
            Registrado(False)
        End If

    End Sub

    Private Sub btnARendir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnARendir.ItemClick

        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() = True Then
                Registrado_Arendir()
            End If
        Else
            Registrado_Arendir()
        End If

    End Sub

    Private Sub btnNoRegistrado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoRegistrado.ItemClick

        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() = True Then
                No_Registrado(False)
            End If
        Else
            No_Registrado(False)
        End If

    End Sub

    ''' <summary>
    ''' Reopens the focused item: no_registrado "S" goes to No_Registrado(True), and "N" with
    ''' idprovision above zero goes to Registrado(True). Any other combination does nothing.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView2.GetFocusedRowCellValue("liquidacion_item") > 0 Then

            If GridView2.GetFocusedRowCellValue("no_registrado") = "S" Then
                No_Registrado(True)
            ElseIf GridView2.GetFocusedRowCellValue("no_registrado") = "N" And GridView2.GetFocusedRowCellValue("idprovision") > 0 Then
                Registrado(True)
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub cbTipoAuxiliar_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoAuxiliar.EditValueChanged
        Tipo_Auxiliar()
    End Sub

    Private Sub deFechaEmision_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deFechaEmision.EditValueChanged
        ' The rate for currency "02" is fetched only for a new record with no items and only when
        ' the date really changed.
        If TB.Rows.Count = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue And _Id_Registro = 0 Then
            Tipo_Cambio("02", deFechaEmision.EditValue)
        End If
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnVerAsiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub

    Private Sub btnCambiarDetalle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambiarDetalle.ItemClick
        Cambiar_Cuenta_Partida_Concepto()
    End Sub

#End Region

End Class
