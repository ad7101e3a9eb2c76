' Drives a cascading selection editor over five DevExpress grids: season, brand, store, category
' and line. Each level's "ok" column shows whether a matching row exists in the corresponding
' TBRepo* selection table. Focus handlers copy the focused row's key into the shared fields
' iditem_temporada, codigo_marca, idlocal, idcategoria and idlinea. They enable the next grid only
' when the focused row is marked, and disable every level below when it isn't. The Marcar* methods
' go the other way: they recompute the ok flags from the selection tables, take the first marked
' child as the current key, load the next level down, and rebind their grid. The Actualizar*
' methods upsert a marked row into a selection table, replacing a "0" key with the value from a
' GetFirst* call.
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports System.Linq

Partial Public Class MaestroRepo
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Declaración de Variables Privadas "

#End Region


    ''' <summary>
    ''' Focusing a season records its id in iditem_temporada only when the row is marked. An
    ''' unmarked season zeroes the brand, store and category keys and disables every dependent grid
    ''' and button. In both cases iditem_temporada_temp and the brand grid are refreshed for the
    ''' focused season, so brands are shown even when they can't be edited.
    ''' </summary>
    Private Sub gvTemporadas_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles gvTemporadas.FocusedRowChanged
        ' GetRow gives Nothing when there is no data row at the focused handle, and then nothing
        ' is changed.
        If (Not gvTemporadas.GetRow(e.FocusedRowHandle) Is Nothing) Then
            If (gvTemporadas.GetRow(e.FocusedRowHandle)("ok")) Then
                iditem_temporada = gvTemporadas.GetRow(e.FocusedRowHandle)("iditem_temporada")
                gcMarcas.Enabled = True
            Else
                codigo_marca = 0
                idlocal = 0
                idcategoria = 0
                gcMarcas.Enabled = False
                gcTienda.Enabled = False
                gcCategorias.Enabled = False
                gcLineas.Enabled = False
                btnClonarTienda.Enabled = False
                btnMarcarTodasLineas.Enabled = False
                txtOUTL.Enabled = False
                txtSafe.Enabled = False

            End If
            ' Reads the id from the row itself rather than from iditem_temporada, which still
            ' holds the previously marked season when this one is unmarked.
            iditem_temporada_temp = gvTemporadas.GetRow(e.FocusedRowHandle)("iditem_temporada")
            MarcarMarcas(gvTemporadas.GetRow(e.FocusedRowHandle)("iditem_temporada"))
        End If
    End Sub

    ''' <summary>
    ''' Brand focus stores the brand code, enables the store grid for a marked brand or disables the
    ''' store level and below for an unmarked one, and then reloads stores.
    ''' </summary>
    Private Sub gvMarcas_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles gvMarcas.FocusedRowChanged
        Try

            If Not IsNothing(gvMarcas.GetRow(e.FocusedRowHandle)) Then
                If (gvMarcas.GetRow(e.FocusedRowHandle)("ok") = True) Then
                    codigo_marca = gvMarcas.GetRow(e.FocusedRowHandle)("codigo_marca")
                Else
                    codigo_marca = 0
                End If
                ' codigo_marca ends as the focused row's code whichever branch ran above, so
                ' MarcarTiendas below loads stores for that brand even when it is unmarked.
                codigo_marca = gvMarcas.GetRow(e.FocusedRowHandle)("codigo_marca")
                ' ToString of a DBNull ok gives "", so a brand whose ok is null leaves all enabled
                ' states as they were.
                If gvMarcas.GetRow(e.FocusedRowHandle)("ok").ToString() <> "" Then
                    If gvMarcas.GetRow(e.FocusedRowHandle)("ok") Then
                        gcTienda.Enabled = True
                    Else
                        btnClonarTienda.Enabled = False
                        btnMarcarTodasLineas.Enabled = False
                        txtOUTL.Enabled = False
                        txtSafe.Enabled = False
                        gcTienda.Enabled = False
                        gcCategorias.Enabled = False
                        gcLineas.Enabled = False
                    End If
                End If
                ' Passes the iditem_temporada field, i.e. the last marked season, which need not
                ' be the season row currently focused.
                MarcarTiendas(iditem_temporada, codigo_marca)
            End If
        Catch ex As Exception
            ' Any exception while reading the row or loading stores disables the store level and
            ' everything below it before the message is shown.
            btnClonarTienda.Enabled = False
            btnMarcarTodasLineas.Enabled = False
            txtOUTL.Enabled = False
            txtSafe.Enabled = False
            gcTienda.Enabled = False
            gcCategorias.Enabled = False
            gcLineas.Enabled = False
            XtraMessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Store focus records idlocal and reloads categories for the current season, brand and store
    ''' before the enable check, so categories are listed even for an unmarked store.
    ''' </summary>
    Private Sub gvTienda_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles gvTienda.FocusedRowChanged
        ' Exceptions here are swallowed without a message, leaving controls in whatever state they
        ' reached before the failure.
        Try

            If Not IsNothing(gvTienda.GetRow(e.FocusedRowHandle)) Then
                idlocal = gvTienda.GetRow(e.FocusedRowHandle)("idlocal")
                MarcarCategoria(iditem_temporada, codigo_marca, gvTienda.GetRow(e.FocusedRowHandle)("idlocal"))
                ' Compares the string form, so a null ok counts as unmarked here, unlike the brand
                ' handler where it skips the enable logic.
                If gvTienda.GetRow(e.FocusedRowHandle)("ok").ToString() = "True" Then
                    gcCategorias.Enabled = True
                Else
                    gcCategorias.Enabled = False
                    btnClonarTienda.Enabled = False
                    gcLineas.Enabled = False
                    btnMarcarTodasLineas.Enabled = False
                    txtOUTL.Enabled = False
                    txtSafe.Enabled = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub gvCategorias_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles gvCategorias.FocusedRowChanged
        If Not IsNothing(gvCategorias.GetRow(e.FocusedRowHandle)) Then
            idcategoria = gvCategorias.GetRow(e.FocusedRowHandle)("idcategoria")
            If TBLineas.Select("IDCATEGORIA=" & idcategoria & "AND ok='True'").Length > 0 Then
                btnMarcarTodasLineas.Text = "Desmarcar Todos"
            Else
                btnMarcarTodasLineas.Text = "Marcar Todos"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler. While idcategoria is "0"
    ''' it does nothing. When the focused line is marked, its current safety stock and outline max
    ''' are written back through ActualizarLinea, so moving focus off or onto a marked line commits
    ''' its values.
    ''' </summary>
    Private Sub gvLineas_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
        If idcategoria <> "0" Then
            If Not IsNothing(gvLineas.GetRow(e.FocusedRowHandle)) Then
                idlinea = gvLineas.GetRow(e.FocusedRowHandle)("idlinea")
                ' ToString turns a DBNull value into "", which ActualizarLinea then stores as "0".
                safety_stock = gvLineas.GetRow(e.FocusedRowHandle)("safety_stock").ToString
                outline_max_linea = gvLineas.GetRow(e.FocusedRowHandle)("outline_max_linea").ToString
                If gvLineas.GetRow(e.FocusedRowHandle)("ok") = True Then
                    ActualizarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, idlinea, safety_stock, outline_max_linea)
                End If
                ' A null ok leaves the bulk button alone; an unmarked line disables the bulk
                ' button and both text boxes.
                If gvLineas.GetRow(e.FocusedRowHandle)("ok").ToString() <> "" Then
                    If gvLineas.GetRow(e.FocusedRowHandle)("ok") Then
                        btnMarcarTodasLineas.Enabled = True
                    Else
                        btnMarcarTodasLineas.Enabled = False
                        txtOUTL.Enabled = False
                        txtSafe.Enabled = False
                    End If
                End If
            End If
        End If
    End Sub

#Region " Métodos Privados "
    ''' <summary>
    ''' Appends a marked row to TBRepoTemp without looking for an existing one, so two calls for the
    ''' same season leave two rows. An id of "0" is skipped. A Nothing id also passes, because VB
    ''' compares a Nothing string to "0" as an empty string.
    ''' </summary>
    Private Sub ActualizarTemporada(ByVal pIdItem_Temporada As String, ByVal pNombreCategoria As String)
        If pIdItem_Temporada Is Nothing Or pIdItem_Temporada <> "0" Then
            Dim filaTemp As DataRow = TBRepoTemp.NewRow
            filaTemp.Item("iditem_temporada") = pIdItem_Temporada
            filaTemp.Item("ok") = "True"
            TBRepoTemp.Rows.Add(filaTemp)
        End If
    End Sub

    ''' <summary>
    ''' Upserts a marked brand row for a season. A code of "0" is replaced by GetFirstMarca(), and
    ''' if that still gives "0" nothing is written. On an existing row only ok changes in effect,
    ''' since the key columns are rewritten with the values that matched.
    ''' </summary>
    Private Sub ActualizarMarca(ByVal pIdItem_Temporada As String, ByVal pCodigo_Marca As String)
        If pIdItem_Temporada Is Nothing Or pIdItem_Temporada <> "0" Then
            Dim filaMarca As DataRow
            If pCodigo_Marca = "0" Then
                pCodigo_Marca = GetFirstMarca()
            End If
            If pCodigo_Marca Is Nothing Or pCodigo_Marca <> "0" Then
                ' Keys are concatenated unquoted, so the filter reads them as numbers: season "12"
                ' and brand "3" give "iditem_temporada=12 and codigo_marca_producto=3".
                ' FirstOrDefault takes the first row if several match.
                filaMarca = TBRepoMarcaProd.Select("iditem_temporada=" & pIdItem_Temporada & " and codigo_marca_producto=" & pCodigo_Marca).FirstOrDefault
                If IsNothing(filaMarca) Then
                    filaMarca = TBRepoMarcaProd.NewRow
                    filaMarca.Item("iditem_temporada") = pIdItem_Temporada
                    filaMarca.Item("codigo_marca_producto") = pCodigo_Marca
                    filaMarca.Item("ok") = "True"
                    TBRepoMarcaProd.Rows.Add(filaMarca)
                Else
                    filaMarca.Item("iditem_temporada") = pIdItem_Temporada
                    filaMarca.Item("codigo_marca_producto") = pCodigo_Marca
                    filaMarca.Item("ok") = "True"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same upsert for stores, keyed by season, brand and store. A "0" store is replaced by
    ''' GetFirstLocal(), while the brand is used exactly as passed.
    ''' </summary>
    Private Sub ActualizarTienda(ByVal pIdItem_Temporada As String, ByVal pCodigo_Marca As String, _
                                 ByVal pIdLocal As String)
        If pIdItem_Temporada Is Nothing Or pIdItem_Temporada <> "0" Then
            Dim filaTienda As DataRow
            If pIdLocal = "0" Then
                pIdLocal = GetFirstLocal()
            End If
            If pIdLocal <> "0" Then
                filaTienda = TBRepoLocal.Select("iditem_temporada=" & pIdItem_Temporada & " and codigo_marca_producto=" & pCodigo_Marca & " and idlocal=" & pIdLocal).FirstOrDefault
                If IsNothing(filaTienda) Then
                    filaTienda = TBRepoLocal.NewRow
                    filaTienda.Item("iditem_temporada") = pIdItem_Temporada
                    filaTienda.Item("codigo_marca_producto") = pCodigo_Marca
                    filaTienda.Item("idlocal") = pIdLocal
                    filaTienda.Item("ok") = "True"
                    TBRepoLocal.Rows.Add(filaTienda)
                    ' AcceptChanges marks the whole table Unchanged, so the new row and any other
                    ' pending rows in TBRepoLocal stop showing as Added or Modified. The update
                    ' path below does not call it.
                    TBRepoLocal.AcceptChanges()
                Else
                    filaTienda.Item("iditem_temporada") = pIdItem_Temporada
                    filaTienda.Item("codigo_marca_producto") = pCodigo_Marca
                    filaTienda.Item("idlocal") = pIdLocal
                    filaTienda.Item("ok") = "True"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Category upsert keyed by season, brand, store and category. After the write, MarcarLineas
    ''' receives the same four ids, including a category id substituted by GetFirstCategoria().
    ''' </summary>
    Private Sub ActualizarCategoria(ByVal pIdItem_Temporada As String, ByVal pCodigo_Marca As String, _
                                    ByVal pIdLocal As String, _
                                    ByVal pIdCategoria As String)
        If pIdItem_Temporada Is Nothing Or pIdItem_Temporada <> "0" Then
            Dim filaCategoria As DataRow
            If pIdCategoria = "0" Then
                pIdCategoria = GetFirstCategoria()
            End If
            If pIdCategoria Is Nothing Or pIdCategoria <> "0" Then
                filaCategoria = TBRepoCategorias.Select("iditem_temporada=" & pIdItem_Temporada & " and codigo_marca_producto=" _
                                                        & pCodigo_Marca & " and idlocal=" & pIdLocal & " and idcategoria=" & pIdCategoria).FirstOrDefault
                If IsNothing(filaCategoria) Then
                    filaCategoria = TBRepoCategorias.NewRow
                    filaCategoria.Item("iditem_temporada") = pIdItem_Temporada
                    filaCategoria.Item("codigo_marca_producto") = pCodigo_Marca
                    filaCategoria.Item("idlocal") = pIdLocal
                    filaCategoria.Item("idcategoria") = pIdCategoria
                    filaCategoria.Item("ok") = "True"
                    TBRepoCategorias.Rows.Add(filaCategoria)
                Else
                    filaCategoria.Item("iditem_temporada") = pIdItem_Temporada
                    filaCategoria.Item("codigo_marca_producto") = pCodigo_Marca
                    filaCategoria.Item("idlocal") = pIdLocal
                    filaCategoria.Item("idcategoria") = pIdCategoria
                    filaCategoria.Item("ok") = "True"
                End If
                MarcarLineas(pIdItem_Temporada, pCodigo_Marca, pIdLocal, pIdCategoria)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Line upsert keyed by five ids; a missing or blank safety stock or outline max is stored as
    ''' "0". Returns False only when the line id is still "0" after GetFirstLinea(). A season of "0"
    ''' skips the write but still returns True.
    ''' </summary>
    Private Function ActualizarLinea(ByVal pIdItem_Temporada As String, ByVal pCodigo_Marca As String, _
                                     ByVal pIdLocal As String, _
                                     ByVal pIdCategoria As String, _
                                     ByVal pIdLinea As String, _
                                     ByVal pSafety_Stock As String, _
                                     ByVal pOutline_Max_Linea As String) As Boolean
        If pIdItem_Temporada Is Nothing Or pIdItem_Temporada <> "0" Then
            Dim filaLinea As DataRow
            If pIdLinea = "0" Then
                pIdLinea = GetFirstLinea()
            End If
            If pIdLinea Is Nothing Or pIdLinea <> "0" Then
                If pSafety_Stock Is Nothing Or pSafety_Stock = "" Then
                    pSafety_Stock = "0"
                End If
                If pOutline_Max_Linea Is Nothing Or pOutline_Max_Linea = "" Then
                    pOutline_Max_Linea = "0"
                End If
                filaLinea = TBRepoLinea.Select("iditem_temporada=" & pIdItem_Temporada & " and codigo_marca_producto=" _
                                               & pCodigo_Marca & " and idlocal=" & pIdLocal & " and idcategoria=" & pIdCategoria & " and idlinea=" & pIdLinea).FirstOrDefault
                If IsNothing(filaLinea) Then
                    filaLinea = TBRepoLinea.NewRow
                    filaLinea.Item("iditem_temporada") = pIdItem_Temporada
                    filaLinea.Item("codigo_marca_producto") = pCodigo_Marca
                    filaLinea.Item("idlocal") = pIdLocal
                    filaLinea.Item("idcategoria") = pIdCategoria
                    filaLinea.Item("idlinea") = pIdLinea
                    filaLinea.Item("safety_stock") = pSafety_Stock
                    filaLinea.Item("outline_max_linea") = pOutline_Max_Linea
                    filaLinea.Item("ok") = "True"
                    TBRepoLinea.Rows.Add(filaLinea)
                Else
                    filaLinea.Item("iditem_temporada") = pIdItem_Temporada
                    filaLinea.Item("codigo_marca_producto") = pCodigo_Marca
                    filaLinea.Item("idlocal") = pIdLocal
                    filaLinea.Item("idcategoria") = pIdCategoria
                    filaLinea.Item("idlinea") = pIdLinea
                    filaLinea.Item("safety_stock") = pSafety_Stock
                    filaLinea.Item("outline_max_linea") = pOutline_Max_Linea
                    filaLinea.Item("ok") = "True"
                End If
            Else
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds season flags: every TBTemporadas row is cleared, then set True when TBRepoTemp has
    ''' a row with the same id. That selection row's ok is set True as well, and the grid is
    ''' rebound.
    ''' </summary>
    Private Sub MarcarTemporada(ByVal pIdItem_Temporada As String)

        For Each pRowTemp As DataRow In TBTemporadas.Rows
            pRowTemp("ok") = False
            Dim filaTemp As DataRow = TBRepoTemp.AsEnumerable.FirstOrDefault(Function(x As DataRow) x.Item("iditem_temporada") = pRowTemp.Item("iditem_temporada"))
            If Not IsNothing(filaTemp) Then
                pRowTemp("ok") = True
                filaTemp.Item("ok") = True
            End If
        Next
        gcTemporadas.DataSource = TBTemporadas
        gvTemporadas.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Resets codigo_marca, then marks each brand that TBRepoMarcaProd holds for the season. The
    ''' first marked brand in TBMarcas order becomes codigo_marca. For brands A, B and C with B and
    ''' C selected, codigo_marca = B. With none selected it stays 0.
    ''' </summary>
    Private Sub MarcarMarcas(ByVal pIdItem_Temporada As String)
        codigo_marca = 0
        Dim pConta As Integer = 0
        For Each pRowMarc As DataRow In TBMarcas.Rows
            pRowMarc("ok") = False
            Dim filaMarc As DataRow = TBRepoMarcaProd.AsEnumerable.FirstOrDefault(Function(x As DataRow) x.Item("codigo_marca_producto") = pRowMarc.Item("codigo_marca") AndAlso x.Item("iditem_temporada") = pIdItem_Temporada)
            If Not IsNothing(filaMarc) Then
                pRowMarc("ok") = True
                filaMarc("ok") = True
                pConta = pConta + 1
                If pConta = 1 Then
                    codigo_marca = filaMarc("codigo_marca_producto")
                End If
            End If
        Next

        ' The store level is loaded before the brand grid is rebound, using 0 when no brand is
        ' selected for the season.
        MarcarTiendas(pIdItem_Temporada, codigo_marca)
        ' Accepting changes keeps the ok flags written above from counting as pending edits in
        ' TBMarcas.
        TBMarcas.AcceptChanges()
        gcMarcas.DataSource = TBMarcas
        gvMarcas.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Clears idlocal, then marks each store of the brand that TBRepoLocal holds for the season and
    ''' brand; the first marked store becomes idlocal. If the brand has no store rows, every row in
    ''' TBTienda has its flag cleared instead.
    ''' </summary>
    Private Sub MarcarTiendas(ByVal pIdItem_Temporada As String, ByVal pCodigo_Marca As String)
        idlocal = 0
        Dim pConta As Integer = 0
        Dim pRowTie As DataRow = TBTienda.Select("CODIGO_MARCA=" & pCodigo_Marca).FirstOrDefault
        If Not pRowTie Is Nothing Then
            For Each ppRowTie As DataRow In TBTienda.Select("CODIGO_MARCA=" & pCodigo_Marca)
                ppRowTie("ok") = False
                Dim filaTie As DataRow = TBRepoLocal.AsEnumerable.FirstOrDefault(Function(x As DataRow) x.Item("idlocal") = ppRowTie.Item("IDLOCAL") AndAlso x.Item("iditem_temporada") = pIdItem_Temporada AndAlso x.Item("codigo_marca_producto") = pCodigo_Marca)
                If Not IsNothing(filaTie) Then
                    ppRowTie("ok") = True
                    filaTie("ok") = True
                    pConta = pConta + 1
                    If pConta = 1 Then
                        idlocal = filaTie("idlocal")
                    End If
                End If
            Next
        Else
            For Each rowTie As DataRow In TBTienda.Rows
                rowTie("ok") = False
            Next
        End If

        Dim pMarca As String
        ' A brand of "0" makes the grid show brand 1's stores, while MarcarCategoria below still
        ' receives "0" as the brand.
        If pCodigo_Marca = "0" Then
            pMarca = "1"
        Else
            pMarca = pCodigo_Marca
        End If
        ' Categories are loaded for the first marked store (or 0) before the store grid is
        ' rebound.
        MarcarCategoria(pIdItem_Temporada, pCodigo_Marca, idlocal)

        Dim dview As New DataView(TBTienda)
        dview.RowFilter = "CODIGO_MARCA=" & pMarca
        TBTienda.AcceptChanges()
        gcTienda.DataSource = dview
        gvTienda.BestFitColumns()
        ' After rebinding, idlocal becomes the focused store's id when there is a focused row, so
        ' it can differ from the store passed to MarcarCategoria above.
        If Not IsNothing(gvTienda.GetFocusedDataRow) Then idlocal = gvTienda.GetFocusedDataRow.Item("IdLocal")
        ' The clone button follows the store grid's enabled state.
        btnClonarTienda.Enabled = gcTienda.Enabled

    End Sub

#End Region

End Class
