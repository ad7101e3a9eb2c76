' Clones reposition categories and lines from one origin store to destination stores for a season
' item and brand. Loading runs inicio, which fills the origin lookup and the destination grid, the
' grid being bound to dtd. Saving commits the grid edit, runs validar and preparar, and then calls
' BL.ClonarTienda. Before the form loads, codigo_marca_producto, iditem_temporada and both store
' tables must be set. Tag becomes 1 only after ClonarTienda returns without error.
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class MaestroRepoClonarTienda

    Dim BL As New Reposiciones_Repo_BL
    Dim TBLineas As New DataTable
    Dim TBCategorias As New DataTable

    Dim dt As DataTable
    Dim dtd As DataTable

    ''' <summary>
    ''' Shadows the form's own Tag property with an integer result flag.
    ''' </summary>
    Public Tag As Integer
    Public iditem_temporada As Integer
    Public codigo_marca_producto As Integer
    Public TBTiendaOrigen As New DataTable
    Public TBTiendaDestino As New DataTable


    Public Sub inicio()
        Try


            Dim dv As DataView = TBTiendaOrigen.DefaultView
            ' The filter is set on the table's DefaultView, so it stays on that view after the
            ' form closes.
            dv.RowFilter = "ok=True and CODIGO_MARCA =" & codigo_marca_producto
            cbTienda.Properties.DataSource = dv


            ' Ticked destination rows of this brand are removed, and AcceptChanges makes the
            ' removal final. For example, three brand rows with one ticked leave two in the grid.
            Dim TBtemp() = TBTiendaDestino.Select("ok=True and CODIGO_MARCA =" & codigo_marca_producto)
            For Each x As DataRow In TBtemp
                x.Delete()
            Next

            TBTiendaDestino.AcceptChanges()

            Dim dvd As DataView = TBTiendaDestino.DefaultView
            dvd.RowFilter = " CODIGO_MARCA =" & codigo_marca_producto
            ' dtd is a copy of the brand's rows only, so Select and Rows see just what the grid shows.
            dtd = dvd.ToTable()

            gcTienda.DataSource = dtd
            gvTienda.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub producto()

    End Sub
    Public Sub eliminar()
    End Sub
    
    Public Sub salir()

    End Sub
    ''' <summary>
    ''' Returns True when input is invalid. Both checks run, so two alerts can appear at once.
    ''' </summary>
    Function validar() As Boolean
        Dim rpta As Boolean = False

        If cbTienda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Tienda de origen.", "", My.Resources.problema)
            cbTienda.Focus()
            rpta = True
        End If

        ' Counts ticked rows in dtd, the brand's grid rows only.
        If dtd.Select("ok = True").Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos una Tienda de la lista.", "", My.Resources.problema)

            rpta = True

        End If

        Return rpta

    End Function
    Public Sub guardar()


        Try
            ' Pushes the pending checkbox edit into dtd, so validar counts the last click.
            gvTienda.CloseEditor()
            gvTienda.UpdateCurrentRow()

            If validar() Then
                Exit Sub
            End If

            preparar()


            ' The source store is added as a ticked row to a brand-filtered copy passed to ClonarTienda.
            ' Its CODIGO_MARCA is left unset.
            Dim tbClon As DataTable = dtd.DefaultView.ToTable()
            Dim dx As DataRow = tbClon.NewRow
            dx.Item("IDLOCAL") = cbTienda.EditValue
            dx.Item("LOCAL") = cbTienda.Text
            dx.Item("ok") = True
            tbClon.Rows.Add(dx)
            tbClon.AcceptChanges()

            ' tbClon holds every brand row, ticked or unticked, plus the origin row.
            BL.ClonarTienda(tbClon, TBCategorias, TBLineas, iditem_temporada, codigo_marca_producto)

            ' Set only when ClonarTienda completes. An exception skips it and leaves the form
            ' open.
            Tag = 1
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub preparar()

        ' Runs only after validar passes, so cbTienda.EditValue is set when converted with CInt.
        TBCategorias = BL.TraerRepoCategoriasParaClonar(iditem_temporada, CStr(codigo_marca_producto), CInt(cbTienda.EditValue))
        TBLineas = BL.TraerRepoLineasParaClonar(iditem_temporada, CStr(codigo_marca_producto), CInt(cbTienda.EditValue))

    End Sub
    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnMarcarTodasTiendas_Click(sender As System.Object, e As System.EventArgs) Handles btnMarcarTodasTiendas.Click
        ' The button caption doubles as the toggle state.
        If btnMarcarTodasTiendas.Text = "Marcar Todos" Then
            btnMarcarTodasTiendas.Text = "Desmarcar Todos"

            ' This covers only the rows of the current brand.
            For Each x In dtd.Rows
                x("ok") = True
            Next
        Else
            btnMarcarTodasTiendas.Text = "Marcar Todos"

            For Each x In dtd.Rows
                x("ok") = False
            Next

        End If

        ' Clears pending row states after the bulk toggle. The grid is then rebound and its
        ' columns refitted.
        dtd.AcceptChanges()

        gcTienda.DataSource = dtd
        gvTienda.BestFitColumns()
    End Sub
End Class
