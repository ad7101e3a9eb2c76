' Lets the user search active, non-parent products and mark the rows to request, while keeping
' request-header values (category, line, cost centres, account, purchase type) that a caller
' passes in through the properties. Load runs Inicio, which colours the grid from the status
' table, builds the cost-centre and purchase-type tables, applies layout per credential and config
' flags, then selects the category and line. A search flows through Actualizar, which copies
' filter controls into shared fields and starts BackgroundWorker1. Its DoWork runs
' Actualizar_Inicio to fill TB and set Msje_Error, and its completion runs Actualizar_Fin on the
' UI thread to bind TB and merge quantities from TBExcel. Closing while the worker is busy first
' asks whether to cancel.
Imports System.Configuration
Imports DevExpress.XtraNavBar
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns

Partial Public Class SolicitudProducto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only a Yes answer lets the form close, after requesting cancellation; No and Cancel both set
    ''' e.Cancel and keep the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag is set to "0" before closing, so any code that reads Tag after the form closes sees
        ' the exit-button value.
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    ''' <summary>
    ''' Ticking "ok" commits the tick at once and resets cantidad to 1, so a freshly ticked row
    ''' starts at one unit. Any edit to cantidad ticks "ok", so a row with a typed quantity is
    ''' selected. UpdateCurrentRow pushes both changes to the bound row.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        If e.Column.FieldName = "ok" Then
            GridView1.SetFocusedValue(e.Value)
            GridView1.SetFocusedRowCellValue("cantidad", 1)
            GridView1.UpdateCurrentRow()
        ElseIf e.Column.FieldName = "cantidad" Then
            GridView1.SetFocusedRowCellValue("ok", True)
            GridView1.UpdateCurrentRow()
        End If
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so Actualizar_Inicio only sets fields and never touches controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    ''' <summary>
    ''' Runs back on the UI thread, which is why the grid binding and alerts live in Actualizar_Fin.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub cbCategoria_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub
    ''' <summary>
    ''' This handler and the next have no Handles clause, so nothing in this file wires them to a
    ''' button.
    ''' </summary>
    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Nuevo()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Auditoria()
    End Sub

    ''' <summary>
    ''' These properties wrap private fields. Inicio reads Idlinea, Idcategoria, Tipo_compra,
    ''' CentroCosto and Cuenta_contable, so a caller must set them before the form loads.
    ''' </summary>
    Public Property Idlinea As Integer
        Get
            Return _idlinea
        End Get
        Set(ByVal value As Integer)
            _idlinea = value
        End Set
    End Property
    Public Property Idcategoria As Integer
        Get
            Return _idcategoria
        End Get
        Set(ByVal value As Integer)
            _idcategoria = value
        End Set
    End Property
    Public Property Tipo_compra As Integer
        Get
            Return _tipo_compra
        End Get
        Set(ByVal value As Integer)
            _tipo_compra = value
        End Set
    End Property
    Public Property CentroCosto As DataTable
        Get
            Return _centroCosto
        End Get
        Set(ByVal value As DataTable)
            _centroCosto = value
        End Set
    End Property
    Public Property Cuenta_contable As String
        Get
            Return _cuenta_contable
        End Get
        Set(ByVal value As String)
            _cuenta_contable = value
        End Set
    End Property
    Public Property Centro_costo As String
        Get
            Return _centro_costo
        End Get
        Set(ByVal value As String)
            _centro_costo = value
        End Set
    End Property
    Public Property Codigo_almacen As String
        Get
            Return _codigo_almacen
        End Get
        Set(ByVal value As String)
            _codigo_almacen = value
        End Set
    End Property
    Public Property Fecha_entrega As String
        Get
            Return _fecha_entrega
        End Get
        Set(ByVal value As String)
            _fecha_entrega = value
        End Set
    End Property
    Public Property FilasCC As DataRow()
        Get
            Return _filasCC
        End Get
        Set(ByVal value As DataRow())
            _filasCC = value
        End Set
    End Property
    Public Property Filtro_busqueda As String
        Get
            Return _filtro_busqueda
        End Get
        Set(ByVal value As String)
            _filtro_busqueda = value
        End Set
    End Property
    Public Property Flag_Partida As Boolean
        Get
            Return _Flag_Partida
        End Get
        Set(ByVal value As Boolean)
            _Flag_Partida = value
        End Set
    End Property
    Public Property Codigo_moneda As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property
    Public Property Filas As DataRow()
        Get
            Return _Filas
        End Get
        Set(ByVal value As DataRow())
            _Filas = value
        End Set
    End Property
    Public Property Partida As String
        Get
            Return _Partida
        End Get
        Set(ByVal value As String)
            _Partida = value
        End Set
    End Property
    Public Property IdProveedor As Integer
        Get
            Return _idProveedor
        End Get
        Set(ByVal value As Integer)
            _idProveedor = value
        End Set
    End Property

    Public Sub Inicio()

        Try

            If ConfigurationManager.AppSettings("flag_cuentacontablesc") = "S" Then
                cbTipoCompra.Visible = True
                lblTipoCompra.Visible = True
            End If

            ' Requires TB_Estados to hold rows for states 01 and 02 and the grid to have two
            ' format conditions. A missing row makes row_estado(0) throw, and the Catch below
            ' reports it. id_color is read as an ARGB integer.
            Dim row_estado() As DataRow = TB_Estados.Select("codigo_estado='01'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(row_estado(0)("id_color"))
            row_estado = TB_Estados.Select("codigo_estado='02'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(row_estado(0)("id_color"))

            cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")
            cboAlmacen.Focus()

            ' The columns are added to the existing TBCentroCosto, so a second Inicio on the same
            ' table would throw on the duplicate names.
            TBCentroCosto.Columns.Add("centro_costo", GetType(System.String))
            TBCentroCosto.Columns.Add("porcentaje", GetType(System.Decimal))
            TBCentroCosto.Columns.Add("importe", GetType(System.Decimal))
            TBCentroCosto.Columns.Add("descripcion", GetType(System.String))
            TBCentroCosto.Columns.Add("peso", GetType(System.Decimal))

            TBCentroCosto.AcceptChanges()

            GridControl1.DataSource = TBCentroCosto

            ' A non-empty CentroCosto replaces the local table. A non-null but empty one is bound
            ' only until the rebinding after parametros.
            If Not IsNothing(CentroCosto) Then
                If CentroCosto.Rows.Count > 0 Then
                    TBCentroCosto = CentroCosto
                End If
                GridControl1.DataSource = CentroCosto
            End If


            If Not Cuenta_contable = "" Then
                cboPlanCuentas.Codigo = Cuenta_contable
            End If

            ' Each purchase-type enum member becomes a row holding its numeric value and its name,
            ' uppercased with underscores turned into spaces; a member named Ab_Cd shows as "AB
            ' CD".
            Dim tb_tipos_compra = New DataTable
            Dim row_array = System.Enum.GetValues(GetType(TelviZo.BusinessEntities.Definiciones.eTipoCompra))
            Dim row_estados As DataRow
            tb_tipos_compra.Columns.Add("idtipocompra", GetType(System.Int32))
            tb_tipos_compra.Columns.Add("tipo_compra", GetType(System.String))
            tb_tipos_compra.AcceptChanges()
            For Each estado In row_array
                row_estados = tb_tipos_compra.NewRow
                row_estados("tipo_compra") = Replace(estado.ToString.ToUpper, "_", " ")
                row_estados("idtipocompra") = estado
                tb_tipos_compra.Rows.Add(row_estados)
            Next
            tb_tipos_compra.AcceptChanges()
            cbTipoCompra.Properties.DataSource = tb_tipos_compra

            ' Zero means no purchase type was passed, so the combo keeps no selection.
            If Not Tipo_compra = 0 Then
                cbTipoCompra.EditValue = Tipo_compra
            End If


            ' personalizar runs after the flag check above, so for synevik it hides the
            ' purchase-type controls even when flag_cuentacontablesc is "S".
            personalizar()

            parametros()

            ' Rebinds to TBCentroCosto, which by now is either the table built above or the
            ' caller's non-empty CentroCosto.
            TBCentroCosto.AcceptChanges()
            GridControl1.DataSource = TBCentroCosto

            ' Setting the category raises EditValueChanged, which reloads the line list through
            ' Cargar_Linea before the line value is assigned.
            cbCategoria.EditValue = Idcategoria
            cbLinea.EditValue = Idlinea

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub parametros()

        ' Any value other than "S", including a missing key, hides the partida controls.
        If ConfigurationManager.AppSettings("flag_partidaSC") = "S" Then
            lblPartida.Visible = True
            cboPartida.Visible = True
        Else
            lblPartida.Visible = False
            cboPartida.Visible = False
        End If

    End Sub


    Public Sub personalizar()

        Select Case CredencialSistema
            Case eCredencial.synevik
                colCars.Visible = True
                colCodigoCompra.Visible = True
                lblCentroCosto.Visible = True
                cboPlanCuentas.Visible = True
                ' Restricts the account picker to accounts whose code is six characters long.
                cboPlanCuentas.Filtro = "len(b.cuenta)=6"
                cboPlanCuentas.Codigo = Cuenta_contable
                colCars.Caption = "Cod. Cars"
                btnDistribucion.Visible = True
                lblTipoCompra.Visible = False
                cbTipoCompra.Visible = False
                colCuentaActivo.Visible = False
                colCuentaCosto.Visible = False
                colCuentaGasto.Visible = False
            Case eCredencial.eldania, eCredencial.belrorel
                colCars.Visible = False
                colCars.Caption = "Codigo Alterno"
                colCodigoCompra.Visible = False
            Case eCredencial.Syrator_Inventarios_Obras
                colCars.Visible = False
                colCars.Caption = "Codigo Alterno"
                colCodigoCompra.Visible = False
                ' Limits partidas to codes starting with 2.3 or 2.4 that are not the parent of any
                ' partida. A null status counts as active ('01') in that subquery.
                cboPartida.Filtro = " a.partida like '2.[3-4]%' and partida not in (select isnull(partida_padre,'') from m_partidas where isnull(codigo_estado,'01')='01') "
            Case eCredencial.beltarex
                ' Proposes a delivery date three days from now.
                deEntrega.EditValue = Now.AddDays(3)
            Case Else
                colCodigoCompra.Visible = False
        End Select

    End Sub

    Public Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(CStr(cbCategoria.EditValue), False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        ' Only one query may run at a time; a second click while busy just shows an alert.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else

            If cbCategoria.EditValue = Nothing Then
                Codigo_Categoria = ""
            Else
                Codigo_Categoria = CStr(cbCategoria.EditValue)
            End If

            If cbLinea.EditValue = Nothing Then
                Codigo_Linea = ""
            Else
                Codigo_Linea = CStr(cbLinea.EditValue)
            End If

            ' TipoBusqueda is chosen only when filter text exists. With no text, or a rgFiltro
            ' index outside 0 to 3, it keeps its previous value.
            If txtFlitro.EditValue = Nothing Then
                Filtro = ""
            Else
                Filtro = CStr(txtFlitro.EditValue)

                If rgFiltro.SelectedIndex = 0 Then
                    TipoBusqueda = Definiciones.eTipoBusqueda.Codigo
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    TipoBusqueda = Definiciones.eTipoBusqueda.Descripcion
                ElseIf rgFiltro.SelectedIndex = 2 Then
                    TipoBusqueda = Definiciones.eTipoBusqueda.Presentacion_Venta
                ElseIf rgFiltro.SelectedIndex = 3 Then
                    TipoBusqueda = Definiciones.eTipoBusqueda.codigo_alterno
                End If
            End If


            ' Shows the progress item and disables searching until Actualizar_Fin restores both.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnBuscar.Enabled = False

            BackgroundWorker1.RunWorkerAsync()

        End If
    End Sub
    Public Sub Actualizar_Inicio()

        ' Cleared before each run, so Actualizar_Fin sees an error only from this run.
        Msje_Error = ""

        Try

            ' filtro_general is cleared only after an Excel merge, so each further search appends
            ' the same active, non-parent clause again. On a second search with an empty start,
            ' the clause appears twice. That is redundant but gives the same result.
            If filtro_general = "" Then
                filtro_general = " a.codigo_estado='01' and isnull(a.flag_padre,'N')='N' "
            Else
                filtro_general = filtro_general & " and a.codigo_estado='01' and isnull(a.flag_padre,'N')='N' "
            End If

            TB = TelviZo.BusinessLogic.Producto_BL.Listar_Todos3(Filtro, TipoBusqueda, Codigo_Categoria, Codigo_Linea, filtro_general, 0)

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnBuscar.Enabled = True
        ' On error TB is not bound, so the grid keeps showing the previous results.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else

            Me.GridControl2.DataSource = TB

            ' Imported rows are matched to the results by codigo_producto. Each match copies
            ' cantidad, puts precio_unitario into importe and ticks "ok". If several Excel rows
            ' share a code, the last one read wins.
            If Not IsNothing(TBExcel) Then
                If TBExcel.Rows.Count > 0 Then

                    Dim arrayFilas As DataRow()
                    Dim rowExcel As DataRow

                    For Each rowBase As DataRow In TB.Rows
                        arrayFilas = TBExcel.Select("codigo_producto='" & rowBase("codigo_producto") & "'")

                        For i = 0 To arrayFilas.Length - 1
                            rowExcel = arrayFilas(i)
                            rowBase("cantidad") = rowExcel("cantidad")
                            rowBase("importe") = rowExcel("precio_unitario")
                            rowBase("ok") = True
                        Next

                    Next

                    ' AcceptChanges makes the merged values the rows' baseline. TBExcel and
                    ' filtro_general are then emptied, so the import is applied to a single search
                    ' only.
                    TB.AcceptChanges()
                    filtro_general = ""
                    TBExcel.Clear()

                End If
            End If

            ' Column widths are refitted after binding, because the new data can change the needed
            ' widths.
            GridView1.BestFitColumns()
        End If
    End Sub
End Class
