' Edit form for an accounting line and its per-plan account detail grid, loading one record by Id
' or starting a blank one when Id is 0. inicio fills the controls and the DataTable TB, the grid
' and the add and remove buttons change TB in memory, and guardar copies the controls and every TB
' row into BE through preparar before calling nuevo or actualizar. The flag init keeps the year
' handler from reloading while inicio is still filling controls. On success the form sets Tag to
' "1" and closes, so the caller can tell a save happened.
Imports Utilitarios
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class LineaContableEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Entity that is read from the controls on save; in edit mode it is first replaced by the
    ''' loaded record.
    ''' </summary>
    Dim BE As New LineaContable_BE
    Dim BLLineaContable As New LineaContable_BL
    ''' <summary>
    ''' In-memory detail rows (one per account plan) that the grid shows and preparar turns into
    ''' BE.detalles.
    ''' </summary>
    Dim TB As New DataTable

    ''' <summary>
    ''' Zero means a new record; any positive value selects insert versus update and enables year
    ''' reloads.
    ''' </summary>
    Property Id As Integer
    ''' <summary>
    ''' False while inicio runs, so setting txtAnio does not trigger a second load in
    ''' txtAnio_EditValueChanged.
    ''' </summary>
    Dim init As Boolean

    Public Sub inicio()
        init = False
        Try
            ' The year defaults to the current one and filters both the plan list and the detail
            ' rows.
            txtAnio.EditValue = Now.Year
            cboPlanContable.DataSource = Plan_Contable_BL.traerCuentas(txtAnio.EditValue)
            ' For a new record TB gets the detail shape for id 0, but the grid is only bound once
            ' an account is added.
            If Id = 0 Then
                chkActivo.EditValue = "01"
                TB = BLLineaContable.traerDetalleCuentasPorID(0, txtAnio.EditValue)
            Else
                BE = BLLineaContable.traerLineaContablePoriD(Id)
                txtDescripcion.EditValue = BE.descripcion
                txtAbreviado.EditValue = BE.abreviado
                txtCodigoTributo.EditValue = BE.codigo_tributario
                chkContable.EditValue = BE.flag_contable
                chkPredeterminado.EditValue = BE.flag_predeterminado
                chkActivo.EditValue = BE.codigo_estado

                ' Detail rows are fetched for the same year that filtered the plan combo above.
                TB = BLLineaContable.traerDetalleCuentasPorID(Id, txtAnio.EditValue)
                gcCuentas.DataSource = TB
                gvCuentas.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        ' Set even after a load error, so later year changes still reload.
        init = True
    End Sub
    Public Sub producto()

    End Sub
    Public Sub eliminar()

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True when saving must stop (empty description), False otherwise; guardar exits on
    ''' True.
    ''' </summary>
    Public Function validar() As Boolean
        validar = False
        If txtDescripcion.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una descripción.", "", My.Resources.problema)
            txtDescripcion.Focus()
            Return True
        End If
    End Function
    Public Sub guardar()
        Try
            If validar() Then Exit Sub

            ' Moving focus off the grid and calling UpdateCurrentRow commits any cell still being
            ' edited into TB before preparar reads it.
            txtDescripcion.Focus()
            gvCuentas.UpdateCurrentRow()
            txtDescripcion.Focus()
            gvCuentas.UpdateCurrentRow()

            preparar()
            If Id = 0 Then
                Dim ok As Boolean = BLLineaContable.nuevo(BE)
                If ok Then
                    AlertControl1.Show(Me, "Éxito", "Se guardo la Linea.", "", My.Resources.accept)
                    ' The caller checks Tag = "1" to know the record was saved and it should
                    ' refresh.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                Dim ok As Boolean = BLLineaContable.actualizar(BE)
                If ok Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the full detail list from every current TB row, so rows removed from TB are simply
    ''' not sent.
    ''' </summary>
    Public Sub preparar()
        BE.descripcion = txtDescripcion.EditValue
        BE.abreviado = txtAbreviado.EditValue
        BE.codigo_tributario = txtCodigoTributo.EditValue
        BE.codigo_estado = chkActivo.EditValue
        BE.flag_contable = chkContable.EditValue
        BE.flag_predeterminado = chkPredeterminado.EditValue
        Dim lstDetalle As New List(Of LineaContable_BE.DetalleBE)
        For Each fila As DataRow In TB.Rows
            Dim detalleBE As New LineaContable_BE.DetalleBE
            detalleBE.idplancontable = fila.Item("idplancontable")
            ' Null account cells become empty strings; idplancontable above is copied without that
            ' guard.
            detalleBE.cuenta_vta = IIf(IsDBNull(fila.Item("cuenta_vta")), "", fila.Item("cuenta_vta"))
            detalleBE.cuenta_dvta = IIf(IsDBNull(fila.Item("cuenta_dvta")), "", fila.Item("cuenta_dvta"))
            detalleBE.cuenta_dscto = IIf(IsDBNull(fila.Item("cuenta_dscto")), "", fila.Item("cuenta_dscto"))
            detalleBE.cuenta_compra = IIf(IsDBNull(fila.Item("cuenta_compra")), "", fila.Item("cuenta_compra"))
            detalleBE.cuenta_activo = IIf(IsDBNull(fila.Item("cuenta_activo")), "", fila.Item("cuenta_activo"))
            detalleBE.cuenta_gasto = IIf(IsDBNull(fila.Item("cuenta_gasto")), "", fila.Item("cuenta_gasto"))
            detalleBE.cuenta_costo = IIf(IsDBNull(fila.Item("cuenta_costo")), "", fila.Item("cuenta_costo"))
            detalleBE.cuenta_consumo = IIf(IsDBNull(fila.Item("cuenta_consumo")), "", fila.Item("cuenta_consumo"))
            lstDetalle.Add(detalleBE)
        Next
        ' Replaces any detail list BE held, so the saved details always match the grid.
        BE.detalles = lstDetalle
    End Sub
    Public Sub validarUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    ''' <summary>
    ''' Opens the account dialog and, only when it returns Tag = "1", appends a row built from its
    ''' properties.
    ''' </summary>
    Private Sub btnAgregarCuentas_Click(sender As Object, e As EventArgs) Handles btnAgregarCuentas.Click
        Dim frm As New LineaContableCuentasEdit
        frm.ShowDialog()
        If frm.Tag = "1" Then
            Dim dr As DataRow = TB.NewRow()
            dr("idplancontable") = frm.idplancontable
            dr("cuenta_vta") = frm.cuenta_vta
            dr("cuenta_dvta") = frm.cuenta_dvta
            dr("cuenta_dscto") = frm.cuenta_dscto
            dr("cuenta_compra") = frm.cuenta_compra
            dr("cuenta_activo") = frm.cuenta_activo
            dr("cuenta_costo") = frm.cuenta_costo
            dr("cuenta_gasto") = frm.cuenta_gasto
            dr("cuenta_consumo") = frm.cuenta_consumo
            ' The year comes from the dialog, not from txtAnio.
            dr("anio") = frm.anio
            TB.Rows.Add(dr)
        End If
        frm.Dispose()
        ' Marks all rows unchanged; preparar reads rows regardless of state, so this does not
        ' affect what is saved.
        TB.AcceptChanges()

        gcCuentas.DataSource = TB
        gvCuentas.BestFitColumns()
    End Sub

    Private Sub btnEditarCuenta_Click(sender As Object, e As EventArgs)
        If gvCuentas.GetFocusedRowCellValue("idplancontable") <> Nothing Then
            Dim frm As New LineaContableCuentasEdit
            frm.Id = Id
            frm.idplancontable = gvCuentas.GetFocusedRowCellValue("idplancontable")
            frm.ShowDialog()
        End If
    End Sub

    Private Sub btnEliminarCuenta_Click(sender As Object, e As EventArgs)
        If gvCuentas.GetFocusedRowCellValue("idplancontable") <> Nothing Then

        End If
    End Sub

    ''' <summary>
    ''' Reloads plans and details for the new year only for an existing record; a new record keeps
    ''' its current rows.
    ''' </summary>
    Private Sub txtAnio_EditValueChanged(sender As Object, e As EventArgs) Handles txtAnio.EditValueChanged
        If init Then
            If Id > 0 Then
                cboPlanContable.DataSource = Plan_Contable_BL.traerCuentas(txtAnio.EditValue)
                TB = BLLineaContable.traerDetalleCuentasPorID(Id, txtAnio.EditValue)
                gcCuentas.DataSource = TB
                gvCuentas.BestFitColumns()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then drops the focused row from TB so it is left out of the next
    ''' save.
    ''' </summary>
    Private Sub btnEliminarCuenta_Click_1(sender As Object, e As EventArgs) Handles btnEliminarCuenta.Click
        If gvCuentas.GetFocusedRowCellValue("idplancontable") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de Eliminar el item seleccionado?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                ' Only the focused row is removed.
                TB.Rows.Remove(gvCuentas.GetFocusedDataRow())
                ' Removing a row detaches it outright, and AcceptChanges keeps TB's state
                ' consistent before the grid refresh.
                TB.AcceptChanges()
                gvCuentas.RefreshData()
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "", My.Resources.problema)
        End If
    End Sub
End Class
