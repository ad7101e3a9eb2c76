Imports TelviZo.BusinessLogic
Partial Public Class MaestroRepo
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub Grabar()
        ' Any exception from the edits, the walk or the BL calls lands in the Catch at the end,
        ' which shows an alert and does not rethrow.
        Try
            ' Closing the editor and updating the current row pushes any half-finished cell edit
            ' into the bound DataTable. Without it, a checkbox ticked just before saving would be
            ' missing from the Select("ok=true") filters below.
            gvTemporadas.CloseEditor()
            gvTemporadas.UpdateCurrentRow()

            gvMarcas.CloseEditor()
            gvMarcas.UpdateCurrentRow()

            gvTienda.CloseEditor()
            gvTienda.UpdateCurrentRow()

            gvCategorias.CloseEditor()
            gvCategorias.UpdateCurrentRow()

            gvLineas.CloseEditor()
            gvLineas.UpdateCurrentRow()

            Dim TemporadaFilaSeleccionada As DataRow
            ' Only whether any checked season exists matters here; the loop below walks all
            ' checked seasons.
            TemporadaFilaSeleccionada = TBTemporadas.Select("ok=true").FirstOrDefault

            If IsNothing(TemporadaFilaSeleccionada) Then 'No hay una temporada Seleccionada
                ' With no checked season the whole repository is cleared instead of saved; the
                ' success alert appears only when LimpiarRepo returns True.
                Dim R As Boolean = BL.LimpiarRepo()
                If R Then AlertControl1.Show(Me, "Actualización de Registro", "Se actualizó los registros exitósamente", "Ok", My.Resources.ok)
            Else
                For Each FilaTemporada As DataRow In TBTemporadas.Select("ok=true")
                    ' The season row is looked up again by its "item" value so its name can be
                    ' used in the warning text.
                    Dim FilaTemporada2 As DataRow = TBTemporadas.AsEnumerable.FirstOrDefault(Function(R) R("item") = FilaTemporada("item"))
                    Dim Temporada As String = FilaTemporada2("item")
                    ' Filter expressions are built by concatenation with the key values appended
                    ' unquoted. Each level narrows by every key of its parent: brand by season,
                    ' store by season+brand, and so on down to line.
                    For Each FilaMarca As DataRow In TBRepoMarcaProd.Select("iditem_temporada=" & FilaTemporada("iditem_temporada"))
                        Dim FilaMarca2 As DataRow = TBMarcas.AsEnumerable.FirstOrDefault(Function(R) R("codigo_marca") = FilaMarca("codigo_marca_producto"))
                        Dim Marca As String = FilaMarca2("marca")
                        For Each FilaTienda As DataRow In TBRepoLocal.Select("iditem_temporada=" & FilaMarca("iditem_temporada") & " And codigo_marca_producto =" & FilaMarca("codigo_marca_producto"))
                            Dim FilaTienda2 As DataRow = TBTienda.AsEnumerable.FirstOrDefault(Function(R) R("idlocal") = FilaTienda("idlocal"))
                            ' Store rows with no match in TBTienda are skipped along with
                            ' everything beneath them; line rows with no match in TBLineas are
                            ' skipped the same way below.
                            If FilaTienda2 IsNot Nothing Then
                                Dim Tienda As String = FilaTienda2("local")
                                For Each FilaCategoria As DataRow In TBRepoCategorias.Select("iditem_temporada=" & FilaTienda("iditem_temporada") & " And codigo_marca_producto=" & FilaTienda("codigo_marca_producto") & " And idlocal=" & FilaTienda("idlocal"))
                                    Dim FilaCategoria2 As DataRow = TBCategorias.AsEnumerable.FirstOrDefault(Function(R) R("idcategoria") = FilaCategoria("idcategoria"))
                                    Dim Categoria As String = FilaCategoria2("categoria")
                                    For Each FilaLinea As DataRow In TBRepoLinea.Select("iditem_temporada=" & FilaCategoria("iditem_temporada") & " And codigo_marca_producto =" & FilaCategoria("codigo_marca_producto") & " And idlocal =" & FilaCategoria("idlocal") & " And idcategoria =" & FilaCategoria("idcategoria"))
                                        Dim FilaLinea2 As DataRow = TBLineas.AsEnumerable.FirstOrDefault(Function(R) R("idlinea") = FilaLinea("idlinea"))
                                        If FilaLinea2 IsNot Nothing Then
                                            Dim Linea As String = FilaLinea2("linea")
                                            ' The category, store and brand names are resolved
                                            ' again from the line row's own keys, so the warning
                                            ' names exactly the path of the offending line.
                                            Dim FilaCategoria22 As DataRow = TBCategorias.AsEnumerable.FirstOrDefault(Function(R) R("idcategoria") = FilaLinea("idcategoria"))
                                            Categoria = FilaCategoria22("categoria")
                                            Dim FilaLocal As DataRow = TBTienda.AsEnumerable.FirstOrDefault(Function(R) R("idlocal") = FilaLinea("idlocal"))
                                            Tienda = FilaLocal("local")
                                            Dim FilaMarca22 As DataRow = TBMarcas.AsEnumerable.FirstOrDefault(Function(R) R("codigo_marca") = FilaLinea("codigo_marca_producto"))
                                            Marca = FilaMarca22("marca")

                                            ' A DBNull safety stock turns into "" through
                                            ' ToString, so null and empty both fail, as does a
                                            ' boxed 0. Example: a line with empty safety_stock
                                            ' under one season, brand and store produces one
                                            ' warning naming all five levels.
                                            If FilaLinea("safety_stock").Equals(0) Or FilaLinea("safety_stock").ToString = "" Then
                                                AlertControl1.Show(Me, "Advertencia", "Debe llenar Safety Stock para la Linea " & Linea & " de la Categoria " & Categoria & " de la Tienda " & Tienda & " de la Marca " & Marca & " de la Temporada " & Temporada, "adventencia", My.Resources.warning)
                                                ' Leaving here skips AcceptChanges, the save and the
                                                ' form reset, so nothing is sent and the user's
                                                ' selections stay on screen to be corrected.
                                                Exit Sub
                                            End If
                                        End If
                                    Next
                                Next
                            End If
                        Next
                    Next
                Next

                ' AcceptChanges runs before BL.Actualizar, so every row reaches it in the
                ' Unchanged state with its current values.
                TBTemporadas.AcceptChanges()
                TBRepoMarcaProd.AcceptChanges()
                TBRepoLocal.AcceptChanges()
                TBRepoCategorias.AcceptChanges()
                TBRepoLinea.AcceptChanges()

                Dim R1 As Boolean = BL.Actualizar(TBTemporadas, TBRepoMarcaProd, TBRepoLocal, TBRepoCategorias, TBRepoLinea)
                If R1 Then AlertControl1.Show(Me, "Actualización de Registro", "Se actualizó los registros exitósamente", "Ok", My.Resources.ok)
            End If
            ' Inicio runs after both the clear and the save paths. The following lines return the
            ' line-level buttons and text boxes to their disabled, empty starting state.
            Inicio()
            btnClonarTienda.Enabled = False
            btnMarcarTodasLineas.Enabled = False
            btnMarcarTodasLineas.Text = "Marcar Todos"
            txtOUTL.EditValue = ""
            txtSafe.EditValue = ""
            txtOUTL.Enabled = False
            txtSafe.Enabled = False
        Catch ex As Exception
            ' The exception message goes into the alert's extra text under a fixed support
            ' message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Records the season key only when the edited row is checked. Unchecking a row leaves the
    ''' previous value in iditem_temporada.
    ''' </summary>
    Private Sub gvTemporadas_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvTemporadas.RowUpdated
        If Not IsNothing(gvTemporadas.GetRow(e.RowHandle)) Then
            If CType(gvTemporadas.GetRow(e.RowHandle), Object)("ok") Then
                iditem_temporada = CType(gvTemporadas.GetRow(e.RowHandle), Object)("iditem_temporada")
            End If
        End If
    End Sub
    Private Sub gvMarcas_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvMarcas.RowUpdated
        If Not IsNothing(gvMarcas.GetRow(e.RowHandle)) Then
            If CType(gvMarcas.GetRow(e.RowHandle), Object)("ok") Then
                codigo_marca = CType(gvMarcas.GetRow(e.RowHandle), Object)("codigo_marca")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other levels, the store key is recorded whether or not the row is checked.
    ''' </summary>
    Private Sub gvTienda_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvTienda.RowUpdated
        If Not IsNothing(gvTienda.GetRow(e.RowHandle)) Then
            idlocal = CType(gvTienda.GetRow(e.RowHandle), Object)("idlocal")
        End If
    End Sub
    Private Sub gvCategorias_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvCategorias.RowUpdated
        If Not IsNothing(gvCategorias.GetRow(e.RowHandle)) Then
            If CType(gvCategorias.GetRow(e.RowHandle), Object)("ok") Then
                idcategoria = CType(gvCategorias.GetRow(e.RowHandle), Object)("idcategoria")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Besides recording the line key and values, this saves an edited checked line at once through
    ''' ActualizarLinea, using the keys gathered by the upper-level handlers.
    ''' </summary>
    Private Sub gvLineas_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs)
        If Not IsNothing(gvLineas.GetRow(e.RowHandle)) Then
            If CType(gvLineas.GetRow(e.RowHandle), Object)("ok") Then
                idlinea = CType(gvLineas.GetRow(e.RowHandle), Object)("idlinea")
                ' ToString turns a DBNull safety stock or outline max into "".
                safety_stock = CType(gvLineas.GetRow(e.RowHandle), Object)("safety_stock").ToString
                outline_max_linea = CType(gvLineas.GetRow(e.RowHandle), Object)("outline_max_linea").ToString
                ActualizarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, idlinea, safety_stock, outline_max_linea)
            End If
        End If
    End Sub
    ''' <summary>
    ''' sender is typed Object, so .Checked is resolved late-bound at run time.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit3.EditValueChanged
        If IsNothing(gvTemporadas.GetFocusedDataRow) Then
            Exit Sub
        End If
        If sender.Checked Then
            ' This branch passes iditem_temporada_temp, not the iditem_temporada field set by
            ' gvTemporadas_RowUpdated, and an empty brand.
            ActualizarTemporada(iditem_temporada_temp, "")
            gcMarcas.Enabled = True
        Else
            ' Unchecking requires confirmation. On Yes, all lower grids are disabled and the
            ' season's brands are cleared (empty brand argument); on No, the box is set back to
            ' checked.
            Dim CMF As New Mensaje_Confirmacion
            CMF.Titulo = "Desmarcar Item"
            CMF.Mensaje = "Confirme que quiere desmarcar la temporada " & gvTemporadas.GetFocusedRowCellValue("item")
            CMF.ShowDialog()
            If CMF.Respuesta Then
                gcMarcas.Enabled = False
                gcTienda.Enabled = False
                gcCategorias.Enabled = False
                gcLineas.Enabled = False
                DesmarcarMarca(iditem_temporada_temp, "")
            Else
                sender.Checked = True
            End If
        End If
    End Sub
    Private Sub RepositoryItemCheckEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit1.EditValueChanged
        If IsNothing(gvMarcas.GetFocusedDataRow) Then
            Exit Sub
        End If
        If sender.Checked Then
            ' Checking a brand saves it under the current season and unlocks the store grid and
            ' the clone-store button.
            ActualizarMarca(iditem_temporada, codigo_marca)
            gcTienda.Enabled = True
            btnClonarTienda.Enabled = True
        Else
            Dim CMF As New Mensaje_Confirmacion
            CMF.Titulo = "Desmarcar Item"
            CMF.Mensaje = "Confirme que quiere desmarcar la marca " & gvMarcas.GetFocusedRowCellValue("marca")
            CMF.ShowDialog()
            If CMF.Respuesta Then
                gcTienda.Enabled = False
                gcCategorias.Enabled = False
                gcLineas.Enabled = False
                btnClonarTienda.Enabled = False
                ' The brand's dependants are cleared top-down: brand, then its stores, categories
                ' and lines, with "" standing for all keys at the levels below.
                DesmarcarMarca(iditem_temporada, codigo_marca)
                DesmarcarTienda(iditem_temporada, codigo_marca, "")
                DesmarcarCategoria(iditem_temporada, codigo_marca, "", "")
                DesmarcarLinea(iditem_temporada, codigo_marca, "", "", "")
            Else
                sender.Checked = True
            End If
        End If
    End Sub
    Private Sub RepositoryItemCheckEdit10_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit10.EditValueChanged
        ' conteo is reset to 0 on every call, so the test below always copies idlocal into it.
        ' Example: idlocal 7 gives conteo 7, which equals idlocal, so the store's categories are
        ' always cleared on uncheck.
        conteo = 0
        If IsNothing(gvTienda.GetFocusedDataRow) Then
            Exit Sub
        End If
        If sender.Checked Then
            ' Checking a store saves it under the current season and brand and unlocks the
            ' category grid. Unchecking needs no confirmation.
            ActualizarTienda(iditem_temporada, codigo_marca, idlocal)
            gcCategorias.Enabled = True
        Else
            gcCategorias.Enabled = False
            If conteo = 0 Then
                conteo = idlocal
            End If
            DesmarcarTienda(iditem_temporada, codigo_marca, idlocal)

            If conteo = idlocal Then
                DesmarcarCategoria(iditem_temporada, codigo_marca, idlocal, "")
            End If
        End If
    End Sub
    Private Sub RepositoryItemCheckEdit9_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit9.EditValueChanged
        If IsNothing(gvCategorias.GetFocusedDataRow) Then
            Exit Sub
        End If
        If sender.Checked Then
            ' Checking a category unlocks the line grid, the mark-all button and the two value
            ' boxes; unchecking locks them again and clears every line of that category.
            ActualizarCategoria(iditem_temporada, codigo_marca, idlocal, idcategoria)
            gcLineas.Enabled = True
            btnMarcarTodasLineas.Enabled = True
            txtOUTL.Enabled = True
            txtSafe.Enabled = True
        Else
            gcLineas.Enabled = False
            txtOUTL.Enabled = False
            txtSafe.Enabled = False
            btnMarcarTodasLineas.Enabled = False
            DesmarcarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, "")
        End If
    End Sub
    ''' <summary>
    ''' A line is saved with the safety stock and outline max last captured by gvLineas_RowUpdated.
    ''' If ActualizarLinea returns False, the box is reverted to unchecked.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit7_EditValueChanged(sender As Object, e As EventArgs)
        If IsNothing(gvLineas.GetFocusedDataRow) Then
            Exit Sub
        End If
        If sender.Checked Then
            If Not ActualizarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, idlinea, safety_stock, outline_max_linea) Then
                sender.Checked = False
            End If
        Else
            ' Unchecking a line clears only that line, keyed by all five fields.
            DesmarcarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, idlinea)
        End If
    End Sub
End Class
