' Loads, edits and deletes the detail rows of a compensation record, held in the DataTable TB that
' GridControl1 shows through GridView2. On Load, Inicio applies the user's permissions and fills
' the combos. For a new record (Id_Registro 0) it builds an empty TB. Otherwise it loads the
' header and details and locks the header, and also locks the editing buttons when the record is
' annulled or its period is closed. The first detail added must pass Validar_Cabecera, which then
' locks currency, exchange rate, project and the collect/pay selector, so every later detail
' shares that header. Id_Registro has to be set before the form loads, because Inicio and
' Valida_Usuario branch on it.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Compensacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"

    ''' <summary>
    ''' Zero means a new compensation. Any other value is the header id that Inicio loads through
    ''' Compensacion_BL.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property

    Public Property Padre() As Tran_Compensacion
        Get
            Return _Padre
        End Get
        Set(value As Tran_Compensacion)
            _Padre = value
        End Set
    End Property

#End Region

#Region "Eventos"

    ''' <summary>
    ''' All initialization runs from Inicio. The handler's name does not match this form, but it is
    ''' bound to this form's Load event.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click_1(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' Header validation only guards the first detail. Once TB has rows, the header was either
        ' validated and locked already or loaded from an existing record, so the detail dialog
        ' opens directly.
        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() = True Then
                Registrado(False)
            End If
        Else
            Registrado(False)
        End If
    End Sub

    Private Sub btnARendir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnARendir.ItemClick
        ' Same first-detail header check as btnNuevo, here before opening the Registrado_Arendir
        ' flow.
        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() = True Then
                Registrado_Arendir()
            End If
        Else
            Registrado_Arendir()
        End If
    End Sub

    Private Sub btnNoRegistrado_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoRegistrado.ItemClick
        ' Same first-detail header check, here before opening an unregistered-document detail.
        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() = True Then
                No_Registrado(False)
            End If
        Else
            No_Registrado(False)
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        ' An item of 0 is treated as no selection. Rows flagged "S" reopen in No_Registrado edit
        ' mode. Rows flagged "N" reopen in Registrado only if they carry a provision or
        ' transaction id, and any other row is ignored.
        If GridView2.GetFocusedRowCellValue("item") > 0 Then
            If GridView2.GetFocusedRowCellValue("no_registrado") = "S" Then
                No_Registrado(True)
            Else
                If GridView2.GetFocusedRowCellValue("no_registrado") = "N" And _
                    (GridView2.GetFocusedRowCellValue("idprovision") > 0 Or GridView2.GetFocusedRowCellValue("idtransaccion") > 0) Then
                    Registrado(True)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
        End If
    End Sub

    Private Sub cbTipoAuxiliar_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbTipoAuxiliar.EditValueChanged
        Tipo_Auxiliar()
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As System.EventArgs) Handles deFechaEmision.EditValueChanged
        ' The rate is looked up for currency code "02" on the new date only when the record is
        ' new, has no details yet and the date really changed. Loaded records keep the rate stored
        ' in their header.
        If TB.Rows.Count = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue And _Id_Registro = 0 Then
            Tipo_Cambio("02", deFechaEmision.EditValue)
        End If
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnVerAsiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Grabar visibility depends on whether this is a new record or an update. Ver Asiento is
    ''' checked against the accounting-entries program instead of this one. If any check throws, the
    ''' alert shows and the remaining buttons keep their designer visibility.
    ''' </summary>
    Sub Valida_Usuario()
        Try
            If _Id_Registro = 0 Then
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Compensacion, eTipoAcceso.Grabar_Nuevo) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Compensacion, eTipoAcceso.Grabar_Actualizar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            End If
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Compensacion, eTipoAcceso.Exportar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Compensacion, eTipoAcceso.Imprimir) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnCambiarDetalle.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Compensacion, eTipoAcceso.Cambiar_Detalles) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Ver_Asientos_Contables, eTipoAcceso.Grabar_Actualizar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Sub Tipo_Cambio(Codigo_Moneda As String, Fecha As Date)
        Try
            ' The selling rate returned for that currency and date overwrites whatever rate the
            ' user typed.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' A deletion needs the dialog to return Tag "1" and a positive Respuesta. AcceptChanges then
    ''' drops the deleted rows from TB instead of leaving them in Deleted state. It runs on every
    ''' path, so grid fit and labels are refreshed even when nothing was removed.
    ''' </summary>
    Sub Eliminar()
        If GridView2.GetFocusedRowCellValue("item") > 0 Then
            Dim msg = New Mensaje_Confirmacion
            msg.Titulo = "Eliminar"
            msg.Mensaje = "Eliminar el Documento : " & GridView2.GetFocusedRowCellValue("doc")
            msg.ShowDialog()
            If msg.Tag = "1" Then
                If msg.Respuesta Then
                    Dim doc_eliminado As String = GridView2.GetFocusedRowCellValue("doc")
                    ' The filter quotes the item value and deletes every row with that item, so
                    ' duplicates of one item all go together.
                    Dim rows() As DataRow = TB.Select("item='" & GridView2.GetFocusedRowCellValue("item") & "'")
                    Dim row As DataRow
                    For Each row In rows
                        row.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Documento: " & doc_eliminado, "ok", My.Resources.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.Resources.problema)

        End If
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub

    Sub Exportar()
        ' The suffix is appended to the name of a temp file that GetTempFileName has already
        ' created. For example, "tmpA1.tmp" becomes "tmpA1.tmp_Compensacion.xls", a separate file
        ' that Process.Start then opens with its associated program.
        Dim Temporal As String = My.Computer.FileSystem.GetTempFileName & "_Compensacion.xls"
        GridView2.ExportToXls(Temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        Process.Start(Temporal)
    End Sub

    ''' <summary>
    ''' Fields are checked in a fixed order, and only the first missing one is reported and focused.
    ''' On success the header inputs are disabled so later details cannot change currency, rate,
    ''' project or collect/pay. The auxiliary fields stay enabled.
    ''' </summary>
    Function Validar_Cabecera() As Boolean
        If cbTipoAuxiliar.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Tipo de Auxiliar", "error", My.Resources.Resources.problema)
            cbTipoAuxiliar.Focus()
            Return False
        ElseIf busAuxiliar.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Auxiliar", "error", My.Resources.Resources.problema)
            busAuxiliar.Focus()
            Return False
        ElseIf txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        ElseIf cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Moneda", "error", My.Resources.Resources.problema)
            cbMoneda.Focus()
            Return False
        ElseIf busProyecto.Visible = True And (busProyecto.Codigo = Nothing Or busProyecto.Codigo = 0) Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proyecto", "error", My.Resources.Resources.problema)
            busProyecto.Focus()
            Return False
        Else
            rgCobrarPagar.Enabled = False
            txtTipoCambio.Enabled = False
            cbMoneda.Enabled = False
            busProyecto.Enabled = False
            Return True
        End If
    End Function

    ''' <summary>
    ''' Restricts the auxiliary search to persons of the chosen type and clears the current choice,
    ''' since it may not belong to the new type.
    ''' </summary>
    Sub Tipo_Auxiliar()
        busAuxiliar.TipoBusqueda = eBusqueda_Nuevo.Buscar_AuxiliarXTipoPersona
        busAuxiliar.Filtro = "a.tipo_persona='" & cbTipoAuxiliar.EditValue & "'"
        busAuxiliar.Codigo = ""
        busAuxiliar.Focus()
    End Sub

    Sub Inicio()
        Try
            Valida_Usuario()
            ' Currency list and default are set before the record branch, so a loaded record's
            ' Codigo_Moneda overrides this default below.
            cbMoneda.Properties.DataSource = Varios_BL.Lista_CB_Monedas("")
            cbMoneda.EditValue = "01" 'Soles

            cbTipoAuxiliar.Properties.DataSource = Varios_BL.Lista_CB_Tipo_Persona
            cbTipoAuxiliar.EditValue = 2

            ' Only "S" shows the project fields. That also makes Validar_Cabecera demand a
            ' project.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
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
                deFechaEmision.EditValue = Now 'Nueva Fecha
                Me.Text = "Compensacion"
                ' The call with 0 gives TB the detail columns. Clearing its rows leaves an empty
                ' table with that schema for new details.
                TB = Compensacion_BL.Listar_Todos_Detalles(0)
                TB.Rows.Clear()
            Else
                rgCobrarPagar.Enabled = False
                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True
                btnCambiarDetalle.Enabled = True
                BE = Compensacion_BL.Obtener_Cabecera(_Id_Registro)
                IdVoucher = BE.IdVoucher
                IdAuditoria = BE.IdAuditoria
                ' Por_Cobrar wins if both flags are "S". If neither is, the radio group keeps its
                ' default value.
                If BE.Por_Cobrar = "S" Then
                    rgCobrarPagar.EditValue = "C"
                ElseIf BE.Por_Pagar = "S" Then
                    rgCobrarPagar.EditValue = "P"
                End If
                txtTipoCambio.EditValue = BE.Tipo_Cambio

                If BE.IdProyecto > 0 Then
                    busProyecto.Codigo = BE.IdProyecto
                End If
                ' This fires deFechaEmision's change handler, but since _Id_Registro is nonzero it
                ' skips the rate lookup, so BE.Tipo_Cambio set above is kept.
                deFechaEmision.EditValue = BE.Fecha
                txtGlosa.EditValue = BE.Glosa

                ''Fila 2
                cbTipoAuxiliar.EditValue = BE.Tipo_Persona
                ' Must come after setting cbTipoAuxiliar, whose change handler runs Tipo_Auxiliar
                ' and blanks busAuxiliar.Codigo.
                busAuxiliar.Codigo = BE.IdPersona
                cbMoneda.EditValue = BE.Codigo_Moneda

                ''Libro
                TB = Compensacion_BL.Listar_Todos_Detalles(_Id_Registro)
                ' The voucher number is zero-padded to four digits, so voucher 37 gives
                ' "Compensacion (# 0037)".
                Me.Text = "Compensacion (# " & Voucher_BL.Obtener_Voucher(IdVoucher).ToString("0000") & ")"
                If BE.Codigo_Estado = "05" Then
                    Me.Text += " - Anulado"
                End If
                ' The closed-period check uses the emission date's year and month and the
                ' compensation book code from config. A closed period only blocks Cambiar Detalle
                ' here. Together with annulment it also disables editing below.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, ConfigurationManager.AppSettings("codigo_libro_compensacion")) = "S" Then
                    Me.Text += " - Periodo Cerrado"
                    btnCambiarDetalle.Enabled = False
                End If
                ' Either an annulled state ("05") or a closed period disables every button that
                ' adds, saves or deletes details.
                If BE.Codigo_Estado = "05" Or Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, ConfigurationManager.AppSettings("codigo_libro_compensacion")) = "S" Then
                    btnEliminar.Enabled = False
                    btnGrabar.Enabled = False
                    btnNoRegistrado.Enabled = False
                    btnNuevo.Enabled = False
                    btnARendir.Enabled = False
                End If


                ' Loaded records always lock rate, currency, project and date, whatever their
                ' state.
                txtTipoCambio.Enabled = False
                cbMoneda.Enabled = False
                busProyecto.Enabled = False
                deFechaEmision.Enabled = False
            End If

            busAuxiliar.Focus()
            ' Binding happens after TB is assigned in either branch, so the grid always shows the
            ' table that Eliminar and the detail dialogs modify.
            GridControl1.DataSource = TB

            GridView2.BestFitColumns()
            Actualizar_Labels()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

#End Region

End Class
