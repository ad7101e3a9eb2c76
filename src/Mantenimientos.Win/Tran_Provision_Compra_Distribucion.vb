' Splits a purchase provision's amount and its non-taxable amount across cost centers, in
' proportion to the weights of a chosen factor for the ticked branches. The caller sets Anio and
' Glosa, and may set Busqueda and Codigo, before it shows the form. Load runs Inicio, which fills
' the lookups. Ticking branches or changing the factor reloads the weight rows into TB_Dist_Peso
' through Cargar_Pesos, and each change to an amount splits them again through Actualizar_Pesos.
' Grabar validates, copies weight, cost center and description rows into the caller's TB and
' closes with Tag "1", while the exit buttons close with Tag "0".
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General

Public Class Tran_Provision_Compra_Distribucion
    ''' <summary>
    ''' Weight rows returned by Centro_Costo_BL.Lista_CB_Peso, with the columns peso, idsucursal,
    ''' centro_costo, importe and no_afecto. It is bound to GridControl1 and replaced by each reload
    ''' in Cargar_Pesos.
    ''' </summary>
    Dim TB_Dist_Peso As New DataTable
    ''' <summary>
    ''' Branch list bound to GridControl2. Its ok column marks the ticked branches, and its importe
    ''' and no_afecto columns hold per-branch amounts in chLocales mode.
    ''' </summary>
    Dim TB_Sucursal As New DataTable
    ''' <summary>
    ''' Scratch totals used only inside Actualizar_Pesos. They are reset before each split, so they
    ''' carry no value between calls.
    ''' </summary>
    Dim Peso_Total As Decimal = 0
    Dim Importe As Decimal = 0
    Dim No_Afecto As Decimal = 0
    Dim n As Integer = 0
#Region "Propiedades"
    ''' <summary>
    ''' Year used in the account search filter, in the weight query and in the partida and concept
    ''' account lookups.
    ''' </summary>
    Public Property Anio() As Integer
        Get
            Return _Anio
        End Get
        Set(ByVal value As Integer)
            _Anio = value
        End Set
    End Property
    Private _Anio As Integer
    Public Property Flag_NotaCredito() As String
        Get
            Return _Flag_NotaCredito
        End Get
        Set(ByVal value As String)
            _Flag_NotaCredito = value
        End Set
    End Property
    Private _Flag_NotaCredito As String

    ''' <summary>
    ''' Copied into txtGlosa by Inicio.
    ''' </summary>
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal value As String)
            _Glosa = value
        End Set
    End Property
    Private _Glosa As String
    ''' <summary>
    ''' When not zero, Inicio checks the matching search-mode button and preloads Codigo into the
    ''' search box.
    ''' </summary>
    Public Property Busqueda() As eBusqueda_Nuevo
        Get
            Return _Busqueda
        End Get
        Set(ByVal value As eBusqueda_Nuevo)
            _Busqueda = value
        End Set
    End Property
    Private _Busqueda As eBusqueda_Nuevo
    Public Property Codigo() As String
        Get
            Return _Codigo
        End Get
        Set(ByVal value As String)
            _Codigo = value
        End Set
    End Property
    Private _Codigo As String
#End Region
    ''' <summary>
    ''' Receives the result rows. Grabar writes the peso, centro_costo and descripcion columns, so
    ''' the table the caller supplies must already have those columns.
    ''' </summary>
    Private _TB As New DataTable

    Public Property TB() As DataTable
        Get
            Return _TB
        End Get
        Set(ByVal value As DataTable)
            _TB = value
        End Set
    End Property
    ''' <summary>
    ''' Tag "0" tells the caller the dialog closed without saving.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnPartida_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartida.CheckedChanged
        Validar()
    End Sub

    Private Sub btnConcepto_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConcepto.CheckedChanged
        Validar()
    End Sub

    Private Sub btnCuenta_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuenta.CheckedChanged
        Validar()
    End Sub

    Private Sub cbFactor_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFactor.EditValueChanged
        ' The weights are reloaded only when the factor really changes.
        If (cbFactor.EditValue) <> cbFactor.OldEditValue Then
            Cargar_Pesos()
        End If
    End Sub

    Private Sub txtImporte_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtImporte.EditValueChanged
        ' The Enabled check matters because chLocales_CheckedChanged disables these boxes before
        ' zeroing them, so that zeroing does not start a whole-amount split while per-branch
        ' amounts are in use.
        If txtImporte.EditValue <> txtImporte.OldEditValue And txtImporte.Enabled Then
            Actualizar_Pesos()
        End If
    End Sub

    Private Sub txtNoAfecto_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoAfecto.EditValueChanged
        If txtNoAfecto.EditValue <> txtNoAfecto.OldEditValue And txtNoAfecto.Enabled Then
            Actualizar_Pesos()
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' In branch mode a branch counts as ticked exactly when it has a nonzero amount or
        ' non-taxable amount. The row is committed so that the Select in Cargar_Pesos sees the new
        ' ok value, and then the weights are reloaded for the new set of branches.
        If e.Column.FieldName = "importe" Or e.Column.FieldName = "no_afecto" Then
            If GridView1.GetFocusedRowCellValue("importe") = 0.0 And GridView1.GetFocusedRowCellValue("no_afecto") = 0.0 Then
                GridView1.SetFocusedRowCellValue("ok", False)
            Else
                GridView1.SetFocusedRowCellValue("ok", True)
            End If
            GridView1.UpdateCurrentRow()
            Cargar_Pesos()
        End If
    End Sub

    Private Sub GridView1_CellValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        ' The check box value is pushed into the row while it is still being edited, not when the
        ' cell loses focus, so that Cargar_Pesos filters on the new tick straight away.
        If e.Column.FieldName = "ok" Then
            GridView1.SetFocusedValue(e.Value)
            GridView1.UpdateCurrentRow()
            Cargar_Pesos()
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub chLocales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chLocales.CheckedChanged
        ' Checked means amounts are typed per branch in the grid and ok is derived from them.
        ' Unchecked means one total in the text boxes and branches ticked by hand. Each switch
        ' clears the other mode's inputs so they never mix.
        If chLocales.Checked Then
            colImporte.OptionsColumn.AllowEdit = True
            colInAfecto.OptionsColumn.AllowEdit = True
            ' The boxes are disabled before they are zeroed so that their change handlers skip
            ' Actualizar_Pesos.
            txtImporte.Enabled = False
            txtNoAfecto.Enabled = False
            colOk.OptionsColumn.AllowEdit = False
            txtImporte.EditValue = 0.0
            txtNoAfecto.EditValue = 0.0
            For Each fila As DataRow In TB_Sucursal.Rows
                fila("ok") = False
            Next
            TB_Sucursal.AcceptChanges()
        Else
            colImporte.OptionsColumn.AllowEdit = False
            colInAfecto.OptionsColumn.AllowEdit = False
            txtImporte.Enabled = True
            txtNoAfecto.Enabled = True
            colOk.OptionsColumn.AllowEdit = True
            For Each fila As DataRow In TB_Sucursal.Rows
                fila("importe") = 0.0
                fila("no_afecto") = 0.0
            Next
            TB_Sucursal.AcceptChanges()
        End If
        Cargar_Pesos()
    End Sub

    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        ' A search cleared to an empty code does not update the annex and approver controls.
        If busGeneral.Codigo <> "" Then
            Buscar()
        End If
    End Sub

    Private Sub cbUsuarioGastoAprobacion_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUsuarioGastoAprobacion.EditValueChanged
        Cargar_Area_Usuario()
    End Sub

    ''' <summary>
    ''' Reloads the approval areas for the chosen approver. The value and the source are cleared
    ''' first so that an area from the previous user does not stay selected, and ItemIndex 0 then
    ''' picks the first area of the new list.
    ''' </summary>
    Sub Cargar_Area_Usuario()
        Try
            cbAreaGastoAprobacion.EditValue = 0
            cbAreaGastoAprobacion.Text = ""
            cbAreaGastoAprobacion.Properties.DataSource = Nothing
            cbAreaGastoAprobacion.Properties.DataSource = Area_Trabajo_BL.Lista_CB_Detalles(CStr(cbUsuarioGastoAprobacion.EditValue))
            cbAreaGastoAprobacion.ItemIndex = 0
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the search type and its SQL filter from the checked toggle, tested in the order
    ''' Partida, Concepto, Cuenta. It then clears the chosen code so that a code from the previous
    ''' mode is not kept.
    ''' </summary>
    Sub Validar()
        If btnPartida.Checked = True Then
            lbGeneral.Text = "Partida: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partidas
            ' Keeps egress partidas ('E') that no other partida names as partida_padre, that is,
            ' leaf partidas only.
            busGeneral.Filtro = "a.ingreso_egreso='E' AND (SELECT COUNT(partida_padre) FROM m_partidas WHERE partida_padre=a.partida)=0"
        ElseIf btnConcepto.Checked = True Then
            lbGeneral.Text = "Concepto: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Concepto
            busGeneral.Filtro = ""
        ElseIf btnCuenta.Checked = True Then
            lbGeneral.Text = "Cuenta: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta_Contable
            ' Accounts of the form's year that are not flagged automatic and are marked as last
            ' level.
            busGeneral.Filtro = "a.anio='" & _Anio & "' AND ISNULL(flag_automatico,'N')<>'S' AND b.flag_ultimonivel='S'"
        End If
        busGeneral.Codigo = ""
        busGeneral.popTexto.EditValue = ""
        busGeneral.Focus()
    End Sub
    ''' <summary>
    ''' Loads the lookup sources and the branch grid, then shows each search-mode toggle only when
    ''' its app setting equals "S". A missing setting hides the toggle.
    ''' </summary>
    Sub Inicio()
        Try
            cbAreaTrabajo.Properties.DataSource = Area_Trabajo_BL.Lista_CB()
            cbUsuarioGastoAprobacion.Properties.DataSource = Usuario_BL.Lista_CB("(SELECT COUNT(x.codigo_usuario) FROM m_area_trabajo_jefe x WHERE x.codigo_usuario=a.codigo_usuario)>0")
            cbFactor.Properties.DataSource = Centro_Costo_BL.Lista_CB_Factor()
            TB_Sucursal = Sucursal_BL.Lista_CB(False)
            GridControl2.DataSource = TB_Sucursal
            GridView1.BestFitColumns()
            If ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            If ConfigurationManager.AppSettings("flag_utilizar_concepto") = "S" Then
                btnConcepto.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnConcepto.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            If ConfigurationManager.AppSettings("flag_utilizar_cuenta") = "S" Then
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ' With no mode enabled, the search box is disabled.
            If ConfigurationManager.AppSettings("flag_utilizar_partida") <> "S" And ConfigurationManager.AppSettings("flag_utilizar_concepto") <> "S" And ConfigurationManager.AppSettings("flag_utilizar_cuenta") <> "S" Then
                busGeneral.Enabled = False
            End If
            Validar()
            ' Selecting the first factor fires cbFactor_EditValueChanged. No branch is ticked yet,
            ' so Cargar_Pesos only clears the weight table.
            cbFactor.ItemIndex = 0
            txtGlosa.EditValue = _Glosa
            If Busqueda <> 0 Then
                If Busqueda = eBusqueda_Nuevo.Cuenta_Contable Then
                    btnCuenta.Checked = True
                ElseIf Busqueda = eBusqueda_Nuevo.Partidas Then
                    btnPartida.Checked = True
                ElseIf Busqueda = eBusqueda_Nuevo.Concepto Then
                    btnConcepto.Checked = True
                End If
                ' Codigo is set after the button is checked because the checked-change handler
                ' runs Validar, which clears busGeneral.Codigo.
                busGeneral.Codigo = _Codigo
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure with an alert and focus on the missing
    ''' field. The factor comes first, then at least one ticked branch, then the rules of the chosen
    ''' account.
    ''' </summary>
    Function Validar_Cabecera() As Boolean
        If cbFactor.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Factor", "error", My.Resources.problema)
            cbFactor.Focus()
            Return False
        End If
        ' Commits any pending grid edit so that ok in TB_Sucursal is current before the Select.
        GridView1.UpdateCurrentRow()
        ' The concatenation yields the filter "ok='True'".
        Dim filaSucursal As DataRow() = TB_Sucursal.Select("ok='" & True & "'")
        If filaSucursal.Length = 0 Then
            AlertControl1.Show(Me, "Error", "Elija la(s) sucursal(es)", "error", My.Resources.problema)
            Return False
        End If

        ' Cuenta_Contable has no checks here. For that mode Buscar only enables the annex and
        ' approver controls from the search row.
        If busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta_Contable Then
        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partidas Then
            ' The partida is turned into its account for the year, and that account's
            ' anexo_obligatorio and flag_requiere_responsable values decide which fields are
            ' required.
            If Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "anexo_obligatorio") = "S" Then
                If busAnexo.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Anexo", "error", My.Resources.problema)
                    busAnexo.Focus()
                    Return False
                End If
            End If
            If Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "flag_requiere_responsable") = "S" Then
                If cbUsuarioGastoAprobacion.EditValue = "" Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Aprobado de Gasto", "error", My.Resources.problema)
                    cbUsuarioGastoAprobacion.Focus()
                    Return False
                End If
                ' Zero and an empty string are the values Buscar gives these controls when no
                ' approver is needed, so they count as not chosen.
                If cbAreaGastoAprobacion.EditValue = 0 Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Area del Aprobador", "error", My.Resources.problema)
                    cbAreaGastoAprobacion.Focus()
                    Return False
                End If
            End If
        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Concepto Then
            ' Same rules as for partidas, with the account found through the concept.
            If Plan_Contable_BL.Obtener_Variable(Concepto_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "anexo_obligatorio") = "S" Then
                If busAnexo.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Anexo", "error", My.Resources.problema)
                    busAnexo.Focus()
                    Return False
                End If
            End If
            If Plan_Contable_BL.Obtener_Variable(Concepto_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "flag_requiere_responsable") = "S" Then
                If cbUsuarioGastoAprobacion.EditValue = "" Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Aprobado de Gasto", "error", My.Resources.problema)
                    cbUsuarioGastoAprobacion.Focus()
                    Return False
                End If
                If cbAreaGastoAprobacion.EditValue = 0 Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Area del Aprobador", "error", My.Resources.problema)
                    cbAreaGastoAprobacion.Focus()
                    Return False
                End If
            End If
        End If
        Return True
    End Function
    Sub Grabar()
        If Validar_Cabecera() = False Then Exit Sub
        ' Amounts are split again first so that TB_Dist_Peso matches the latest inputs.
        Actualizar_Pesos()
        If TB_Dist_Peso.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Error", "No hay Pesos Asociados para el Factor y la(s) Sucursal(es)", "error", My.Resources.problema)
            Exit Sub
        End If

        Dim TB_Centro_Costo As New DataTable
        ' The full cost center list is used only for descriptions. A cost center with no match
        ' leaves descripcion unset.
        TB_Centro_Costo = Centro_Costo_BL.Lista_CB_Detalles(0)
        ' One output row per weight row. Only peso, centro_costo and descripcion are copied.
        For Each fila_Dist_Peso As DataRow In TB_Dist_Peso.Rows
            Dim fila As DataRow = TB.NewRow()
            fila("peso") = fila_Dist_Peso("peso")
            fila("centro_costo") = fila_Dist_Peso("centro_costo")
            For Each fila_Centro_Costo As DataRow In TB_Centro_Costo.Rows
                If fila_Centro_Costo("centro_costo") = fila_Dist_Peso("centro_costo") Then
                    fila("descripcion") = fila_Centro_Costo("descripcion")
                End If
            Next
            TB.Rows.Add(fila)
        Next
        TB.AcceptChanges()
        ' Tag "1" tells the caller that TB holds the new rows.
        Me.Tag = "1"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a weight query for the factor, the year and the ticked branches. For branches 1 and 3
    ''' the filter ends with "AND (a.idsucursal='1' OR a.idsucursal='3' )".
    ''' </summary>
    Sub Cargar_Pesos()
        Try
            Dim fila_Sucursal As DataRow() = TB_Sucursal.Select("ok='" & True & "'")
            ' With no factor or no ticked branch the weight rows are cleared, so a later Grabar
            ' reports that there are no weights.
            If cbFactor.EditValue <> Nothing And fila_Sucursal.Length >= 1 Then
                Dim acum As Integer = 0
                Dim Filtro = "a.idfactor='" & cbFactor.EditValue & "' AND b.anio='" & Anio & "' AND ("
                For Each fila As DataRow In fila_Sucursal
                    ' acum marks the first branch, which takes no leading OR.
                    If acum = 0 Then
                        Filtro += "a.idsucursal='" & fila("idsucursal") & "' "
                    Else
                        Filtro += "OR a.idsucursal='" & fila("idsucursal") & "' "
                    End If
                    acum += 1
                Next
                Filtro += ")"
                TB_Dist_Peso = Centro_Costo_BL.Lista_CB_Peso(Filtro)
                GridControl1.DataSource = TB_Dist_Peso
                GridView2.BestFitColumns()
                Actualizar_Pesos()
            Else
                TB_Dist_Peso.Rows.Clear()
                GridView2.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Each weight row receives amount / total weight * its weight, rounded by Format "n" to two
    ''' decimals. The last row also takes the rounding remainder, so the shares always add up to the
    ''' amount.
    ''' </summary>
    Sub Actualizar_Pesos()
        ' Branch mode: each ticked branch's own amounts are split over that branch's weight rows
        ' only, with the totals reset for each branch.
        If chLocales.Checked Then
            Dim fila_Sucursal As DataRow() = TB_Sucursal.Select("ok='" & True & "'")
            For Each filaSucursal As DataRow In fila_Sucursal
                Peso_Total = 0
                Importe = 0
                No_Afecto = 0
                n = 0
                Dim filaDistribucionPeso As DataRow() = TB_Dist_Peso.Select("idsucursal='" & filaSucursal("idsucursal") & "'")
                For Each filaDistribucionPeso1 As DataRow In filaDistribucionPeso
                    Peso_Total += filaDistribucionPeso1("peso")
                Next
                For Each filaDistribucionPeso2 As DataRow In filaDistribucionPeso
                    n += 1
                    'IMPORTE
                    Importe += Format((filaSucursal("importe") / Peso_Total) * filaDistribucionPeso2("peso"), "n")
                    ' The accumulator already includes this row's rounded share. For 100 over
                    ' weights 1, 1 and 1, each share is 33.33 and the accumulator reaches 99.99,
                    ' so the last row gets 33.33 + 0.01 = 33.34.
                    If n = filaDistribucionPeso.Count Then
                        filaDistribucionPeso2("importe") = Format(CDec(Format((filaSucursal("importe") / Peso_Total) * filaDistribucionPeso2("peso"), "n")) + (filaSucursal("importe") - Importe), "n")
                    Else
                        filaDistribucionPeso2("importe") = Format((filaSucursal("importe") / Peso_Total) * filaDistribucionPeso2("peso"), "n")
                    End If

                    'NO AFECTO
                    No_Afecto += Format((filaSucursal("no_afecto") / Peso_Total) * filaDistribucionPeso2("peso"), "n")
                    If n = filaDistribucionPeso.Count Then
                        filaDistribucionPeso2("no_afecto") = Format(CDec(Format((filaSucursal("no_afecto") / Peso_Total) * filaDistribucionPeso2("peso"), "n")) + (filaSucursal("no_afecto") - No_Afecto), "n")
                    Else
                        filaDistribucionPeso2("no_afecto") = Format((filaSucursal("no_afecto") / Peso_Total) * filaDistribucionPeso2("peso"), "n")
                    End If
                Next
            Next
            TB_Dist_Peso.AcceptChanges()
        Else

            ' Whole-amount mode: the text box totals are split over every weight row of all ticked
            ' branches together.
            Peso_Total = 0
            Importe = 0
            No_Afecto = 0
            n = 0
            For Each filaDistribucionPeso As DataRow In TB_Dist_Peso.Rows
                'PESO
                Peso_Total += filaDistribucionPeso("peso")
            Next
            For Each filaDistribucionPeso As DataRow In TB_Dist_Peso.Rows
                n += 1
                'IMPORTE
                Importe += Format((txtImporte.EditValue / Peso_Total) * filaDistribucionPeso("peso"), "n")
                ' Same remainder rule as in branch mode, with n counting rows to find the last
                ' one.
                If n = TB_Dist_Peso.Rows.Count Then
                    filaDistribucionPeso("importe") = Format(CDec(Format((txtImporte.EditValue / Peso_Total) * filaDistribucionPeso("peso"), "n")) + (txtImporte.EditValue - Importe), "n")
                Else
                    filaDistribucionPeso("importe") = Format((txtImporte.EditValue / Peso_Total) * filaDistribucionPeso("peso"), "n")
                End If

                'NO AFECTO
                No_Afecto += Format((txtNoAfecto.EditValue / Peso_Total) * filaDistribucionPeso("peso"), "n")
                If n = TB_Dist_Peso.Rows.Count Then
                    filaDistribucionPeso("no_afecto") = Format(CDec(Format((txtNoAfecto.EditValue / Peso_Total) * filaDistribucionPeso("peso"), "n")) + (txtNoAfecto.EditValue - No_Afecto), "n")
                Else
                    filaDistribucionPeso("no_afecto") = Format((txtNoAfecto.EditValue / Peso_Total) * filaDistribucionPeso("peso"), "n")
                End If
            Next
            TB_Dist_Peso.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Removes the focused cost center row after confirmation and then splits the amounts again
    ''' over the rows that remain.
    ''' </summary>
    Sub Eliminar()
        If GridView2.GetFocusedRowCellValue("centro_costo") <> "" Then
            Dim M2 As New Mensaje_Confirmacion
            M2.Titulo = "Eliminar"
            M2.Mensaje = "Eliminar el Centro de Costo: " & GridView2.GetFocusedRowCellValue("centro_costo")
            M2.ShowDialog()
            ' Tag "1" together with Respuesta True means the user confirmed.
            If M2.Tag = "1" Then
                If M2.Respuesta = True Then
                    Dim descripcion As String = GridView2.GetFocusedRowCellValue("centro_costo")
                    GridView2.DeleteSelectedRows()
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Centro de Costo: " & descripcion, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' The split runs even when nothing was deleted. After a deletion, the removed row's share
        ' passes to the remaining rows in proportion to their weights.
        TB_Dist_Peso.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Pesos()
    End Sub
    ''' <summary>
    ''' Enables or disables the annex search and the approver controls according to the chosen
    ''' account's flags. Concepto changes nothing here.
    ''' </summary>
    Sub Buscar()
        Try
            If busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta_Contable Then
                ' Rows(0) of the search table is the chosen account's row.
                If busGeneral.Tabla.Rows(0).Item("anexo_obligatorio") = "S" Then
                    busAnexo.Enabled = True
                    ' The annex search is limited to the account's annex type and cleared.
                    busAnexo.Filtro = "idtipoanexo='" & busGeneral.Tabla.Rows(0).Item("idtipoanexo") & "'"
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                Else
                    busAnexo.Enabled = False
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                End If
                If busGeneral.Tabla.Rows(0).Item("flag_requiere_responsable") = "S" Then
                    cbAreaTrabajo.Enabled = True
                    cbAreaGastoAprobacion.Enabled = True
                    cbUsuarioGastoAprobacion.Enabled = True
                Else
                    ' When no responsible person is needed, the approver controls are disabled and
                    ' reset to 0 or an empty string, the values Validar_Cabecera treats as not
                    ' chosen.
                    cbAreaTrabajo.Enabled = False
                    cbAreaTrabajo.EditValue = 0
                    cbAreaGastoAprobacion.Enabled = False
                    cbAreaGastoAprobacion.EditValue = 0
                    cbUsuarioGastoAprobacion.Enabled = False
                    cbUsuarioGastoAprobacion.EditValue = ""
                End If
            ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partidas Then
                ' For partidas the same flags come from the chart of accounts, through the
                ' partida's account for the year.
                If Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "anexo_obligatorio") = "S" Then
                    busAnexo.Enabled = True
                    busAnexo.Filtro = "idtipoanexo='" & Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "idtipoanexo") & "'"
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                Else
                    busAnexo.Enabled = False
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                End If
                If Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "flag_requiere_responsable") = "S" Then
                    cbAreaTrabajo.Enabled = True
                    cbAreaGastoAprobacion.Enabled = True
                    cbUsuarioGastoAprobacion.Enabled = True
                Else
                    cbAreaTrabajo.Enabled = False
                    cbAreaTrabajo.EditValue = 0
                    cbAreaGastoAprobacion.Enabled = False
                    cbAreaGastoAprobacion.EditValue = 0
                    cbUsuarioGastoAprobacion.Enabled = False
                    cbUsuarioGastoAprobacion.EditValue = ""
                End If
            ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Concepto Then
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        exportar()
    End Sub

    Sub exportar()
        Dim ubicacionTemporal As String = ""

        ' GetTempFileName creates an empty temp file and returns its path. Appending
        ' "Distribucion.xls" gives a new name beside it, so the export writes a separate .xls
        ' file.
        ubicacionTemporal = My.Computer.FileSystem.GetTempFileName() & "Distribucion.xls"
        GridView2.ExportToXls(ubicacionTemporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program associated with .xls files.
        Process.Start(ubicacionTemporal)
    End Sub

    Private Sub Tran_Provision_Compra_Distribucion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
End Class
