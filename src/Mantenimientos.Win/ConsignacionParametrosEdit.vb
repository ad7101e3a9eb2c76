' Edits one parameter record held in a ConsignacionParametros_BE, along with two child tables:
' brand rows in TBMarca and category rows in TBCategorias, linked by codigo_marca. On load, inicio
' binds the lookup combos and then either fetches tables for a new record (Id 0) or loads the
' record and its children and copies the entity into the controls through fillForm. The brand
' grid's focused row drives a filter on the category grid through FiltraCategoria, and each brand
' row's flag_marca decides whether its categories can be edited. Saving runs fillBE, then validar,
' then passes the entity and both tables to BL.nuevo or BL.actualizar depending on Id.
Imports DevExpress.Utils
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Public Class ConsignacionParametrosEdit

    ''' <summary>
    ''' Entity behind the header controls: replaced by the loaded one in inicio when Id is nonzero,
    ''' and overwritten by fillBE before every save.
    ''' </summary>
    Private BE As ConsignacionParametros_BE = New ConsignacionParametros_BE
    ''' <summary>
    ''' TBMarca and TBCategorias are the editable child tables sent to the business layer; the Temp
    ''' tables feed the combos, and validar also reads TBMarcaTemp to find a brand name that a brand
    ''' row lacks.
    ''' </summary>
    Dim TBCategorias, TBMarca, TBCategoriasTemp, TBMarcaTemp As New DataTable
    Dim BL As ConsignacionParametros_BL = New ConsignacionParametros_BL
    Private _id As Integer
    ''' <summary>
    ''' Zero means a new record; the add buttons stamp new child rows with this value as
    ''' idconsignacion_parametro, and validar only checks rows carrying it.
    ''' </summary>
    Public Property Id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            Me._id = value
        End Set
    End Property

    ''' <summary>
    ''' Must run before any handler touches the tables, since it creates TBMarca and TBCategorias;
    ''' the Load handler calls it.
    ''' </summary>
    Sub inicio()
        Try
            TBMarcaTemp = Marca_BL.Lista_CB(False, True)
            TBCategoriasTemp = FamiliaCategoria_BL.Lista_CB("flag_categoria_comercial='S'")

            cboMarcas.DataSource = TBMarcaTemp
            cboCategoria.DataSource = TBCategoriasTemp
            gcCategorias.Enabled = False

            ' For a new record the child tables are still fetched, with 0, because the add buttons
            ' later build rows from their columns.
            If Id = 0 Then
                chkActivo.EditValue = "01"
                TBMarca = BL.traerMarca(0)
                TBCategorias = BL.traerCategoria(0)
                btnAgregarCat.Enabled = False
                btnEliminarCat.Enabled = False
            Else
                BE = BL.traerPorID(Id)
                TBMarca = BL.traerMarca(Id)
                TBCategorias = BL.traerCategoria(Id)
                fillForm()
            End If
            gcMarca.DataSource = TBMarca
            gcCategorias.DataSource = TBCategorias

            ' Runs after fillForm so it sees the loaded flag; with a flag other than "S" and
            ' existing brand rows it already shows the delete-all-brands question at this point.
            ConfiguraPorMarca(chkAseguradoPorMarca.EditValue)

            ' Only the first brand row's flag_marca sets the initial category controls;
            ' FiltraCategoria recomputes them whenever the brand grid focus changes.
            If TBMarca.Rows.Count > 0 Then
                If TBMarca.Rows(0)("flag_marca") = "S" Then
                    btnAgregarCat.Enabled = True
                    btnEliminarCat.Enabled = True
                    gcCategorias.Enabled = True
                Else
                    btnAgregarCat.Enabled = False
                    btnEliminarCat.Enabled = False
                    gcCategorias.Enabled = False
                End If
            End If

        Catch ex As Exception
            ' Any failure while loading is shown as an alert with the exception message instead of
            ' leaving the Load event.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#Region "Metodos - Funciones"

    ''' <summary>
    ''' Copies entity to controls; fillBE does the reverse, so a field added to one must be added to
    ''' the other.
    ''' </summary>
    Sub fillForm()
        deFechaFin.EditValue = BE.fecha_fin
        deFechaInicio.EditValue = BE.fecha_inicio
        busProveedor.Codigo = BE.idpersona
        txtpor_asegurado.EditValue = BE.porc_asegurado
        chkAseguradoPorMarca.EditValue = BE.flag_marca

        ' The state code goes straight into the check editor, so the editor's checked and
        ' unchecked values must equal the stored codes; inicio sets "01" for new records.
        chkActivo.EditValue = BE.codigo_estado

        RadioGroup1.EditValue = BE.IDTIPO_CONSIGNACION
    End Sub

    ''' <summary>
    ''' Assigns the editors' EditValue objects directly, relying on late-bound conversion to the
    ''' entity's property types.
    ''' </summary>
    Sub fillBE()
        BE.fecha_fin = deFechaFin.EditValue
        BE.fecha_inicio = deFechaInicio.EditValue

        BE.idpersona = busProveedor.Codigo
        BE.porc_asegurado = txtpor_asegurado.EditValue
        BE.flag_marca = chkAseguradoPorMarca.EditValue
        BE.codigo_estado = chkActivo.EditValue
        BE.IDTIPO_CONSIGNACION = RadioGroup1.EditValue

    End Sub

    Sub producto()

    End Sub

    Sub eliminar()

    End Sub

    Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True when saving must be blocked. A missing provider only raises flgError and lets
    ''' the other checks run, while every brand or percentage failure shows one alert and returns at
    ''' once.
    ''' </summary>
    Function validar() As Boolean
        Dim flgError As Boolean = False
        If busProveedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Proveedor", "", My.Resources.problema)
            busProveedor.Focus()
            flgError = True
        End If

        Dim Marca As String = String.Empty
        Dim mensaje As String = String.Empty
        Dim ValidaOK As Boolean = True
        ' Per-brand mode: each brand row needs a codigo_marca; a brand whose flag_marca is not "S"
        ' needs its own nonzero porc_asegurado, otherwise each of its category rows needs one.
        ' Example: brand 5 with flag "S" and categories at 10 and 0 fails on the second, and the
        ' alert names brand 5.
        If chkAseguradoPorMarca.Checked Then
            ' Rows are filtered by idconsignacion_parametro = Id, the same value btnAgregarMarca
            ' and btnAgregarCat stamp on new rows.
            For Each drMarca As DataRow In TBMarca.AsEnumerable().Where(Function(row) row("idconsignacion_parametro") = Id)
                If IsDBNull(drMarca("codigo_marca")) Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar una Marca ", "", My.Resources.problema)
                    Return True
                End If
                If Not IsDBNull(drMarca("flag_marca")) AndAlso drMarca("flag_marca") = "N" Or IsDBNull(drMarca("flag_marca")) Then
                    If Not IsDBNull(drMarca("porc_asegurado")) AndAlso drMarca("porc_asegurado") = 0 Or IsDBNull(drMarca("porc_asegurado")) Then
                        If IsDBNull(drMarca("marca")) Then
                            ' When the brand row has no display name, the name for the message is
                            ' looked up by code in the combo table.
                            Dim drm As DataRow = TBMarcaTemp.Select("codigo_marca=" & drMarca("codigo_marca")).FirstOrDefault
                            Marca = drm("marca")
                        Else
                            Marca = drMarca("marca")
                        End If

                        ValidaOK = False
                    End If

                    If ValidaOK = False Then
                        AlertControl1.Show(Me, "Denegado", "Debe ingresar porcentaje de asegurado en la Marcas " & Marca, "", My.Resources.problema)
                        Return True
                    End If
                Else
                    ' Category rows are matched on both the parent id and the brand's
                    ' codigo_marca.
                    For Each drCategoria As DataRow In TBCategorias.AsEnumerable().Where(Function(row) row("idconsignacion_parametro") = Id AndAlso row("codigo_marca") = drMarca("codigo_marca"))
                        If Not IsDBNull(drCategoria("porc_asegurado")) AndAlso drCategoria("porc_asegurado") = 0 Or IsDBNull(drCategoria("porc_asegurado")) Then
                            If IsDBNull(drMarca("marca")) Then
                                Dim drm As DataRow = TBMarcaTemp.Select("codigo_marca=" & drMarca("codigo_marca")).FirstOrDefault
                                Marca = drm("marca")
                            Else
                                Marca = drMarca("marca")
                            End If

                            ValidaOK = False
                        End If
                    Next

                    If ValidaOK = False Then
                        AlertControl1.Show(Me, "Denegado", "Debe ingresar todos los porcentajes de asegurado en todas las categorias de la marca " & Marca, "", My.Resources.problema)
                        Return True
                    End If
                End If
            Next
        Else
            ' Single-percentage mode: the value is compared with Nothing and with the string "0",
            ' the same string ConfiguraPorMarca writes.
            If txtpor_asegurado.EditValue = Nothing Or txtpor_asegurado.EditValue = "0" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar porcentaje de asegurado mayor a 0", "", My.Resources.problema)
                txtpor_asegurado.Focus()
                Return True
            End If
        End If
        Return flgError

    End Function

    ''' <summary>
    ''' Order matters: preparar fills BE from the controls, validar may stop the save, then Id picks
    ''' insert or update; Tag becomes "1" only after a successful save, just before closing.
    ''' </summary>
    Sub guardar()
        Try
            preparar()
            If validar() = True Then
                Exit Sub
            End If
            If Id = 0 Then
                'Nuevo
                If BL.nuevo(BE, TBMarca, TBCategorias) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If

            Else
                If BL.actualizar(BE, TBMarca, TBCategorias) Then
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
    ''' Only copies the controls into BE; guardar calls it before validating.
    ''' </summary>
    Sub preparar()
        fillBE()
    End Sub

    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Forms Eventos"


    ''' <summary>
    ''' Loading the form runs the whole setup in inicio.
    ''' </summary>
    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    ''' <summary>
    ''' Every toggle reapplies the per-brand layout; ConfiguraPorMarca may itself set the check back
    ''' to "S" when the user declines deleting brands.
    ''' </summary>
    Private Sub chkAseguradoPorMarca_CheckedChanged(sender As Object, e As EventArgs) Handles chkAseguradoPorMarca.CheckedChanged
        ConfiguraPorMarca(chkAseguradoPorMarca.EditValue)
    End Sub

    ''' <summary>
    ''' With "S", the header percentage is forced to "0" and locked and the brand grid opens.
    ''' Otherwise, if brand rows exist the user must confirm deleting all of them; declining
    ''' restores "S" and leaves the controls unchanged, while accepting (or having no rows) locks
    ''' the brand and category controls and unlocks the header percentage.
    ''' </summary>
    Private Sub ConfiguraPorMarca(porMarca As String)
        If porMarca = "S" Then

            ' fillBE later stores this zero as the header porc_asegurado for per-brand records.
            txtpor_asegurado.Text = "0"
            txtpor_asegurado.EditValue = "0"

            gcMarca.Enabled = True
            btnAgregarMarca.Enabled = True
            btnEliminarMarca.Enabled = True
            txtpor_asegurado.Enabled = False
        Else

            If TBMarca.Rows.Count > 0 Then
                Dim msg As New Mensaje_Confirmacion
                msg.Titulo = "Pregunta"
                msg.Mensaje = "¿Desea eliminar todas las marcas?"
                msg.ShowDialog()
                If msg.Respuesta Then
                    EliminarTodasLasMarcas()
                Else
                    chkAseguradoPorMarca.EditValue = "S"
                    Exit Sub
                End If
            End If

            gcMarca.Enabled = False
            btnAgregarMarca.Enabled = False
            btnEliminarMarca.Enabled = False
            btnEliminarCat.Enabled = False
            btnAgregarCat.Enabled = False
            txtpor_asegurado.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Moving to another brand row refilters the category grid to that brand.
    ''' </summary>
    Private Sub gvPrincipal_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvPrincipal.FocusedRowChanged
        FiltraCategoria(e.FocusedRowHandle)
    End Sub

    ''' <summary>
    ''' After a brand row edit, a flag_marca of "S" opens the categories and zeroes the selected
    ''' brand row's own percentage, since percentages then live on its categories; the filter is
    ''' reapplied afterwards.
    ''' </summary>
    Private Sub gvPrincipal_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvPrincipal.RowUpdated
        If Not gvPrincipal.GetRow(e.RowHandle) Is Nothing Then
            If Not IsDBNull(gvPrincipal.GetRow(e.RowHandle)("porc_asegurado")) Then
                If gvPrincipal.GetRow(e.RowHandle)("flag_marca") = "S" And gvPrincipal.GetSelectedRows.Length > 0 Then
                    gcCategorias.Enabled = True
                    If Not IsNothing(gvPrincipal.GetRow(gvPrincipal.GetSelectedRows()(0))) Then
                        gvPrincipal.GetRow(gvPrincipal.GetSelectedRows()(0))("porc_asegurado") = 0
                    End If
                Else
                    gcCategorias.Enabled = False
                End If
            End If

            FiltraCategoria(e.RowHandle)
        End If
    End Sub

    ''' <summary>
    ''' A missing row or a null code leaves codigomarca at 0, so the grid shows only categories with
    ''' code 0. Example: brand 12 flagged "S" gives filter "[codigo_marca] = 12", zeroes that
    ''' brand's percentage and enables the category controls.
    ''' </summary>
    Private Sub FiltraCategoria(rowHandle As Integer)
        Dim codigomarca As Integer = 0
        Dim flagPorMarcaSeleccionado As Boolean = False
        If Not IsNothing(gvPrincipal.GetRow(rowHandle)) Then
            If Not IsDBNull(gvPrincipal.GetRow(rowHandle)("CODIGO_MARCA")) Then
                codigomarca = gvPrincipal.GetRow(rowHandle)("CODIGO_MARCA")
            End If
            If Not IsDBNull(gvPrincipal.GetRow(rowHandle)("flag_marca")) AndAlso gvPrincipal.GetRow(rowHandle)("flag_marca") = "S" Then
                flagPorMarcaSeleccionado = True
            End If
        End If

        If flagPorMarcaSeleccionado Then
            ' Matches validar, which checks category percentages instead of the brand's own when
            ' the flag is "S".
            gvPrincipal.GetRow(rowHandle)("porc_asegurado") = 0
            gcCategorias.Enabled = True
            btnAgregarCat.Enabled = True
            btnEliminarCat.Enabled = True
        Else
            gcCategorias.Enabled = False
            btnAgregarCat.Enabled = False
            btnEliminarCat.Enabled = False

        End If

        ' Rebinding before setting the filter keeps the grid on the current TBCategorias table.
        gcCategorias.DataSource = TBCategorias

        gvCategorias.ActiveFilterString = "[codigo_marca] = " & codigomarca.ToString()
        gvCategorias.ActiveFilterEnabled = True
        gvCategorias.RefreshData()
    End Sub

    Private Sub gvCategorias_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvCategorias.RowUpdated
        If Not IsNothing(gvCategorias.GetRow(e.RowHandle)) Then
        End If
    End Sub

    ''' <summary>
    ''' A new brand row starts with percentage 0 and the current Id so validar includes it; its code
    ''' and flag stay null until edited, and validar rejects a null code.
    ''' </summary>
    Private Sub btnAgregarMarca_Click(sender As Object, e As EventArgs) Handles btnAgregarMarca.Click
        Dim newMarca As DataRow = TBMarca.NewRow()
        newMarca("porc_asegurado") = 0.0
        newMarca("idconsignacion_parametro") = Id
        TBMarca.Rows.Add(newMarca)
        ' Accepting at once marks the new row Unchanged.
        TBMarca.AcceptChanges()

        gcMarca.Update()

    End Sub

    ''' <summary>
    ''' After confirmation, deletes the selected brand rows and then removes the categories carrying
    ''' the focused row's code, which is read before deletion because focus moves afterwards.
    ''' </summary>
    Private Sub btnEliminarMarca_Click(sender As Object, e As EventArgs) Handles btnEliminarMarca.Click
        If gvPrincipal.GetSelectedRows.Length > 0 Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                Dim codigo_marca As Integer = 0
                If Not IsDBNull(gvPrincipal.GetFocusedRowCellValue("codigo_marca")) Then
                    codigo_marca = gvPrincipal.GetFocusedRowCellValue("codigo_marca")
                End If
                gvPrincipal.DeleteSelectedRows()
                TBMarca.AcceptChanges()

                If codigo_marca > 0 Then
                    ' Select returns an array snapshot, so removing rows from TBCategorias inside
                    ' the loop does not disturb the iteration.
                    Dim rowsCategoria() As DataRow = TBCategorias.Select("CODIGO_MARCA = " & codigo_marca)
                    Dim i As Integer = 0
                    Dim drCategoria As DataRow
                    While i < rowsCategoria.Length
                        drCategoria = rowsCategoria(i)
                        TBCategorias.Rows.Remove(drCategoria)
                        i += 1
                    End While

                    TBCategorias.AcceptChanges()
                End If


                gvPrincipal.RefreshData()
                gvCategorias.RefreshData()

                ' Recomputes the category filter and controls for whichever brand row is selected
                ' after the deletion.
                If gvPrincipal.GetSelectedRows.Length > 0 Then
                    FiltraCategoria(gvPrincipal.GetSelectedRows()(0))
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' The new category takes the focused brand's code and the current Id, so it passes the filters
    ''' in validar and FiltraCategoria; if the brand has no code yet, the grid filter falls back to
    ''' 0.
    ''' </summary>
    Private Sub btnAgregarCat_Click(sender As Object, e As EventArgs) Handles btnAgregarCat.Click
        Dim newCategoria As DataRow = TBCategorias.NewRow
        newCategoria("porc_asegurado") = 0.0
        newCategoria("idconsignacion_parametro") = Id
        Dim codigo_marca As Integer = 0
        If Not IsDBNull(gvPrincipal.GetFocusedRowCellValue("codigo_marca")) Then
            codigo_marca = gvPrincipal.GetFocusedRowCellValue("codigo_marca")
            newCategoria("codigo_marca") = codigo_marca
        End If

        TBCategorias.Rows.Add(newCategoria)
        TBCategorias.AcceptChanges()
        gvCategorias.ActiveFilterString = "[codigo_marca] = " & codigo_marca.ToString()

        gvCategorias.ActiveFilterEnabled = True
    End Sub

    ''' <summary>
    ''' After confirmation, deletes the selected category rows and accepts the change so they leave
    ''' the table.
    ''' </summary>
    Private Sub btnEliminarCat_Click(sender As Object, e As EventArgs) Handles btnEliminarCat.Click
        If gvCategorias.GetSelectedRows.Length > 0 Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                gvCategorias.DeleteSelectedRows()
                TBCategorias.AcceptChanges()
                gvCategorias.RefreshData()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub


    ''' <summary>
    ''' Checking zeroes the first selected brand row's percentage and opens its categories.
    ''' Unchecking asks to delete the focused brand's categories; declining restores flag "S",
    ''' rechecks the editor and exits early.
    ''' </summary>
    Private Sub chkCategoria_CheckedChanged(sender As Object, e As EventArgs) Handles chkCategoria.CheckedChanged
        If Not TypeOf sender Is DevExpress.XtraEditors.CheckEdit Then
            Exit Sub
        End If
        If sender.checked = True Then
            gvPrincipal.GetRow(gvPrincipal.GetSelectedRows()(0))("porc_asegurado") = 0

            gcCategorias.Enabled = True
            btnAgregarCat.Enabled = True
            btnEliminarCat.Enabled = True
        Else
            ' The question appears whenever TBCategorias has any row at all, even if none belongs
            ' to the focused brand.
            If TBCategorias.Rows.Count > 0 Then
                Dim msg As New Mensaje_Confirmacion
                msg.Titulo = "Pregunta"
                msg.Mensaje = "¿Esta acción eliminará las categorias asociado a la marca " & gvPrincipal.GetFocusedRowCellValue("marca") & "?"
                msg.ShowDialog()
                If msg.Respuesta Then
                    'eliminar las categorias
                    EliminarCategoriaPormarca(gvPrincipal.GetFocusedRowCellValue("codigo_marca"))
                Else
                    gvPrincipal.GetRow(gvPrincipal.GetSelectedRows()(0))("flag_marca") = "S"
                    sender.checked = True
                    gvPrincipal.RefreshData()
                    Exit Sub
                End If
            End If

            gcCategorias.Enabled = False
            btnAgregarCat.Enabled = False
            btnEliminarCat.Enabled = False
        End If
        gvPrincipal.RefreshData()
    End Sub

    ''' <summary>
    ''' Example: code 7 selects rows matching "codigo_marca=7"; Delete marks each one and
    ''' AcceptChanges then removes them from the table.
    ''' </summary>
    Private Sub EliminarCategoriaPormarca(codigo_marca As Integer)
        Dim drcategoria As DataRow
        Dim drcategorias() As DataRow = TBCategorias.Select("codigo_marca=" & codigo_marca & "")
        Dim i As Integer = 0
        While i < drcategorias.Length
            drcategoria = drcategorias(i)
            drcategoria.Delete()
            i += 1
        End While

        TBCategorias.AcceptChanges()
        gvCategorias.RefreshData()
    End Sub

    ''' <summary>
    ''' Each brand's categories are deleted through EliminarCategoriaPormarca before the brand row
    ''' is marked deleted; rows without a code skip the category step.
    ''' </summary>
    Private Sub EliminarTodasLasMarcas()
        For Each drMarca As DataRow In TBMarca.Rows
            If Not IsDBNull(drMarca("codigo_marca")) Then
                EliminarCategoriaPormarca(drMarca("codigo_marca"))
            End If
            drMarca.Delete()
        Next
        ' AcceptChanges removes every row marked by Delete, and the grids are refreshed
        ' afterwards.
        TBCategorias.AcceptChanges()
        TBMarca.AcceptChanges()


        gvCategorias.RefreshData()
        gvPrincipal.RefreshData()

    End Sub

#End Region
End Class
