' Runs an edit form for a receivable document made of two tables: TB holds the documents shown in
' GridView2, and TB_Cuota holds the installments shown in GridView1. The header (currency, client,
' exchange rate, project, installment count) must pass Validar_Cabecera before the first document
' is added. A successful validation then locks the currency, exchange rate and project so later
' documents share them. Installment edits keep days and due date in step against the emission
' date. Deleting documents or changing the installment or frequency spinners refreshes the labels
' through Actualizar_Labels.
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessLogic
Imports Utilitarios

Partial Public Class Tran_Documento_Letra_X_Cobrar_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"
    ''' <summary>
    ''' While this stays zero and TB has no rows, a change of emission date reloads the exchange
    ''' rate.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
    Public Property Padre() As Tran_Documento_Letra_X_Cobrar
        Get
            Return _Padre
        End Get
        Set(ByVal value As Tran_Documento_Letra_X_Cobrar)
            _Padre = value
        End Set
    End Property
#End Region

#Region "Inicio"
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' All startup work is done in Inicio, so the form is ready only after the Load event has
        ' fired.
        Inicio()


    End Sub
#End Region


#Region "Botones Panel Principal de Botonoes"
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' The form closes only when the user answers Yes; answering No leaves it open.
        If MessageBox.Show("¿Guardo el documento antes de salir?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
    Private Sub cmdSalir_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        If MessageBox.Show("¿Guardo el documento antes de salir?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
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
        ' The header is validated only before the first document is added. Once TB has rows,
        ' Validar_Cabecera has already locked the header fields, so checking again is skipped.
        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() Then
                Registrado(False)
            End If
        Else
            Registrado(False)
        End If
    End Sub
    Private Sub btnNoRegistrado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoRegistrado.ItemClick
        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() Then
                No_Registrado(False)
            End If
        Else
            No_Registrado(False)
        End If
    End Sub
    ''' <summary>
    ''' The focused document's "no_registrado" flag picks the editor: "S" opens No_Registrado and
    ''' "N" opens Registrado. Both are passed True here, while the toolbar buttons pass False. Any
    ''' other flag value does nothing.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            If GridView2.GetFocusedRowCellValue("no_registrado") = "S" Then
                No_Registrado(True)
            ElseIf GridView2.GetFocusedRowCellValue("no_registrado") = "N" Then
                Registrado(True)
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' Keeps "dias" and "fecha_vence" consistent with the emission date. For example, typing 30 in
    ''' dias sets the due date to emission + 30 days, and picking a due date 45 days after emission
    ''' sets dias to 45. In both cases dia_nombre is recomputed as the weekday name in the current
    ''' culture. Rows with cuota 0 or less are not recalculated.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If GridView1.GetFocusedRowCellValue("cuota") > 0 Then
            If (e.Column.FieldName = "dias") Then
                ' The row is found by filtering TB_Cuota on the focused cuota value, quoted as a
                ' string literal. Only the first match is updated.
                Dim rowseleccionados() As DataRow = TB_Cuota.Select("cuota='" & GridView1.GetFocusedRowCellValue("cuota") & "'")
                If rowseleccionados.Length > 0 Then
                    rowseleccionados(0)("fecha_vence") = CDate(deFechaEmision.EditValue).Date.AddDays(e.Value)
                    rowseleccionados(0)("dia_nombre") = Format(rowseleccionados(0)("fecha_vence"), "dddd")
                End If
            ElseIf (e.Column.FieldName = "fecha_vence") Then
                Dim rowseleccionados() As DataRow = TB_Cuota.Select("cuota='" & GridView1.GetFocusedRowCellValue("cuota") & "'")
                If rowseleccionados.Length > 0 Then
                    rowseleccionados(0)("dias") = DateDiff(DateInterval.Day, CDate(deFechaEmision.EditValue).Date, CDate(e.Value).Date)
                    rowseleccionados(0)("dia_nombre") = Format(rowseleccionados(0)("fecha_vence"), "dddd")
                End If
            End If
        End If
        ' This runs after every cell edit, even when no recalculation happened, so TB_Cuota never
        ' keeps pending row states.
        TB_Cuota.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()
    End Sub
    Private Sub deFechaEmision_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deFechaEmision.EditValueChanged
        ' The rate is refreshed only for a header that has no documents yet and an Id_Registro of
        ' 0, and only when the date has really changed. It asks Tipo_Cambio_BL for the "tc_venta"
        ' value of currency code "02" at the new date.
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
#End Region


    Private Sub btnCambiarDetalle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambiarDetalle.ItemClick
        Cambiar_Cuenta_Partida_Concepto()
    End Sub

    Private Sub spCuota_EditValueChanged(sender As Object, e As EventArgs) Handles spCuota.EditValueChanged
        ' The labels are not refreshed until a frequency other than zero is set; the alert tells
        ' the user to set it first.
        If spFrecuencia.Value = 0 Then
            AlertControl1.Show(Me, "Error", "Debe primero seleccionar la frecuencia", My.Resources.problema)
            Exit Sub
        End If
        Actualizar_Labels()
    End Sub

    Private Sub spFrecuencia_EditValueChanged(sender As Object, e As EventArgs) Handles spFrecuencia.EditValueChanged
        Actualizar_Labels()
    End Sub

#Region "Funciones"
    Public Sub Valida_Usuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            ' Any exception from the lookup is shown as an alert, and the current exchange rate is
            ' left unchanged.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_Variable(Codigo_Moneda, Fecha, "tc_venta")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Eliminar()
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Eliminar"
            msg.Mensaje = "Eliminar el Documento : " & GridView2.GetFocusedRowCellValue("doc")
            msg.ShowDialog()
            ' The confirmation dialog must report both Tag "1" and Respuesta True before anything
            ' is deleted.
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then
                    Dim doc As String = GridView2.GetFocusedRowCellValue("doc")
                    ' Every row whose secuencia matches is deleted, so duplicate sequence numbers
                    ' would all be removed together.
                    Dim rowseleccionados() As DataRow = TB.Select("secuencia='" & GridView2.GetFocusedRowCellValue("secuencia") & "'")
                    For Each row As DataRow In rowseleccionados
                        row.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Documento: " & doc, "ok", My.Resources.ok)
                End If
            End If
            msg.Dispose()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' AcceptChanges takes the deleted rows out of TB for good, which is what makes them
        ' disappear from the grid and from the totals computed by Actualizar_Labels. It also runs
        ' when nothing was deleted.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub
    Public Sub Exportar()

        ' Exports the documents grid when it has focus and the installments grid otherwise. Each
        ' export goes to a new random file in the temp folder, which is then opened with the
        ' program Windows associates with .xls.
        If GridView2.IsFocusedView Then
            Dim archivo As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_Documentos.xls"
            GridView2.ExportToXls(archivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(archivo)
        Else
            Dim archivo As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_Cuotas.xls"
            GridView1.ExportToXls(archivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(archivo)
        End If

    End Sub
    ''' <summary>
    ''' Checks the header fields in a fixed order and stops at the first one missing: it shows an
    ''' alert, moves focus there and returns False. The project is required only when its picker is
    ''' visible, and a code of "0" counts as missing. The installment count must be greater than
    ''' zero.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Moneda", "error", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If
        If busAuxiliar.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Cliente", "error", My.Resources.problema)
            busAuxiliar.Focus()
            Return False
        End If
        If txtTipoCambio.EditValue = 0.0 Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        End If
        If busProyecto.Visible = True And (busProyecto.Codigo = Nothing Or busProyecto.Codigo = "0") Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proyecto", "error", My.Resources.problema)
            busProyecto.Focus()
            Return False
        End If
        If spCuota.EditValue <= 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese el Nº Cuotas", "error", My.Resources.problema)
            spCuota.Focus()
            Return False
        End If
        ' On success the currency, exchange rate and project are locked, so every document added
        ' afterwards uses the same header values.
        txtTipoCambio.Enabled = False
        cbMoneda.Enabled = False
        busProyecto.Enabled = False
        Return True


    End Function
#End Region

End Class
