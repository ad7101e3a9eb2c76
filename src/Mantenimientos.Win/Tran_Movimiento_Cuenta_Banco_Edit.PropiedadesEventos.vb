' Keeps the caller's context for one bank account movement (bank, account, income or expense flag,
' record id, year, month, parent list form) and routes toolbar, grid and editor events to the
' form's editing routines. A flag value of "E" selects the expense permission set and export file
' suffix; any other value selects the income ones. The detail DataTable TB gates several steps:
' while it has no rows, adding a detail first needs a valid header, the auxiliary's description
' fills the responsible field, and a date change fetches a new exchange rate. Validar_Cabecera
' locks the bank account once it passes, so details are always entered against one account.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win

Partial Public Class Tran_Movimiento_Cuenta_Banco_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Codigo_Banco As String
        Get
            Return _Codigo_Banco
        End Get
        Set(value As String)
            _Codigo_Banco = value
        End Set
    End Property
    Public Property Cuenta_Banco As String
        Get
            Return _Cuenta_Banco
        End Get
        Set(value As String)
            _Cuenta_Banco = value
        End Set
    End Property
    Public Property Ingreso_Egreso As String
        Get
            Return _Ingreso_Egreso
        End Get
        Set(value As String)
            _Ingreso_Egreso = value
        End Set
    End Property
    ''' <summary>
    ''' An Id_Registro of 0 marks a new record: Valida_Usuario then checks create rather than modify
    ''' rights, and only then does a date change reload the exchange rate.
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property
    Public Property Anio As Integer
        Get
            Return _Anio
        End Get
        Set(value As Integer)
            _Anio = value
        End Set
    End Property
    Public Property Mes As Integer
        Get
            Return _Mes
        End Get
        Set(value As Integer)
            _Mes = value
        End Set
    End Property
    ''' <summary>
    ''' Padre_I and Padre_E hold the calling form of the income and expense types respectively.
    ''' </summary>
    Public Property Padre_I As Tran_Movimiento_Cuenta_Banco_Ingreso
        Get
            Return _Padre_I
        End Get
        Set(value As Tran_Movimiento_Cuenta_Banco_Ingreso)
            _Padre_I = value
        End Set
    End Property
    Public Property Padre_E As Tran_Movimiento_Cuenta_Banco_Egreso
        Get
            Return _Padre_E
        End Get
        Set(value As Tran_Movimiento_Cuenta_Banco_Egreso)
            _Padre_E = value
        End Set
    End Property

#Region "Botones"
    ''' <summary>
    ''' Despite its name this handles this form's Load and runs Inicio.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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

    ''' <summary>
    ''' With no details yet, the header must validate first, and that validation also disables the
    ''' bank account combo; later details skip the check. False asks for a new detail, while the
    ''' edit paths pass True for the focused row.
    ''' </summary>
    Private Sub btnNoRegistrado_ItemClick(sender As System.Object, e As ItemClickEventArgs) Handles btnNoRegistrado.ItemClick
        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() Then No_Registrado(False)
        Else
            No_Registrado(False)
        End If
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' Only a focused row with a secuencia above zero is edited; anything else shows the error.
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub cbTipoAuxiliar_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbTipoAuxiliar.EditValueChanged
        Tipo_Auxiliar()
    End Sub

    Private Sub busAuxiliar_Actualizado(ByVal Valor As String) Handles busAuxiliar.Actualizado
        ' Uses the non-short-circuit And, so both sides are evaluated. The responsible name is
        ' filled only before any detail exists, so picking another auxiliary later does not
        ' overwrite it.
        If busAuxiliar.Codigo <> "" And TB.Rows.Count = 0 Then txtResponsable.EditValue = busAuxiliar.Descripcion
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles deFechaEmision.EditValueChanged
        ' Only a new record with an empty detail grid and an actually changed date fetches the
        ' rate for currency code "02", so rows already entered keep the rate they were priced
        ' with.
        If TB.Rows.Count = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue And _Id_Registro = 0 Then Tipo_Cambio("02", deFechaEmision.EditValue)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub
    Private Sub btnVerAsiento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub
    Private Sub btnCambiarDetalle_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambiarDetalle.ItemClick
        Cambiar_Cuenta_Partida_Concepto()
    End Sub
#End Region

#Region "Procedimientos Editar"
    ''' <summary>
    ''' Each IIf yields 0 when access is granted and 1 otherwise, which as BarItemVisibility means
    ''' Always and Never, so a missing right hides the button.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            If _Ingreso_Egreso = "E" Then
                ' A new record needs the Crear right to show Grabar; an existing one needs
                ' Modificar.
                If _Id_Registro = 0 Then
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Egreso, eTipoAcceso.Crear), 0, 1)
                Else
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Egreso, eTipoAcceso.Modificar), 0, 1)
                End If
                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Egreso, eTipoAcceso.Exportar), 0, 1)
                btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Egreso, eTipoAcceso.Imprimir), 0, 1)
                btnCambiarDetalle.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Egreso, eTipoAcceso.CambiarCuentaPartidaConcepto), 0, 1)
            Else
                If _Id_Registro = 0 Then
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Ingreso, eTipoAcceso.Crear), 0, 1)
                Else
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Ingreso, eTipoAcceso.Modificar), 0, 1)
                End If
                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Ingreso, eTipoAcceso.Exportar), 0, 1)
                btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Ingreso, eTipoAcceso.Imprimir), 0, 1)
                btnCambiarDetalle.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Movimiento_Cuenta_Banco_Ingreso, eTipoAcceso.CambiarCuentaPartidaConcepto), 0, 1)
            End If
            ' Showing the accounting entry depends on the Tran_Asientos modify right, whichever
            ' movement type this is.
            btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Asientos, eTipoAcceso.Modificar), 0, 1)
        Catch ex As Exception
            ' If a permission lookup throws, the buttons not yet processed keep their previous
            ' visibility.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Tipo_Cambio(Codigo_Moneda As String, Fecha As Date)
        Try
            ' If the lookup throws, the previous exchange rate stays in the field and an alert is
            ' shown.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the focused detail after confirmation; Tag "1" marks that the dialog was completed,
    ''' and only then is Respuesta read.
    ''' </summary>
    Public Sub Eliminar()
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            Dim frmItem As New Mensaje_Confirmacion
            frmItem.Titulo = "Eliminar"
            frmItem.Mensaje = "Eliminar " & GridView2.GetFocusedRowCellValue("tipo") & ": " & GridView2.GetFocusedRowCellValue("descripcion")
            frmItem.ShowDialog()
            If frmItem.Tag = "1" Then
                If frmItem.Respuesta Then
                    Dim Tipo, Detalle As String
                    ' Type and description are read before the row is deleted, since focus moves
                    ' to another row afterwards.
                    Tipo = GridView2.GetFocusedRowCellValue("tipo")
                    Detalle = GridView2.GetFocusedRowCellValue("descripcion")
                    GridView2.DeleteSelectedRows()
                    AlertControl1.Show(Me, "Eliminado", "Se elimino " & Tipo & ": " & Detalle, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' AcceptChanges runs on every path so deleted rows leave TB; otherwise they would still
        ' count in TB.Rows.Count and the empty-detail checks would treat the grid as non-empty.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
    End Sub
    Public Sub Exportar()
        ' GetTempFileName returns a new temp path and the suffix is appended to it, e.g. a path
        ' ending in .tmp becomes ...tmp_Egreso.xls for an expense; Process.Start then opens that
        ' file with its associated program.
        Dim Donde As String = My.Computer.FileSystem.GetTempFileName & IIf(_Ingreso_Egreso = "E", "_Egreso.xls", "_Ingreso.xls")
        GridView2.ExportToXls(Donde)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(Donde)
    End Sub
    ''' <summary>
    ''' Checks the account, then the rate, then the project, stopping at the first gap and focusing
    ''' that control; on success the account combo is locked.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        If cbBancoCuenta.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Cuenta Banco", "error", My.Resources.problema)
            cbBancoCuenta.Focus()
            Return False
        End If
        ' Under VB's late-bound comparison an empty value and a rate of 0 both equal Nothing, so a
        ' rate of 0 is rejected as missing.
        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        End If
        ' The project is required only while its finder is visible; a code of 0 also counts as
        ' missing.
        If busProyecto.Visible And (busProyecto.Codigo = Nothing Or busProyecto.Codigo = 0) Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proyecto", "error", My.Resources.problema)
            busProyecto.Focus()
            Return False
        End If

        cbBancoCuenta.Enabled = False
        Return True
    End Function
    Public Sub Tipo_Auxiliar()
        busAuxiliar.TipoBusqueda = eBusqueda_Nuevo.Auxiliar
        ' Builds the lookup filter on tipo_persona; & "" turns an empty selection into an empty
        ' string and quotes are doubled, so a value of a yields a.tipo_persona='a'.
        busAuxiliar.Filtro = "a.tipo_persona='" & Replace(cbTipoAuxiliar.EditValue & "", "'", "''") & "'"
        ' Clearing the code drops any auxiliary chosen under the previous type.
        busAuxiliar.Codigo = ""
        busAuxiliar.Focus()
    End Sub
#End Region

End Class
