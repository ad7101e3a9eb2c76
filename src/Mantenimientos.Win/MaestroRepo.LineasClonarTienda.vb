' Partial code of the MaestroRepo form that manages the lines of a category in a grid and clones
' one store's setup to another. Edits in the line grid and the mark-all toggle pass the shared
' season, brand, store, category and line fields to ActualizarLinea or DesmarcarLinea. The
' GetFirst helpers pick the first row of each table, or "0" when the table is empty. The clone
' button opens a modal dialog and, on success, reloads the grids through MarcarGrillas and Inicio.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.IO.Compression
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports Utilitarios
Imports Reportes.Win
Imports TelviZo.BusinessEntities.DatosGenerales
Imports DevExpress.Printing.Core
Imports DevExpress.Utils
Imports System.Linq
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessLogic.UnoffGRepo_BL
Imports System.Data.DataRowExtensions
Imports System.Data.SqlTypes
Imports TelviZo.BusinessEntities.Retail
Partial Public Class MaestroRepo
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub gvLineas_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLineas.CellValueChanged

        ' "0" is the value the GetFirst helpers return for an empty table, so no filter is set
        ' then. The filter is built by concatenation, so idcategoria must hold numeric text.
        If idcategoria <> "0" Then
            gvLineas.ActiveFilterString = "[IDCATEGORIA] = " & idcategoria
        End If

        ' The edited row's values are copied into the shared fields before they are sent on, so
        ' any cell edit resends the whole row.
        idlinea = gvLineas.GetRow(e.RowHandle)("idlinea")
        safety_stock = gvLineas.GetRow(e.RowHandle)("safety_stock").ToString()
        outline_max_linea = gvLineas.GetRow(e.RowHandle)("outline_max_linea").ToString()

        ' The "ok" checkbox decides the call. Checked saves the line with its SS and outline
        ' values; unchecked unmarks it.
        If gvLineas.GetRow(e.RowHandle)("ok") = True Then
            ActualizarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, idlinea, safety_stock, outline_max_linea)
        Else
            DesmarcarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, idlinea)
        End If

    End Sub

    ''' <summary>
    ''' Each GetFirst helper returns the key of the table's first row as text, or "0" when the table
    ''' has no rows.
    ''' </summary>
    Private Function GetFirstMarca() As String

        Dim Row As DataRow
        Row = TBMarcas.AsEnumerable().FirstOrDefault()

        If (Row Is Nothing) Then
            Return "0"
        Else
            Return Row("codigo_marca").ToString()
        End If

    End Function
    ''' <summary>
    ''' With no declared return type, this returns Object.
    ''' </summary>
    Private Function GetFirstLocal()

        Dim Row As DataRow
        Row = TBTienda.AsEnumerable().FirstOrDefault()

        If (Row Is Nothing) Then
            Return "0"
        Else
            Return Row("idlocal").ToString()
        End If

    End Function
    Private Function GetFirstCategoria() As String

        Dim Row As DataRow
        Row = TBCategorias.AsEnumerable().FirstOrDefault()

        If (Row Is Nothing) Then
            Return "0"
        Else
            Return Row("idcategoria").ToString()
        End If

    End Function
    Private Function GetFirstLinea() As String


        Dim Row As DataRow
        ' Only lines of the current idcategoria are considered. If the category has none, the
        ' result is "0".
        Row = TBLineas.AsEnumerable().FirstOrDefault(Function(fila) fila("IDCATEGORIA") = idcategoria)

        If (Row Is Nothing) Then
            Return "0"
        Else
            Return Row("idlinea").ToString()
        End If

    End Function

    Private Sub gcLineas_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub gcCategorias_Click(sender As Object, e As EventArgs) Handles gcCategorias.Click

    End Sub

    Private Sub btnMarcarTodasLineas_Click(sender As Object, e As EventArgs) Handles btnMarcarTodasLineas.Click

        If btnMarcarTodasLineas.Text = "Marcar Todos" Then

            If txtSafe.EditValue = "" Then
                AlertControl1.Show(Me, "Actualización de Registro", "Ingrese SS", "Ingrese SS", My.Resources.warning1)
                txtSafe.Focus()
                Exit Sub
            End If

            btnMarcarTodasLineas.Text = "Desmarcar Todos"

            Dim row As DataRow


            ' Every line of the current category is saved with the same SS and OUTL box values.
            ' MarcarLineas then runs once for the category.
            Dim rows() = TBLineas.Select("IDCATEGORIA=" & idcategoria)


            For i = 0 To rows.Length - 1
                row = rows(i)
                ActualizarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, row("idlinea").ToString(), txtSafe.EditValue, txtOUTL.EditValue)
            Next

            MarcarLineas(iditem_temporada, codigo_marca, idlocal, idcategoria)
        Else


            ' Unmarking clears both boxes first, then unmarks each line of the category.
            txtOUTL.EditValue = Nothing
            txtSafe.EditValue = Nothing

            btnMarcarTodasLineas.Text = "Marcar Todos"

            Dim row As DataRow

            Dim rows() = TBLineas.Select("IDCATEGORIA=" & idcategoria)

            For i = 0 To rows.Length - 1
                row = rows(i)
                DesmarcarLinea(iditem_temporada, codigo_marca, idlocal, idcategoria, row("idlinea").ToString())
            Next
        End If


    End Sub

    Private Sub btnClonarTienda_Click(sender As Object, e As EventArgs) Handles btnClonarTienda.Click

        Dim FormClonarTiendaRepo As New MaestroRepoClonarTienda

        ' Two separate copies let the dialog change its origin and destination lists without
        ' affecting each other or TBTienda.
        FormClonarTiendaRepo.TBTiendaDestino = TBTienda.Copy()
        FormClonarTiendaRepo.TBTiendaOrigen = TBTienda.Copy()
        FormClonarTiendaRepo.iditem_temporada = iditem_temporada
        FormClonarTiendaRepo.codigo_marca_producto = codigo_marca

        FormClonarTiendaRepo.ShowDialog()

        ' A Tag of 1 means the dialog finished the clone. Only then are the grids reloaded, using
        ' the season and brand the dialog holds, and the button is disabled.
        If FormClonarTiendaRepo.Tag = 1 Then

            MarcarGrillas(FormClonarTiendaRepo.iditem_temporada, FormClonarTiendaRepo.codigo_marca_producto)
            Inicio()
            btnClonarTienda.Enabled = False
            AlertControl1.Show(Me, "Clonación de Tienda", "Se clono exitósamente", "Ok", My.Resources.ok)

        End If

        ' ShowDialog does not dispose the form on close, so it is disposed here.
        FormClonarTiendaRepo.Dispose()

    End Sub

    ''' <summary>
    ''' The order matters: TBRepoLocal is reloaded and gets its "ok" column before MarcarTiendas
    ''' runs. The parameters share names with the form fields and hide them here.
    ''' </summary>
    Private Sub MarcarGrillas(iditem_temporada As Integer, codigo_marca_producto As Integer)

        MarcarTemporada(iditem_temporada)
        MarcarMarcas(iditem_temporada)

        TBRepoLocal = BL.TraerRepoLocal(iditem_temporada, codigo_marca_producto)

        TBRepoLocal.Columns.Add("ok", GetType(Boolean))

        MarcarTiendas(iditem_temporada, codigo_marca_producto)

    End Sub

End Class
