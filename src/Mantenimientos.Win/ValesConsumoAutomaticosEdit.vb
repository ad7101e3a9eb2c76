' Edits one automatic voucher rule. The record has header fields plus three sets of linked items:
' brands, seasons and categories. On load, inicio builds a DataTable for each set, binds it to a
' grid and fills the editors from the record chosen by Id. On save, guardar commits pending grid
' edits, fillBE copies the editors and the chosen grid rows back into BE, and then the record is
' inserted or updated depending on whether Id is zero. The grids and fillBE share the same
' DataTable fields, so whatever the user ticks or adds in a grid is exactly what gets saved.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class ValesConsumoAutomaticosEdit

    ''' <summary>
    ''' Holds the record being edited. inicio replaces it with the stored record when Id is not
    ''' zero, and fillBE overwrites its fields just before saving.
    ''' </summary>
    Dim BE As New ValeAutomatico_BE
    Dim TB As New DataTable
    ''' <summary>
    ''' Bound to gcMarcas; the rows added or deleted in that grid are the brand list that fillBE
    ''' sends.
    ''' </summary>
    Dim TBMarcas As New DataTable
    Dim TBTemporadas As New DataTable
    Dim TBCategorias As New DataTable
    Dim BL As New ValeAutomatico_BL
    Dim BLTemporadas As New Caracteristicas_BL
    Dim BLCategorias As New FamiliaCategoria_BL
    Private _id As Integer

    ''' <summary>
    ''' Must be set before the form loads, because the Load handler calls inicio, which reads it.
    ''' Zero means a new record and any other value means an existing one.
    ''' </summary>
    Public Property Id As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Sub inicio()

        Try

            ' Tienda de Ventas

            cboMarcas.DataSource = Marca_BL.Lista_CB(False, True)

            ' Temporadas

            Try
                TBTemporadas = BLTemporadas.traerItemsPorCaracteristicaLight(1)
                For Each fila As DataRow In TBTemporadas.Rows
                    ' The table returned for seasons is expected to already have an ok column,
                    ' since none is added here, unlike categories below. Every row starts
                    ' unticked.
                    fila.Item("ok") = False
                Next
                TBTemporadas.AcceptChanges()
                Dim TB As New DataTable
                TB = BL.traerTemporadasPorID(Id)
                For Each fila As DataRow In TB.Rows
                    ' Ticks the season rows already linked to this record; for example, a stored
                    ' idtemporada of 3 builds the filter iditem='3'. With Id zero nothing is
                    ' ticked.
                    Dim filas2() As DataRow = TBTemporadas.Select("iditem='" & fila.Item("idtemporada") & "'")
                    For Each filax2 As DataRow In filas2
                        filax2.Item("ok") = True
                    Next
                Next
                ' Accepting changes makes the ticked state the unchanged baseline before the table
                ' is bound to the grid.
                TBTemporadas.AcceptChanges()
                GridControl2.DataSource = TBTemporadas
                GridView2.BestFitColumns()
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try

            ' Categorias

            Try
                TBCategorias = FamiliaCategoria_BL.Lista_CB("")
                ' The category list has no tick column of its own, so a Boolean ok column is added
                ' here. fillBE reads that column to decide which categories to save.
                TBCategorias.Columns.Add("ok", GetType(Boolean))
                For Each fila As DataRow In TBCategorias.Rows
                    fila.Item("ok") = False
                Next
                TBCategorias.AcceptChanges()
                Dim TB As New DataTable
                TB = BL.traerCategoriasPorID(Id)
                For Each fila As DataRow In TB.Rows
                    ' Works the same way as for seasons, but matches on idcategoria.
                    Dim filas2() As DataRow = TBCategorias.Select("idcategoria='" & fila.Item("idcategoria") & "'")
                    For Each filax2 As DataRow In filas2
                        filax2.Item("ok") = True
                    Next
                Next
                TBCategorias.AcceptChanges()
                GridControl1.DataSource = TBCategorias
                GridView1.BestFitColumns()
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try

            ' A new record defaults the active state to "01". Loading brands for id 0 gives the
            ' grid its columns, so rows can be added to it.
            If Id = 0 Then
                chkActivo.EditValue = "01"
                TBMarcas = BL.traerMarcasPorID(0)
            Else
                BE = BL.traerPorID(Id)
                TBMarcas = BL.traerMarcasPorID(Id)
                txtDescripción.EditValue = BE.descripcion
                txtAbreviado.EditValue = BE.abreviado
                txtImporteConsumo.EditValue = BE.importe_consumo
                txtImporteVale.EditValue = BE.importe_vale
                chkActivo.EditValue = BE.codigo_estado
                txtFechaInicio.EditValue = BE.fecha_inicio
                txtFechaFin.EditValue = BE.fecha_fin
                txtFechaEmisionVale.EditValue = BE.fecha_emision_vale
                txtFechaCaducidadVale.EditValue = BE.fecha_caducidad_vale
                cboMotivo.Codigo = BE.idmotivo
                txtCantMinSiembra.EditValue = BE.cant_min_siembra
                txtImporteRedencion.EditValue = BE.importe_redencion
                txtCantMinRedencion.EditValue = BE.cant_min_redencion
                TBMarcas = BL.traerMarcasPorID(Id)
            End If

            ' The brands grid is bound last, after the TBMarcas assignments above have run in both
            ' branches.
            gcMarcas.DataSource = TBMarcas
            gvMarcas.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Copies BE into the editors by matching each public property name with a control's Tag. It
    ''' walks the control tree up to four levels deep and checks every control at each level for
    ''' every property.
    ''' </summary>
    Sub fillForm()

        Dim piBE As Reflection.PropertyInfo()
        Dim objCntr, objCntr2, objCntr3, objCntr4 As Object

        piBE = BE.GetType.GetProperties

        For Each propiedad As Reflection.PropertyInfo In piBE

            For Each objCntr In Me.Controls

                If objCntr.hasChildren Then

                    For Each objCntr2 In objCntr.controls

                        If objCntr2.hasChildren Then

                            For Each objCntr3 In objCntr2.controls

                                If objCntr3.hasChildren Then

                                    For Each objCntr4 In objCntr3.controls

                                        If controlValido(objCntr4) Then

                                            If propiedad.Name = objCntr4.tag Then
                                                objCntr4.editvalue = propiedad.GetValue(BE, Nothing)
                                            End If

                                        Else
                                            If controlValido(objCntr) AndAlso propiedad.Name = objCntr4.tag Then
                                                objCntr4.editvalue = propiedad.GetValue(BE, Nothing)
                                            End If
                                        End If

                                    Next

                                Else
                                    If controlValido(objCntr3) AndAlso propiedad.Name = objCntr3.tag Then
                                        objCntr3.editvalue = propiedad.GetValue(BE, Nothing)
                                    End If
                                End If

                            Next

                        Else
                            If controlValido(objCntr2) AndAlso propiedad.Name = objCntr2.tag Then
                                objCntr2.editvalue = propiedad.GetValue(BE, Nothing)
                            End If
                        End If

                    Next

                Else
                    If controlValido(objCntr) AndAlso propiedad.Name = objCntr.tag Then
                        objCntr.editvalue = propiedad.GetValue(BE, Nothing)
                    End If
                End If

            Next

        Next

    End Sub
    Sub fillBE()

        ' EditValue is assigned straight into typed properties, so a value that cannot be
        ' converted throws here, and the Try in guardar catches it.
        BE.descripcion = txtDescripción.EditValue
        BE.abreviado = txtAbreviado.EditValue
        BE.codigo_estado = chkActivo.EditValue
        BE.fecha_inicio = txtFechaInicio.EditValue
        BE.fecha_fin = txtFechaFin.EditValue
        BE.importe_consumo = txtImporteConsumo.EditValue
        BE.importe_vale = txtImporteVale.EditValue
        BE.fecha_emision_vale = txtFechaEmisionVale.EditValue
        BE.fecha_caducidad_vale = txtFechaCaducidadVale.EditValue
        ' CInt throws if Codigo is empty or not numeric, which sends guardar to its error alert.
        BE.idmotivo = CInt(cboMotivo.Codigo)
        BE.cant_min_siembra = txtCantMinSiembra.EditValue
        BE.importe_redencion = txtImporteRedencion.EditValue
        BE.cant_min_redencion = txtCantMinRedencion.EditValue

        ' Marcas 

        Dim BEMarcas As ValeAutomatico_BE.MarcasBE
        Dim listMarcas As New List(Of ValeAutomatico_BE.MarcasBE)

        ' Only store rows in which a store was picked are sent.
        For Each fila As DataRow In TBMarcas.Rows
            ' A row added with btnAgregarMarca but never given a brand still has a null
            ' codigo_marca, and it is skipped here. The record stores only rows with a brand
            ' picked.
            If Not IsDBNull(fila.Item("codigo_marca")) Then
                BEMarcas = New ValeAutomatico_BE.MarcasBE
                BEMarcas.codigo_marca = fila.Item("codigo_marca")
                listMarcas.Add(BEMarcas)
            End If
        Next
        BE.marcas = listMarcas

        ' Temporadas

        Dim listTemporadas As New List(Of ValeAutomatico_BE.TemporadasBE)
        Dim BETemporadas As ValeAutomatico_BE.TemporadasBE

        For Each fila As DataRow In TBTemporadas.Rows
            ' Only ticked rows are sent, so unticking a row removes that link on save.
            If fila.Item("ok") Then
                BETemporadas = New ValeAutomatico_BE.TemporadasBE
                BETemporadas.idtemporada = fila.Item("iditem")
                listTemporadas.Add(BETemporadas)
            End If
        Next
        BE.temporadas = listTemporadas

        Dim listCategorias As New List(Of ValeAutomatico_BE.CategoriasBE)
        Dim BECategorias As ValeAutomatico_BE.CategoriasBE

        For Each fila As DataRow In TBCategorias.Rows
            If fila.Item("ok") Then
                BECategorias = New ValeAutomatico_BE.CategoriasBE
                BECategorias.idcategoria = fila.Item("idcategoria")
                listCategorias.Add(BECategorias)
            End If
        Next
        BE.categorias = listCategorias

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

            ' Moving focus off the grid and calling UpdateCurrentRow pushes any cell still being
            ' edited into TBMarcas before fillBE reads it.
            txtDescripción.Focus()
            gvMarcas.UpdateCurrentRow()
            txtDescripción.Focus()

            If validar() Then
                Return
            End If

            ' Builds BE from the current editor and grid state right before the insert or update.
            preparar()

            ' Id chooses between the two calls: zero means nuevo and anything else means
            ' actualizar.
            If Id = 0 Then
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' A Tag of "1" signals the calling form that data was saved. It is set only
                    ' when the insert or update returned True, and the form then closes.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    ' When the logic layer returns False, the form stays open with its edits
                    ' intact so the user can retry.
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BL.actualizar(BE) Then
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
    Sub preparar()
        fillBE()
    End Sub
    Sub validarUsuario()

        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' The Load event runs inicio, so every grid table exists before any button handler uses it.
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

    Private Sub btnAgregarMarca_Click(sender As Object, e As EventArgs) Handles btnAgregarMarca.Click

        ' Adds an empty row, so its codigo_marca stays null until the user picks a brand in the
        ' grid.
        Dim rowITEM As DataRow = TBMarcas.NewRow
        TBMarcas.Rows.Add(rowITEM)
        ' Accepting changes right away marks the new row as unchanged. fillBE reads every row
        ' regardless of its state.
        TBMarcas.AcceptChanges()
        gcMarcas.Update()

    End Sub
    Private Sub btnEliminarMarca_Click(sender As Object, e As EventArgs) Handles btnEliminarMarca.Click

        ' Deletion is allowed when the focused row has no brand yet (a fresh empty row) or has a
        ' code greater than zero. For example, a row just added with btnAgregarMarca has a null
        ' code and can be removed.
        If IsDBNull(gvMarcas.GetFocusedRowCellValue("codigo_marca")) OrElse gvMarcas.GetFocusedRowCellValue("codigo_marca") > 0 Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                ' The row is removed from the bound TBMarcas through the grid, so that brand is no
                ' longer sent the next time fillBE runs.
                gvMarcas.DeleteSelectedRows()
                TBMarcas.AcceptChanges()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Decides which controls fillForm may write EditValue into. Only these editor types, plus
    ''' UC_Buscador_Nuevo, count as valid targets.
    ''' </summary>
    Function controlValido(ByVal ctrl As Control) As Boolean
        Dim validado As Boolean = False
        If TypeOf ctrl Is CheckEdit Or TypeOf ctrl Is LookUpEdit Or TypeOf ctrl Is DateEdit Or TypeOf ctrl Is SpinEdit Or TypeOf ctrl Is TextEdit Or TypeOf ctrl Is UC_Buscador_Nuevo Then
            validado = True
        End If
        Return validado
    End Function

End Class
