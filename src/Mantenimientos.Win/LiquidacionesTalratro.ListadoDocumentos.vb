' Lists the settlement documents of one distribution order picked for a seller, and adapts its
' columns, buttons and data source to the document code in Codigo_documento. Codigo_documento and
' Titulo must be set before the form loads, because the Load handler runs inicio to apply them.
' Picking a seller sets the filter of the order combo. Picking an order enables or disables
' approval and calls actualizar, which fills the shared table TB and binds it to the grid. The
' document button and editar then open the editor that matches the same code, seeded from the
' chosen order, TB or the focused grid row.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class LiquidacionesTalratro
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Idvoucher() As Int32
        Get
            Return _idvoucher
        End Get
        Set(ByVal value As Int32)
            _idvoucher = value
        End Set
    End Property

    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property
    Public Property Titulo() As String
        Get
            Return _titulo
        End Get
        Set(ByVal value As String)
            _titulo = value
        End Set
    End Property

    ''' <summary>
    ''' Applies title and visibility rules once per load. For "001" the approve button, the second
    ''' tab and both print buttons are shown. For "007" the code never sets approval to Always, so
    ''' it keeps its designer state, and the payment column is hidden. For any other code approval
    ''' is first set to Always and then to Never, so it ends hidden.
    ''' </summary>
    Public Sub inicio()

        Me.Text = Titulo
        lblTitulo.Text = Titulo
        If Codigo_documento <> "007" Then
            btnAprobar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If
        Select Case Codigo_documento
            Case "001"
                XtraTabPage2.PageVisible = True
                btnImprimirLiquidacion.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnImprirmir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Case "007"
                colFormaPago.Visible = False

            Case Else
                colFormaPago.Visible = False
                btnImprimirLiquidacion.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnAprobar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End Select

    End Sub
    Private Sub Liquidacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.inicio()
    End Sub
    Private Sub btnDocumento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocumento.ItemClick
        ' Only the first tab creates documents. The second tab branch does nothing.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' Both the seller and the order must be chosen before any editor opens. A Nothing code
            ' fails this test.
            If cboVendedores.Codigo = Nothing Or cboOrdenDistribucion.Codigo = Nothing Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar un Vendedor y una OD.", "", My.Resources.problema)
                Exit Sub
            End If
            Select Case Codigo_documento
                Case "001"
                    Dim f As New Tran_Documento_Venta_Edit
                    With f
                        .Id_Registro = 0
                        .MdiParent = Me.MdiParent
                        .Idvendedor = cboVendedores.Codigo
                        .IdordenDistribucion = cboOrdenDistribucion.Codigo
                        .FlagMueveInventarios = "N"
                        .padre = Me
                        ' Each row of TB overwrites the two values, so the editor gets the
                        ' document code and series of the last row. An empty TB leaves them unset.
                        For Each fila As DataRow In TB.Rows
                            .Codigo_documento = fila.Item("codigo_documento")
                            .Numero_serie = fila.Item("numero_serie")

                        Next
                        If .Visible = True Then
                            .Focus()
                        Else
                            .Show()
                        End If
                    End With
                ' Code "040" opens a return form fixed to document "040" and tied to the chosen
                ' order. Every code other than "001" and "040" opens ComodatoEdit.
                Case "040"
                    Dim f As New ParteEdit
                    With f
                        .MdiParent = Me.MdiParent
                        .Codigo_Documento = "040"
                        .DevolucionEnvases = True
                        .IdOrdenDistribucion = cboOrdenDistribucion.Codigo
                        If .Visible = True Then
                            .Focus()
                        Else
                            .Show()
                        End If
                    End With
                Case Else
                    Dim f As New ComodatoEdit

                    With f
                        .MdiParent = Me.MdiParent

                        .IdOrdenDistribucion = cboOrdenDistribucion.Codigo
                        If .Visible = True Then
                            .Focus()
                        Else
                            .Show()
                        End If
                    End With
            End Select
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then

        End If
    End Sub
    Private Sub cboVendedores_Actualizado(ByVal Valor As String) Handles cboVendedores.Actualizado

        ' Builds the SQL filter text for the order combo from the seller code, after Val and CLng.
        ' For seller "12" and a code other than "007", the filter becomes "a.idvendedor=12 and
        ' a.codigo_estado='06'".
        If Val(cboVendedores.Codigo) <> 0 Or cboVendedores.Codigo <> Nothing Then
            Select Case Codigo_documento
                ' For "007" the combo is not cleared, and it offers the seller's orders whose
                ' flag_logistica is null or 'N'.
                Case "007"
                    cboOrdenDistribucion.Filtro = "a.idvendedor=" & CLng(Val(cboVendedores.Codigo)) & " and isnull(a.flag_logistica,'N')='N'"
                Case Else
                    cboOrdenDistribucion.Limpiar()

                    cboOrdenDistribucion.Filtro = "a.idvendedor=" & CLng(Val(cboVendedores.Codigo)) & " and a.codigo_estado='06'"
            End Select

        End If
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Me.actualizar()
    End Sub
    Private Sub cboOrdenDistribucion_Actualizado(ByVal Valor As String) Handles cboOrdenDistribucion.Actualizado
        If cboOrdenDistribucion.Codigo <> Nothing Then
            ' Reads flag_tesoreria from the first row of the combo's table, with DBNull treated as
            ' "N". A value of "S" disables approval, and any other value enables it.
            If IIf(IsDBNull(cboOrdenDistribucion.Tabla.Rows(0).Item("flag_tesoreria")) = True, "N", cboOrdenDistribucion.Tabla.Rows(0).Item("flag_tesoreria")) = "S" Then
                btnAprobar.Enabled = False

            Else
                btnAprobar.Enabled = True
            End If

            Me.actualizar()
        End If
    End Sub
    Public Sub actualizar()
        Try
            ' Only the "001" branch uses this filter. For order "35" it reads "
            ' a.iddistribucion=35". The other branches pass the order code directly.
            filtro = " a.iddistribucion=" & CLng(Val(cboOrdenDistribucion.Codigo))
            Select Case Codigo_documento

                Case "001"
                    TB = Documento_Transaccion_BL.liquidacionVentas(filtro)
                    colMovAlmacen.Visible = False
                Case "040"
                    TB = Kardex_BL.liquidacionDevoluciones(Me.cboOrdenDistribucion.Codigo)
                    ' The shared document-number column is rebound to the field name that each
                    ' data source returns.
                    colNroDoc.FieldName = "numero_documento"
                    colImporteSoles.Visible = False
                    colImporteDolares.Visible = False
                Case Else
                    TB = Comodato_BL.liquidacionComodato(Me.cboOrdenDistribucion.Codigo)
                    colNroDoc.FieldName = "documento"
                    colImporteSoles.Visible = False
                    colImporteDolares.Visible = False
                    colMovAlmacen.Visible = False
                    colCantidad.Visible = False
                    colMoneda.Visible = False

            End Select
            ' The first format condition of the grid takes its back color from the id_color of
            ' status "05" in the cached status table. If no such row exists, First throws, and the
            ' error shows in the catch alert.
            Dim colores() As DataRow = General.TB_Estados.Select("codigo_estado='" & "05" & "'")
            Me.GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(colores.First.Item("id_color")))

            GridControl1.DataSource = TB
            Me.GridView1.BestFitColumns()


        Catch ex As Exception
            ' Any failure while loading, binding or coloring is reported in an alert with the
            ' exception message, and the grid keeps its previous data source.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Me.anular()
    End Sub

    Private Sub btnExpotar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            Me.exportar(1)
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Me.exportar(2)
        End If

    End Sub
    ''' <summary>
    ''' Tab 1 exports the document grid and any other value exports the collection grid. The file
    ''' path is the name of a new temp file with a suffix added, so a fresh path is used on each
    ''' export. Process.Start then opens it with the program tied to .xls files.
    ''' </summary>
    Public Sub exportar(ByVal tab As Integer)
        Dim fichero As String 'Almacenará la ruta donde guardaremos el excel
        If tab = 1 Then
            fichero = My.Computer.FileSystem.GetTempFileName() & "_Doc_Venta.xls"
            GridView1.ExportToXls(fichero)
        Else
            fichero = My.Computer.FileSystem.GetTempFileName() & "_Doc_Venta_credito.xls"
            gvCobranza.ExportToXls(fichero)
        End If

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(fichero)
    End Sub
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.editar()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Me.editar()
    End Sub
    ''' <summary>
    ''' Reads the iddocumento of the focused row on the active tab into id. An id of zero or less,
    ''' including the default when neither tab matches, opens nothing. f is late-bound Object, so
    ''' the property names for each editor are resolved at run time.
    ''' </summary>
    Public Sub editar()
        Dim id As Int32 = 0
        Dim f As Object
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            id = GridView1.GetFocusedRowCellValue("iddocumento")
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            id = gvCobranza.GetFocusedRowCellValue("iddocumento")
        End If

        If id > 0 Then
            Select Case Codigo_documento

                ' The sales editor is opened without moving inventory and gets the security value
                ' cobranzaSW.
                Case "001"
                    f = New Tran_Documento_Venta_Edit
                    f.id_registro = id
                    f.flagMueveInventarios = "N"
                    f.mdiparent = Me.MdiParent
                    f.seguridad = cobranzaSW
                Case "040"
                    f = New ParteEdit
                    f.IdRegistro = id
                    f.mdiparent = Me.MdiParent
                Case Else
                    f = New ComodatoEdit
                    f.mdiparent = Me.MdiParent
                    f.idcomodato = id
                    f.idcomodato()
            End Select
            f.Show()
        End If
    End Sub

End Class
