' Sets up a DevExpress dialog for choosing products, with quantities and cost-centre splits, for a
' purchase. The caller fills the public properties before showing the form. Load then runs Inicio,
' which fills the category and purchase-type lists and binds the cost-centre grid. Inicio next
' calls parametros and then personaliza, which show or hide controls according to application
' settings and the system credential. Searches run on BackgroundWorker1, and closing the form
' while it is busy asks whether to cancel first.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.LookAndFeel
Imports System.ComponentModel
Imports System.Configuration

Partial Public Class Tran_Productos_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property TBCC As DataTable

    Public Property Valida_acuerdo As Boolean

    Public Property Tipo_compra As Integer
    Public Property CentroCosto As DataTable
    Public Property Cuenta_contable As String
    Public Property Centro_costo As String
    Public Property Codigo_almacen As String
    Public Property Fecha_entrega As Date
    Public Property FilasCC As DataRow()

    Public Property Filtro_busqueda As String
    Public Property Flag_Partida As Boolean

    Public Property Codigo_moneda As String
    Public Property Filas As DataRow()
    Public Property NombrePartida As String
    Public Property Partida As String
    Public Property IdProveedor As Integer
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
#Region "BackgroundWorker"
        ' Only a busy worker triggers the prompt. Yes requests cancellation and lets the close go
        ' ahead, while No or Cancel keep the form open.
        If BackgroundWorker1.IsBusy Then
            If (MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes) Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
#End Region
    End Sub

    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Inicio()
    End Sub

    Sub habilitaCC(visible As Boolean)
        cboCentroCosto.Visible = visible
        GridControl1.Visible = visible
        txtPorcentajeCC.Visible = visible
        btnAgregaCC.Visible = visible
        btnEliminaCC.Visible = visible
        lblCC.Visible = visible
        lblporc.Visible = visible
        btnLimpiaCC.Visible = visible
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit buttons leave Tag as "0", so a caller that reads Tag after the form closes
        ' sees the same value for either exit.
        Me.Tag = "0"
        Me.Close()
    End Sub


    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Me.Grabar()
    End Sub


    ''' <summary>
    ''' CellValueChanging fires before the edit is posted, so SetFocusedValue commits the pending
    ''' value first. Ticking or unticking "ok" resets cantidad to 1, and typing a cantidad ticks
    ''' "ok".
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles gvProductos.CellValueChanging
        If e.Column.FieldName = "ok" Then
            gvProductos.SetFocusedValue(e.Value)
            gvProductos.SetFocusedRowCellValue("cantidad", 1)
            gvProductos.UpdateCurrentRow()
        ElseIf e.Column.FieldName = "cantidad" Then
            gvProductos.SetFocusedRowCellValue("ok", True)
            gvProductos.UpdateCurrentRow()
        End If
    End Sub


#Region "Botones"

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Me.Exportar()
    End Sub

#End Region


#Region "BackgroundWork"

    ''' <summary>
    ''' DoWork runs off the UI thread. RunWorkerCompleted is raised back on the thread that started
    ''' the worker, which is why Actualizar_Fin runs there.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Me.Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Me.Actualizar_Fin()
    End Sub

#End Region

#Region "Actualizar_BL"

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Me.Actualizar()
    End Sub

#End Region

#Region "Categoria_Linea"

    ''' <summary>
    ''' Each category change reloads the line list so that it matches the chosen category.
    ''' </summary>
    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        Me.Cargar_Linea()
    End Sub

#End Region


#Region "Botones"

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.Nuevo()
    End Sub


    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.Auditoria()
    End Sub


#End Region
    Public Sub Inicio()
        Try
            Dim filaTipoCompra As DataRow
            Dim valores As Array

            cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")
            txtCentroCosto.Focus()

            Dim TBCenCosto As DataTable = New DataTable()

            ' Each member of eTipoCompra becomes one row. For example, a member named A_B gets the
            ' text "A B", and its value goes into idtipocompra.
            valores = [Enum].GetValues(GetType(Definiciones.eTipoCompra))
            TBCenCosto.Columns.Add("idtipocompra", GetType(Integer))
            TBCenCosto.Columns.Add("tipo_compra", GetType(String))
            TBCenCosto.AcceptChanges()

            For Each item As Object In valores
                filaTipoCompra = TBCenCosto.NewRow
                filaTipoCompra.Item("tipo_compra") = Replace(item.ToString.ToUpper, "_", " ")
                filaTipoCompra.Item("idtipocompra") = item
                TBCenCosto.Rows.Add(filaTipoCompra)
            Next

            TBCenCosto.AcceptChanges()
            Me.cbTipoCompra.Properties.DataSource = TBCenCosto

            ' A Tipo_compra of 0 means no preselection, and the combo stays empty.
            If Not Tipo_compra = 0 Then
                cbTipoCompra.EditValue = Tipo_compra
            End If


            ' The columns are added to the existing TBCentroCosto, so running Inicio twice on the
            ' same table would fail on duplicate column names.
            TBCentroCosto.Columns.Add("centro_costo", GetType(String))
            TBCentroCosto.Columns.Add("porcentaje", GetType(Decimal))
            TBCentroCosto.Columns.Add("importe", GetType(Decimal))
            TBCentroCosto.Columns.Add("descripcion", GetType(String))
            TBCentroCosto.Columns.Add("peso", GetType(Decimal))
            TBCentroCosto.AcceptChanges()

            GridControl1.DataSource = TBCentroCosto

            ' A CentroCosto with rows replaces TBCentroCosto and is bound to the grid. An empty
            ' one is still bound to the grid, but TBCentroCosto keeps the locally built table.
            If Not IsNothing(CentroCosto) Then
                If CentroCosto.Rows.Count > 0 Then
                    TBCentroCosto = CentroCosto
                End If
                GridControl1.DataSource = CentroCosto
            End If

            If Not (Cuenta_contable = "") Then
                cboPlanCuentas.Codigo = Cuenta_contable
            End If
            ' Valida_acuerdo is reset to False every time the form initialises.
            Valida_acuerdo = False
            ' personaliza runs after parametros, so its visibility settings win. For example,
            ' credential 38 hides the purchase type even when the setting shows it.
            Me.parametros()
            personaliza()

        Catch ex As Exception
            ' Any exception stops the remaining setup, including parametros and personaliza, and
            ' shows only an alert.
            AlertControl1.Show(Me, _
                               "Error", _
                               "Comuniquese con el Departamento de Soporte Tecnico del Sistema", _
                               ex.Message, _
                               My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' TBCC rows are appended, not merged, so each call adds another copy of them. AcceptChanges
    ''' then marks the new rows as unchanged.
    ''' </summary>
    Public Sub ActualizarCentroCosto()
        If Not IsNothing(TBCC) Then
            Dim rowsCC As DataRowCollection = TBCC.Rows
            For Each row In rowsCC

                Dim newRowCC As DataRow = TBCentroCosto.NewRow
                CopiarRow(row, newRowCC)
                TBCentroCosto.Rows.Add(newRowCC)
            Next
            TBCentroCosto.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Whatever the source row's width, only centro_costo, descripcion and peso are copied.
    ''' Porcentaje and importe stay unset, and the source must have CENTRO_COSTO, DESCRIPCION and
    ''' PESO columns.
    ''' </summary>
    Public Sub CopiarRow(ByVal selectedRow As DataRow, ByVal newRow As DataRow)
        If selectedRow.ItemArray.Length > 5 Then
            newRow("centro_costo") = selectedRow("CENTRO_COSTO")
            newRow("descripcion") = selectedRow("DESCRIPCION")
            newRow("peso") = selectedRow("PESO")
        Else

            newRow("centro_costo") = selectedRow("CENTRO_COSTO")
            newRow("descripcion") = selectedRow("DESCRIPCION")
            newRow("peso") = selectedRow("PESO")


        End If

    End Sub

    Public Sub parametros()
        ' A missing setting reads as Nothing, which VB does not treat as equal to "S", so the
        ' controls stay hidden.
        If System.Configuration.ConfigurationManager.AppSettings("flag_cuentacontableoc") = "S" Then
            cbTipoCompra.Visible = True
            lblTipoCompra.Visible = True
        Else
            cbTipoCompra.Visible = False
            lblTipoCompra.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings("flag_partidaOC") = "S" Then

            lblPartida.Visible = True
            cboPartida.Visible = True
            ' The filter keeps expense partidas ('E') that no other partida names as parent, which
            ' means leaf partidas only. When flag_partida_obra is non-empty, it also matches
            ' flag_obra, with single quotes doubled. For example, "S" adds " a.flag_obra='S' AND
            ' ".
            cboPartida.Filtro = "a.ingreso_egreso='E' and  " & IIf(flag_partida_obra = "", "", " a.flag_obra='" & Replace(flag_partida_obra, "'", "''") & "' AND ") & "  (SELECT COUNT(partida_padre) FROM m_partidas WHERE partida_padre=a.partida)=0"
        Else
            lblPartida.Visible = False
            cboPartida.Visible = False

        End If

    End Sub

    Public Sub personaliza()

        ' Credentials not listed here, and 15, 2 and 140, leave the layout as Inicio and
        ' parametros set it.
        Select Case General.CredencialSistema

            Case 38
                habilitaCC(True)
                lblCentroCosto.Visible = True
                cboPlanCuentas.Visible = True
                ' Credential 38 limits the account picker to six-character accounts and reassigns
                ' Cuenta_contable even when it is empty.
                cboPlanCuentas.Filtro = "len(b.cuenta)=6"
                cboPlanCuentas.Codigo = Cuenta_contable
                colCars.Caption = "Cod. Cars"
                btnDistribucion.Visible = True
                lblTipoCompra.Visible = False
                cbTipoCompra.Visible = False
                colCuentaActivo.Visible = False
                colCuentaCosto.Visible = False
                colCuentaGasto.Visible = False

            Case 111
                habilitaCC(False)
                colCantidad.Visible = False
                ckAcuerdos.Visible = False
                colCars.Visible = False
                colMoneda.Visible = False
                colCantidad.Visible = False
                colMoneda.Visible = False
                colImporte.Visible = False
                colDescuento.Visible = False
                colAcuerdo.Visible = False
                colStock.Visible = False
                txtEntrega.Visible = False

            ' Only credential 130 shows the machinery column and loads its list.
            Case 130
                colMaquinaria.Visible = True
                cboMaquinaria.DataSource = ConsumoMaquinaria_BL.cbMaquinarias()

            Case 15, 2
                Exit Select

            Case 140

        End Select


    End Sub


    Public Sub Cargar_Linea()
        Try
            ' The line list depends on the current category's EditValue, so it is empty until a
            ' category is chosen.
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
        Catch ex As Exception
            AlertControl1.Show(Me, _
                               "Error", _
                               "Comuniquese con el Departamento de Soporte Tecnico del Sistema", _
                               ex.Message, _
                               My.Resources.problema)
        End Try
    End Sub


End Class
