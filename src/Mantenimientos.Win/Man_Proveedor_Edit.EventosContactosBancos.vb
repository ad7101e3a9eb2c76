' Routes the supplier edit form's events to its workflow routines. On load the record id is taken
' from Tag before Inicio runs. The natural and juridical person buttons are kept opposite to each
' other, and each change sets Flag_PNatural and reloads through Cargar_Tipo_Persona. The contacts
' grid and the bank accounts grid share one Editar flag that controls in-cell editing. The flag is
' cleared whenever the focused row changes and is set by the Editar button or by adding a row.
' Toolbar actions go to whichever grid's tab page is selected. Editar must be set before
' ShowEditor is called, or the ShowingEditor handler cancels the editor.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraLayout

Partial Public Class Man_Proveedor_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Foco_contactos() As Boolean
        Get
            Return _foco_contactos
        End Get
        Set(ByVal value As Boolean)
            _foco_contactos = value
        End Set
    End Property

    ''' <summary>
    ''' The Shown handler treats zero as a new record. Load overwrites the backing field when Tag
    ''' holds a value, so in that case a value set before Load is lost.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    Public Property Persona_Natural() As Boolean
        Get
            Return _Persona_Natural
        End Get
        Set(ByVal value As Boolean)
            _Persona_Natural = value
        End Set
    End Property

    Private Sub Man_Cliente_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When Tag holds a value it becomes the record id, and CInt throws if that value is not
        ' convertible. Inicio runs afterwards so it sees the final id.
        If Not IsNothing(Tag) Then
            _Id_Registro = CInt(Tag)
        End If
        Inicio()
    End Sub

    Private Sub Man_Cliente_Edit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Only for a new record: Buscar_NroDoc is lowered just while focus moves to txtNroDoc and
        ' is raised again right after, so later focus changes run with it set.
        If _Id_Registro = 0 Then
            Buscar_NroDoc = False
            txtNroDoc.Focus()
            Buscar_NroDoc = True
        End If
    End Sub

#Region " TipoPersona "
    Private Sub btnPerNatural_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerNatural.CheckedChanged
        ' Setting the other button's Checked may raise that button's handler. Tracing a click on
        ' natural: juridical becomes False, its handler finds natural already True and sets "S",
        ' then control returns here and sets "S" again. Cargar_Tipo_Persona can therefore run
        ' twice for one click.
        If btnPerNatural.Checked = True Then
            btnPerJuridica.Checked = False
            Flag_PNatural = "S"
            Cargar_Tipo_Persona()
        Else
            btnPerJuridica.Checked = True
            Flag_PNatural = "N"
            Cargar_Tipo_Persona()
        End If
    End Sub

    Private Sub btnPerJuridica_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerJuridica.CheckedChanged
        If btnPerJuridica.Checked = True Then
            btnPerNatural.Checked = False
            Flag_PNatural = "N"
            Cargar_Tipo_Persona()
        Else
            btnPerNatural.Checked = True
            Flag_PNatural = "S"
            Cargar_Tipo_Persona()
        End If
    End Sub

    Private Sub txtNroDoc_LostFocus(sender As Object, e As EventArgs) Handles txtNroDoc.LostFocus
        ' The lookup runs every time the document number box loses focus, whether or not the text
        ' changed.
        Buscar_Nro_Doc()
    End Sub

#End Region

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub rgExtranjero_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgExtranjero.SelectedIndexChanged
        Extranjero()
    End Sub

#Region " Contacto "
    Private Sub GridView1_ShowingEditor(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles GridView1.ShowingEditor
        ' Cells open for editing only while Editar is True. Otherwise the editor is cancelled and
        ' the grid stays read-only.
        If Editar = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, _
        ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) _
        Handles GridView1.FocusedRowChanged
        ' Moving to another row locks editing again, so each row must be unlocked on its own.
        ' BestFitColumns then resizes the columns to fit their content.
        Editar = False
        GridView1.BestFitColumns()
    End Sub

    Private Sub GridView1_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView1.InitNewRow
        ' Sequence is the view's RowCount at this moment plus one. For example, a count of 3 gives
        ' 4.
        GridView1.SetRowCellValue(e.RowHandle, "secuencia", GridView1.RowCount + 1)
        ' Text columns are filled with empty strings rather than left null, and the status
        ' defaults to "01" and the purchasing flag to "N".
        GridView1.SetRowCellValue(e.RowHandle, "contacto", "")
        GridView1.SetRowCellValue(e.RowHandle, "cargo", "")
        GridView1.SetRowCellValue(e.RowHandle, "codigo_estado", "01")
        GridView1.SetRowCellValue(e.RowHandle, "email1", "")
        GridView1.SetRowCellValue(e.RowHandle, "email2", "")
        GridView1.SetRowCellValue(e.RowHandle, "telefono", "")
        GridView1.SetRowCellValue(e.RowHandle, "celular", "")
        GridView1.SetRowCellValue(e.RowHandle, "telefono2", "")
        GridView1.SetRowCellValue(e.RowHandle, "direccion", "")
        GridView1.SetRowCellValue(e.RowHandle, "nextel", "")
        GridView1.SetRowCellValue(e.RowHandle, "flag_compras", "N")

        ' Editing is unlocked before ShowEditor is called. If the order is reversed, ShowingEditor
        ' cancels the editor and the new row cannot be typed into.
        Editar = True
        GridView1.ShowEditor()
    End Sub
#End Region

#Region " Bancos "
    Private Sub GridView2_ShowingEditor(sender As Object, e As ComponentModel.CancelEventArgs) Handles gvBancos.ShowingEditor
        If Editar = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvBancos.FocusedRowChanged
        Editar = False
        gvBancos.BestFitColumns()
    End Sub

    Private Sub GridView2_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles gvBancos.InitNewRow
        ' Same numbering rule as the contacts grid. Currency and status default to "01", account
        ' type to "C", and every flag to "N".
        gvBancos.SetRowCellValue(e.RowHandle, "secuencia", gvBancos.RowCount + 1)
        gvBancos.SetRowCellValue(e.RowHandle, "codigo_banco", "")
        gvBancos.SetRowCellValue(e.RowHandle, "codigo_moneda", "01")
        gvBancos.SetRowCellValue(e.RowHandle, "codigo_estado", "01")
        gvBancos.SetRowCellValue(e.RowHandle, "numero_cuenta", "")
        gvBancos.SetRowCellValue(e.RowHandle, "flag_detraccion", "N")
        gvBancos.SetRowCellValue(e.RowHandle, "tipo_cuenta", "C")
        gvBancos.SetRowCellValue(e.RowHandle, "flag_compras", "N")
        gvBancos.SetRowCellValue(e.RowHandle, "flag_cts", "N")
        gvBancos.SetRowCellValue(e.RowHandle, "flag_proveedores", "N")
        gvBancos.SetRowCellValue(e.RowHandle, "cci", "")
        ' Editar must be True before ShowEditor is called, for the same reason as in the contacts
        ' grid.
        Editar = True
        gvBancos.ShowEditor()
    End Sub
#End Region

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

#Region "Tab Contactos"

    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' The first tab page has no grid, so the grid toolbar actions are disabled there. They are
        ' enabled on any other page.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnEliminar.Enabled = False
            btnExportar.Enabled = False
        Else
            btnNuevo.Enabled = True
            btnEditar.Enabled = True
            btnEliminar.Enabled = True
            btnExportar.Enabled = True
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        ' The action depends on the selected page: page 2 removes a contact, page 3 removes a bank
        ' account, and any other page does nothing.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Eliminar_Contacto()
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage3 Then
            Eliminar_Cuenta()
        End If
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' Unlocks editing for the visible grid and opens the editor on its focused cell. The
        ' editor stays available until the focused row changes.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Editar = True
            GridView1.ShowEditor()
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage3 Then
            Editar = True
            gvBancos.ShowEditor()
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            ' AddNewRow raises the matching InitNewRow handler, which fills in the defaults and
            ' opens the editor.
            GridView1.AddNewRow()
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage3 Then
            gvBancos.AddNewRow()
        End If
    End Sub
#End Region

    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            ' Any exception is shown to the user through AlertControl1 with its message and is not
            ' rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

End Class
