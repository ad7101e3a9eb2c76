' Edits a preferential discount record together with its per-brand discount percentages. On load,
' inicio fills the brand lookup and, depending on Id, either starts a blank record or loads the
' entity and its brand rows. fillForm then copies entity properties into controls whose Tag
' matches a property name. On save, preparar calls fillBE to copy control values back by the same
' Tag rule and rebuilds the brand list from the grid's table. guardar then creates or updates the
' record depending on Id, and the grid's DataTable is shared by the load, add, delete and save
' paths.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class DescuentosPreferencialesEdit

    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Entity shared by fillForm, fillBE and preparar; inicio replaces it with the loaded record
    ''' when editing an existing one.
    ''' </summary>
    Dim BE As DescuentosPreferenciales_BE = New DescuentosPreferenciales_BE
    ''' <summary>
    ''' Backs gcPrincipal; each row holds codigo_marca and porc_descuento and becomes one MarcasBE
    ''' entry in preparar.
    ''' </summary>
    Dim TB As DataTable = New DataTable
    Dim BL As DescuentosPreferenciales_BL = New DescuentosPreferenciales_BL
    ''' <summary>
    ''' Zero means a new record; any other value is the key inicio loads and decides between nuevo
    ''' and actualizar in guardar.
    ''' </summary>
    Private _id As Integer

    ' :: Propiedades :: '

    Public Property Id As Integer
        Set(ByVal value As Integer)
            _id = value
        End Set
        Get
            Return _id
        End Get
    End Property

    ' :: Metodos :: '

    Sub inicio()
        Try
            cboMarcas.DataSource = Marca_BL.Lista_CB(False, True)

            If Id = 0 Then
                ' New records start with chkActivo set to "01" and a brand table requested with
                ' key 0 instead of a record key.
                chkActivo.EditValue = "01"
                TB = BL.traerDesctosPorMarca(0)
            Else
                BE = BL.traerPorID(Id)
                TB = BL.traerDesctosPorMarca(Id)
                fillForm()

            End If

            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        Catch ex As Exception
            ' If any load step throws, the alert shows the message and the steps after it are
            ' skipped, so the grid may be left without a data source.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub fillForm()
        ' For each entity property, scans only the form's direct child controls and writes the
        ' value into the first one whose Tag equals the property name, so controls inside
        ' containers are not reached. Members are late bound, so tag, editvalue and codigo are
        ' resolved at run time.
        For Each property_info As System.Reflection.PropertyInfo In BE.GetType().GetProperties()

            For Each ctrl As Object In Me.Controls
                If TypeOf ctrl Is DevExpress.XtraEditors.CheckEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.LookUpEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.DateEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.SpinEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.TextEdit Then

                    If property_info.Name = ctrl.tag Then
                        ctrl.editvalue = property_info.GetValue(BE, Nothing)
                        Exit For
                    End If

                ElseIf TypeOf ctrl Is UC_Buscador_Nuevo Then

                    ' Search controls receive the value through codigo instead of EditValue.
                    If property_info.Name = ctrl.tag Then
                        ctrl.codigo = property_info.GetValue(BE, Nothing)
                        Exit For
                    End If

                End If

            Next ctrl

        Next property_info
    End Sub

    Sub fillBE()

        ' Reverse of fillForm, using the same Tag matching over direct child controls; SetValue
        ' throws if the editor's value does not fit the property type.
        For Each property_info As System.Reflection.PropertyInfo In BE.GetType().GetProperties()

            For Each ctrl As Object In Me.Controls
                If TypeOf ctrl Is DevExpress.XtraEditors.CheckEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.LookUpEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.DateEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.SpinEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.TextEdit Then

                    If property_info.Name = ctrl.tag Then
                        property_info.SetValue(BE, ctrl.editvalue, Nothing)
                        Exit For
                    End If

                End If

                If TypeOf ctrl Is UC_Buscador_Nuevo Then

                    If property_info.Name = ctrl.tag Then
                        ' Search control codes are converted with CInt, so a non-numeric codigo
                        ' raises an exception that guardar's Catch reports.
                        property_info.SetValue(BE, CInt(ctrl.codigo), Nothing)
                        Exit For
                    End If

                End If

            Next ctrl

        Next property_info
    End Sub

    Sub producto()

    End Sub

    Sub eliminar()

    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Function validar() As Boolean
        Return False
    End Function

    Sub guardar()
        Try
            ' A True result from validar cancels the save before anything is copied into BE.
            If validar() = True Then
                Exit Sub
            End If
            ' Must run before nuevo or actualizar so BE holds the current control values and brand
            ' list.
            preparar()

            If Id = 0 Then

                If BL.nuevo(BE) Then

                    Me.AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag "1" marks a successful save for whoever opened the form; it stays unset
                    ' on failure or exit.
                    Me.Tag = "1"
                    Me.Close()
                Else

                    Me.AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)

                End If

            Else

                If BL.actualizar(BE) Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Me.Close()
                Else

                    Me.AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)

                End If

            End If

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub preparar()
        fillBE()
        Dim item As DescuentosPreferenciales_BE.MarcasBE
        Dim lista As List(Of DescuentosPreferenciales_BE.MarcasBE) = New List(Of DescuentosPreferenciales_BE.MarcasBE)
        ' Every row in TB, including ones added with btnAgregar2, becomes a MarcasBE; BE.marcas is
        ' replaced rather than merged.
        For Each row As DataRow In TB.Rows
            item = New DescuentosPreferenciales_BE.MarcasBE
            item.codigo_marca = row("codigo_marca")
            item.porc_descuento = row("porc_descuento")

            lista.Add(item)
        Next

        BE.marcas = lista

    End Sub
    Sub validarUsuario()
        Try

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Call guardar()

    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles chkPorSucursales.CheckedChanged
        ' The grid is editable only while chkPorSucursales holds "S"; any other value disables it.
        If chkPorSucursales.EditValue = "S" Then
            gcPrincipal.Enabled = True
        Else
            gcPrincipal.Enabled = False
        End If

    End Sub

    Private Sub btnAgregar2_Click(sender As Object, e As EventArgs) Handles btnAgregar2.Click
        Dim row = TB.NewRow()
        row("porc_descuento") = 0.0
        TB.Rows.Add(row)
        ' AcceptChanges marks the new row Unchanged, so RowState cannot tell added rows apart
        ' later; preparar reads all rows regardless.
        TB.AcceptChanges()
        gcPrincipal.Update()


    End Sub

    Private Sub btnEliminar2_Click(sender As Object, e As EventArgs) Handles btnEliminar2.Click
        ' Proceeds only when the focused row has a non-null codigo_marca greater than zero, so a
        ' freshly added row without a brand cannot be deleted here.
        If Not IsDBNull(gvPrincipal.GetFocusedRowCellValue("codigo_marca")) AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_marca") > 0 Then
            If (MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes) Then
                Me.AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                gvPrincipal.DeleteSelectedRows()

                ' Committing removes the deleted rows from TB.Rows; without it preparar would read
                ' deleted rows and raise DeletedRowInaccessibleException.
                TB.AcceptChanges()
            End If
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub


End Class
