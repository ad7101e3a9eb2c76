' Drives a five-level drill-down of tick boxes (season, brand, store, category, line) by keeping
' the display tables (TBMarcas, TBTienda, TBCategorias, TBLineas) in step with the saved selection
' tables (TBRepoTemp, TBRepoMarcaProd, TBRepoLocal, TBRepoCategorias, TBRepoLinea). The Marcar
' methods read the saved rows for the current season, brand and store and tick the matching
' display rows. The Desmarcar methods form a cascade: each deletes the saved rows at its own
' level, then calls the next level down with a blank key so everything beneath is cleared too. The
' grid click handlers store the clicked key in form fields and enable only the next grid when the
' clicked row is ticked.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.Model
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Linq
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports DevExpress.Data.Mask
Imports DevExpress.XtraPivotGrid

Partial Public Class MaestroRepo
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarar"


    ''' <summary>
    ''' Ticks every category that has a saved row for this season, brand and store. Clears the ok
    ''' flag first so categories from a previous store do not stay ticked.
    ''' </summary>
    Private Sub MarcarCategoria(ByVal pIdItem_Temporada As String, ByVal pCodigo_Marca As String, ByVal pIdLocal As String)
        ' Reset so that, with no saved category, 0 is passed to MarcarLineas and the line grid
        ' uses its fallback filter.
        idcategoria = 0
        Dim cont As Integer = 0
        For Each row As DataRow In TBCategorias.Rows
            row("ok") = False
            ' Looks for the saved row for this exact season, brand, store and category. That row's
            ' ok flag is also set so both tables agree.
            Dim r As DataRow = TBRepoCategorias.AsEnumerable.FirstOrDefault(Function(x) x("iditem_temporada") = pIdItem_Temporada _
                                                                         AndAlso x("codigo_marca_producto") = pCodigo_Marca _
                                                                         AndAlso x("idlocal") = pIdLocal _
                                                                         AndAlso x("idcategoria") = row("idcategoria"))
            If Not IsNothing(r) Then
                row("ok") = True
                r("ok") = True
                cont += 1

                ' Only the first ticked category in table order is kept. For example, if
                ' categories 2 and 5 are both saved, idcategoria ends up as 2 and its lines are
                ' the ones shown.
                If cont = 1 Then
                    idcategoria = r("idcategoria")
                End If
            End If
        Next

        ' Loads the lines before the flags are committed. AcceptChanges then clears the row states
        ' of the category table in one step.
        MarcarLineas(pIdItem_Temporada, pCodigo_Marca, pIdLocal, idcategoria)
        TBCategorias.AcceptChanges()

        gcCategorias.DataSource = TBCategorias
        gvCategorias.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Ticks the lines of one category that are saved for the given season, brand and store. It
    ''' copies their safety_stock and outline_max_linea values into the line grid and sets the
    ''' caption of the mark-all button.
    ''' </summary>
    Private Sub MarcarLineas(ByVal pIdItem_Temporada As String, ByVal pCodigo_Marca As String, ByVal pIdLocal As String, _
                             ByVal pIdCategoria As String)

        ' Only checks whether the category has any lines at all. This decides whether to reset
        ' just that category's lines or every line.
        Dim rLinea As DataRow = TBLineas.Select("IDCATEGORIA=" & pIdCategoria).FirstOrDefault

        Dim TBRepoLinea_ As DataTable = TBRepoLinea


        ' The key values are joined into the filter as they stand, so each must be text the
        ' DataTable expression syntax accepts as a literal, such as a number.
        Dim rrr As DataRow() = TBRepoLinea_.[Select]("iditem_temporada=" & pIdItem_Temporada & " And codigo_marca_producto=" & pCodigo_Marca & " And idlocal=" & pIdLocal & " And idcategoria = " & pIdCategoria)

        Dim ok As Boolean


        ' Only this category's lines are reset, so lines of other categories, which are hidden by
        ' the grid filter, keep their values.
        If Not rLinea Is Nothing Then

            For Each row As DataRow In TBLineas.Select("IDCATEGORIA=" & pIdCategoria)
                row("ok") = False
                row("safety_stock") = DBNull.Value
                row("outline_max_linea") = DBNull.Value
                ' ok becomes True once any line of the category matches, and that decides the
                ' button caption below.

                For Each r As DataRow In rrr
                    If r("idlinea") = row("idlinea") Then
                        row("ok") = True
                        row("safety_stock") = r("safety_stock")
                        row("outline_max_linea") = r("outline_max_linea")
                        ' After the loop, idlinea holds the last matching line in the order of the
                        ' saved rows.
                        idlinea = r("idlinea")
                        ok = True
                    End If
                Next

            Next
        Else
            ' With no lines for this category, including the 0 case from MarcarCategoria, every
            ' line row is cleared.
            For Each row As DataRow In TBLineas.Rows
                row("ok") = False
                row("safety_stock") = DBNull.Value
                row("outline_max_linea") = DBNull.Value
            Next
        End If

        TBLineas.AcceptChanges()

        gcLineas.DataSource = TBLineas

        ' This tests pIdCategoria. When it is 0 (no ticked category), the grid falls back to
        ' showing category 1.
        If pIdCategoria <> "0" Then
            gvLineas.ActiveFilterString = "[IDCATEGORIA] = " & pIdCategoria
        Else
            gvLineas.ActiveFilterString = "[IDCATEGORIA] = 1 "
        End If
        gvLineas.BestFitColumns()

        If ok = True Then
            btnMarcarTodasLineas.Text = "Desmarcar Todos"

        Else
            btnMarcarTodasLineas.Text = "Marcar Todos"
        End If

        ' These controls copy whatever enabled state the line grid already has. The category click
        ' handler sets them again right after calling this.
        btnMarcarTodasLineas.Enabled = gcLineas.Enabled
        txtOUTL.Enabled = gcLineas.Enabled
        txtSafe.Enabled = gcLineas.Enabled

    End Sub

    ''' <summary>
    ''' Top of the clearing cascade. Does nothing for a blank season; otherwise it unticks all
    ''' brands, deletes the season's rows from TBRepoTemp and clears every level below.
    ''' </summary>
    Private Sub DesmarcarTemporada(ByVal piditem_temporada As String)
        If piditem_temporada <> "" Then
            For Each rtemp As DataRow In TBMarcas.Rows
                rtemp("ok") = False
            Next

            For Each rtemp As DataRow In TBRepoTemp.AsEnumerable.Where(Function(dr) dr("iditem_temporada") = piditem_temporada)
                rtemp.Delete()
            Next

            ' The cascade runs before TBRepoTemp commits its own deletions.
            DesmarcarMarca(piditem_temporada)

            TBRepoTemp.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' With no brand given, every saved brand row of the season is removed. With a brand, only that
    ''' brand's rows go, and then the call passes down to the stores.
    ''' </summary>
    Private Sub DesmarcarMarca(ByVal piditem_temporada As String, Optional ByVal pidMarca As String = "")
        Dim condicion As String

        If piditem_temporada <> "" Then
            condicion = "iditem_temporada=" & piditem_temporada
        End If
        If pidMarca <> "" Then
            condicion = condicion & " and codigo_marca_producto = " & pidMarca
        End If

        Dim rTempMarcaprod = TBRepoMarcaProd.Select(condicion)

        For Each rlocal As DataRow In rTempMarcaprod
            rlocal.Delete()
        Next

        TBRepoMarcaProd.AcceptChanges()

        ' Brand ticks are cleared wholesale when clearing a whole season or when no saved brand
        ' rows are left. Otherwise only the named brand is unticked.
        If pidMarca = "" Or TBRepoMarcaProd.Rows.Count = 0 Then
            For Each rmrc As DataRow In TBMarcas.Rows
                rmrc("ok") = False
            Next
        Else
            For Each rmrc As DataRow In TBMarcas.Select("codigo_marca = " & pidMarca)
                rmrc("ok") = False
            Next
        End If

        ' A blank store makes DesmarcarTienda clear every store, category and line under this
        ' season and brand.
        DesmarcarTienda(piditem_temporada, pidMarca, "")

        TBMarcas.AcceptChanges()

        gcMarcas.DataSource = TBMarcas
        gvMarcas.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Deletes the saved store rows for the season, brand and optional store, unticks the matching
    ''' stores and cascades to categories. It then locks the line controls and rebinds the store
    ''' grid to a view of one brand.
    ''' </summary>
    Private Sub DesmarcarTienda(ByVal piditem_temporada As String, ByVal pidMarca As String, ByVal pidTienda As String)
        Dim condicion As String
        Dim DefaultDV As DataView
        Dim dvfv As String


        ' A season of "0" is treated like no season, so it adds no term to the filter.
        If piditem_temporada = "0" Then piditem_temporada = ""
        If piditem_temporada <> "" Then
            condicion = "iditem_temporada=" & piditem_temporada
        End If

        If pidMarca <> "" Then
            condicion = condicion & " and codigo_marca_producto = " & pidMarca
        End If
        If pidTienda <> "" Then
            condicion = condicion & " and idlocal=" & pidTienda
        End If

        Dim rRepoLocal = TBRepoLocal.Select(condicion)

        For Each rlocal As DataRow In rRepoLocal
            rlocal.Delete()
        Next

        TBRepoLocal.AcceptChanges()

        ' Works like the brand level: untick all stores unless a single store was named and saved
        ' store rows remain.
        If pidTienda = "" Or TBRepoLocal.Rows.Count = 0 Then

            For Each rtnd As DataRow In TBTienda.Rows
                rtnd("ok") = False
            Next
        Else
            For Each rtnd As DataRow In TBTienda.Select("IDLOCAL = " & pidTienda & " AND CODIGO_MARCA=" & pidMarca)
                rtnd("ok") = False
            Next
        End If

        DesmarcarCategoria(piditem_temporada, pidMarca, pidTienda, "")
        ' Lines cannot be edited until a category is clicked again, so the button, grid and inputs
        ' are reset and disabled here.
        btnMarcarTodasLineas.Text = "Marcar Todos"
        btnMarcarTodasLineas.Enabled = False
        gcLineas.Enabled = False
        txtOUTL.EditValue = ""
        txtSafe.EditValue = ""
        txtOUTL.Enabled = False
        txtSafe.Enabled = False
        ' Without a brand, the store view falls back to brand 1.
        If pidMarca = "" Then dvfv = "1" Else dvfv = pidMarca


        ' Binding a filtered DataView rather than the table lets the grid show one brand's stores
        ' while TBTienda keeps all of them.
        DefaultDV = New DataView(TBTienda)
        DefaultDV.RowFilter = "CODIGO_MARCA=" & dvfv
        TBTienda.AcceptChanges()

        gcTienda.DataSource = DefaultDV
        gvTienda.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Unticks one category, or all of them when pidCategoria is blank, and deletes the matching
    ''' saved category rows. It then clears every line for the same season, brand and store.
    ''' </summary>
    Private Sub DesmarcarCategoria(ByVal piditem_temporada As String, ByVal pidmarca As String, ByVal pidTienda As String, _
                                   ByVal pidCategoria As String)
        Dim condicion As String = String.Empty

        If piditem_temporada <> "" Then
            condicion = "iditem_temporada=" & piditem_temporada
        End If
        If pidmarca <> "" Then
            condicion = condicion & " and codigo_marca_producto = " & pidmarca
        End If
        If pidTienda <> "" Then
            condicion = condicion & " and idlocal=" & pidTienda
        End If
        If pidCategoria <> "" Then
            condicion = condicion & " and idcategoria=" & pidCategoria
        End If


        ' A named category must exist in TBCategorias, because its row is used without a check for
        ' Nothing.
        If pidCategoria = "" Then
            For Each rcat As DataRow In TBCategorias.Rows
                rcat("ok") = False
            Next
        Else
            Dim rcat As DataRow = TBCategorias.AsEnumerable.FirstOrDefault(Function(dr) dr("idcategoria") = pidCategoria)
            rcat("ok") = False
        End If

        Dim rRepoCategoria = TBRepoCategorias.Select(condicion)

        For Each rlocal As DataRow In rRepoCategoria
            rlocal.Delete()
        Next

        TBRepoCategorias.AcceptChanges()

        ' Category and line are passed as blank, so all saved lines under this season, brand and
        ' store are removed, not only those of one category.
        DesmarcarLinea(piditem_temporada, pidmarca, pidTienda, "", "")
        TBRepoCategorias.AcceptChanges()

        TBCategorias.AcceptChanges()

        gcCategorias.DataSource = TBCategorias
        gvCategorias.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Clears line ticks and their stock values, then deletes the saved line rows that match every
    ''' key given. Blank keys drop out of the filter.
    ''' </summary>
    Private Sub DesmarcarLinea(ByVal pIdItem_Temporada As String, ByVal pCodigo_Marca As String, ByVal pIdLocal As String, _
                               ByVal pIdCategoria As String, ByVal pIdLinea As String)
        Dim condicion As String = String.Empty

        If pIdItem_Temporada <> "" Then
            condicion = "iditem_temporada=" & pIdItem_Temporada
        End If
        If pCodigo_Marca <> "" Then
            condicion = condicion & " and codigo_marca_producto = " & pCodigo_Marca
        End If
        If pIdLocal <> "" Then
            condicion = condicion & " and idlocal=" & pIdLocal
        End If
        If pIdCategoria <> "" Then
            condicion = condicion & " and idcategoria=" & pIdCategoria
        End If
        If pIdLinea <> "" Then
            condicion = condicion & " and idlinea=" & pIdLinea
        End If

        ' A blank line means clear all lines. It also removes the first saved category row that
        ' matches the same filter.
        If pIdLinea = "" Then
            For Each rlin As DataRow In TBLineas.Rows
                rlin("ok") = False
                rlin("outline_max_linea") = DBNull.Value
                rlin("safety_stock") = DBNull.Value
            Next

            Dim rr As DataRow = TBRepoCategorias.Select(condicion).FirstOrDefault()

            If Not rr Is Nothing Then
                ' The ok flag is nulled inside an edit block before the row is deleted.
                ' AcceptChanges below then removes the row from the table.
                rr.BeginEdit()
                rr("ok") = DBNull.Value
                rr.EndEdit()


                rr.Delete()
            End If

            TBRepoCategorias.AcceptChanges()
        Else
            ' With a named line, only that display row is reset. Saved category rows are left
            ' alone.
            Dim rCategoria As DataRow = TBLineas.AsEnumerable.FirstOrDefault(Function(x) x("idlinea") = pIdLinea)

            If Not rCategoria Is Nothing Then
                rCategoria("ok") = False
                rCategoria("outline_max_linea") = DBNull.Value
                rCategoria("safety_stock") = DBNull.Value
            End If
        End If


        ' The same filter is reused, so with a blank line this removes every saved line under the
        ' given keys.
        Dim rRepoLinea = TBRepoLinea.Select(condicion)

        For Each rlocal As DataRow In rRepoLinea
            rlocal.Delete()
        Next

        TBRepoLinea.AcceptChanges()

        TBLineas.AcceptChanges()

        gcLineas.DataSource = TBLineas
        gvLineas.BestFitColumns()
    End Sub


#End Region

    ''' <summary>
    ''' A ticked season enables only the brand grid. An unticked one disables every grid, button and
    ''' input below it.
    ''' </summary>
    Private Sub gvTemporadas_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gvTemporadas.RowCellClick
        If Not IsNothing(gvTemporadas.GetRow(e.RowHandle)) Then
            Dim row = gvTemporadas.GetRow(e.RowHandle)
            ' The ok value is compared with the text "True", which matches a boolean True under
            ' Visual Basic's loose comparison.
            If row("ok") = "True" Then
                gcMarcas.Enabled = True
            Else
                gcMarcas.Enabled = False
                gcTienda.Enabled = False
                gcCategorias.Enabled = False
                gcLineas.Enabled = False
                btnClonarTienda.Enabled = False
                btnMarcarTodasLineas.Enabled = False
                txtOUTL.Enabled = False
                txtSafe.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the clicked brand for later levels and loads its stores before the enabled state is
    ''' decided.
    ''' </summary>
    Private Sub gvMarcas_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gvMarcas.RowCellClick
        If Not IsNothing(gvMarcas.GetRow(e.RowHandle)) Then
            ' codigo_marca is read later by the store click handler when it loads categories.
            codigo_marca = gvMarcas.GetRow(e.RowHandle)("codigo_marca")
            MarcarTiendas(iditem_temporada, gvMarcas.GetRow(e.RowHandle)("codigo_marca"))

            If gvMarcas.GetRow(e.RowHandle)("ok") = "True" Then

                gcTienda.Enabled = True
                btnClonarTienda.Enabled = True

            Else
                gcTienda.Enabled = False
                gcCategorias.Enabled = False
                gcLineas.Enabled = False
                btnClonarTienda.Enabled = False
                btnMarcarTodasLineas.Enabled = False
                txtOUTL.Enabled = False
                txtSafe.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Loads the categories saved for the clicked store. Any exception is shown to the user in a
    ''' message box instead of propagating.
    ''' </summary>
    Private Sub gvTienda_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gvTienda.RowCellClick
        Try
            If Not IsNothing(gvTienda.GetRow(e.RowHandle)) Then
                MarcarCategoria(iditem_temporada, codigo_marca, gvTienda.GetRow(e.RowHandle)("idlocal"))

                If gvTienda.GetRow(e.RowHandle)("ok") = "True" Then

                    gcCategorias.Enabled = True
                Else
                    gcCategorias.Enabled = False
                    gcLineas.Enabled = False
                    btnClonarTienda.Enabled = False
                    btnMarcarTodasLineas.Enabled = False
                    txtOUTL.Enabled = False
                    txtSafe.Enabled = False
                End If


            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the form's idlocal field rather than a value from the clicked row, together with the
    ''' stored season and brand.
    ''' </summary>
    Private Sub gvCategorias_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gvCategorias.RowCellClick
        If Not IsNothing(gvCategorias.GetRow(e.RowHandle)) Then
            ' Enabled states that MarcarLineas copies from the line grid are overwritten just
            ' below, based on whether the clicked category is ticked.
            MarcarLineas(iditem_temporada, codigo_marca, idlocal, gvCategorias.GetRow(e.RowHandle)("idcategoria"))

            If gvCategorias.GetRow(e.RowHandle)("ok") = "True" Then

                gcLineas.Enabled = True
                btnMarcarTodasLineas.Enabled = True
                txtOUTL.Enabled = True
                txtSafe.Enabled = True
            Else
                gcLineas.Enabled = False
                btnMarcarTodasLineas.Enabled = False
                txtOUTL.Enabled = False
                txtSafe.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Clicking a line only toggles the mark-all button and the two stock inputs. It does not
    ''' change any data.
    ''' </summary>
    Private Sub gvLineas_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gvLineas.RowCellClick
        If Not IsNothing(gvLineas.GetRow(e.RowHandle)) Then
            Dim row = gvLineas.GetRow(e.RowHandle)
            If row("ok") = "True" Then

                btnMarcarTodasLineas.Enabled = True
                txtOUTL.Enabled = True
                txtSafe.Enabled = True
            Else
                btnMarcarTodasLineas.Enabled = False
                txtOUTL.Enabled = False
                txtSafe.Enabled = False
            End If

        End If
    End Sub


End Class
