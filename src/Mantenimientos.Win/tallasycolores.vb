' Edits the quantity of each color and size pair for the record in Id_Registro. On load it fetches
' the size, color and saved size-color tables from TallasyColores_BL and binds the first two to
' checkbox grids. preparar turns the checked sizes and colors into a quantity matrix with one row
' per color, one integer column per size and a total column, then loads any saved quantities into
' it. Actualizar recomputes the row totals after each quantity edit. Grabar flattens the nonzero
' cells into entity objects and sends them with the checked size and color rows, so preparar must
' have built the matrix first.
Imports System.Windows.Forms
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Public Class tallasycolores
    ''' <summary>
    ''' Rebuilt from scratch on every save, so entries from an earlier failed attempt are not sent
    ''' again.
    ''' </summary>
    Dim BE As New List(Of TallasyColores_BE)
    Public Property Id_Registro As Int32
    Public Property Padre As OrdenDesarrollo
    Private IdAuditoria As Integer

    Dim TBTallas As DataTable
    Dim TBColores As DataTable
    Dim TBTallaColor As DataTable
    Dim TB As DataTable

    ''' <summary>
    ''' Set only when preparar passes its check, and passed to the business layer on save as the
    ''' chosen sizes and colors.
    ''' </summary>
    Dim filas_Tallas As DataRow()
    Dim filas_Colores As DataRow()

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' Writes the checkbox value and commits the row as soon as it is clicked, so the DataTable's
    ''' "ok" column is already current when preparar selects on it.
    ''' </summary>
    Private Sub gvTallas_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvTallas.CellValueChanging
        If e.Column.FieldName = "ok" Then
            gvTallas.SetFocusedValue(e.Value)
            gvTallas.UpdateCurrentRow()
        End If
    End Sub

    Private Sub gvColores_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvColores.CellValueChanging
        If e.Column.FieldName = "ok" Then
            gvColores.SetFocusedValue(e.Value)
            gvColores.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        preparar()
    End Sub

    Private Sub gvCantidad_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvCantidad.CellValueChanged

        ' Only the generated size columns are editable, so only they trigger a recalculation of
        ' totals.
        If e.Column.FieldName.Contains("talla_") Then

            gvCantidad.UpdateCurrentRow()
            Actualizar()
        End If

    End Sub


    Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ValidaUsuario()

            TBTallas = TallasyColores_BL.Lista_Todos_Tallas(Id_Registro)
            TBColores = TallasyColores_BL.Lista_Todos_Colores(Id_Registro)
            TBTallaColor = TallasyColores_BL.Lista_Todos_Talla_Color(Id_Registro)

            gcTallas.DataSource = TBTallas
            gvTallas.BestFitColumns()

            gcColores.DataSource = TBColores
            gvColores.BestFitColumns()

            ' With no saved combinations, the matrix is built only when the user checks sizes and
            ' colors and presses btnAgregar.
            If TBTallaColor.Rows.Count > 0 Then
                preparar()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub preparar()
        ' Commits any edit still pending in a grid cell before the tables are read.
        gvTallas.UpdateCurrentRow()
        gvColores.UpdateCurrentRow()
        gvCantidad.UpdateCurrentRow()

        TBTallas.AcceptChanges()
        TBColores.AcceptChanges()

        ' Concatenating True gives the filter ok='True', which matches the rows whose checkbox is
        ' set.
        Dim nuevas_Tallas As DataRow() = TBTallas.Select("ok='" & True & "'")
        Dim nuevos_Colores As DataRow() = TBColores.Select("ok='" & True & "'")

        ' If either list is empty, the earlier matrix and selection stay as they were.
        If nuevas_Tallas.Length = 0 Or nuevos_Colores.Length = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes elegir al menos 1 Talla y 1 Color", "", My.Resources.problema)
            Exit Sub
        End If
        filas_Tallas = nuevas_Tallas
        filas_Colores = nuevos_Colores

        ' Clone copies only the schema, so the matrix rows carry every color column, such as
        ' idcolor and color, and the code below hides these.
        TB = TBColores.Clone

        For Each fila As DataRow In filas_Colores
            TB.ImportRow(fila)
        Next
        TB.AcceptChanges()

        Dim TBC As DataColumn
        ' Adds one column per checked size. For example, a size with idtalla 7 and talla "M"
        ' becomes an Int32 column "talla_7" with caption "M" and default 0.
        For Each FILA As DataRow In filas_Tallas
            TBC = New DataColumn
            TBC.DataType = System.Type.GetType("System.Int32")
            TBC.ColumnName = "talla_" & FILA("idtalla")
            TBC.Caption = FILA("talla")
            TBC.DefaultValue = 0
            TB.Columns.Add(TBC)
        Next
        TB.AcceptChanges()
        Dim TBT As DataColumn
        TBT = New DataColumn
        TBT.DataType = System.Type.GetType("System.Int32")
        TBT.ColumnName = "total"
        TBT.DefaultValue = 0
        TB.Columns.Add(TBT)
        TB.AcceptChanges()


        Dim ResultadoColor() As DataRow
        ' Copies saved quantities into the matrix by color id and size column. A saved pair whose
        ' color or size is no longer checked is skipped, and only the first matching color row is
        ' filled.
        For Each fila_TH As DataRow In TBTallaColor.Rows
            ResultadoColor = TB.Select("idcolor=" & fila_TH.Item("idcolor") & "")
            If ResultadoColor.Length > 0 AndAlso TB.Columns.Contains("talla_" & fila_TH.Item("idtalla") & "") Then
                ResultadoColor(0).Item("talla_" & fila_TH.Item("idtalla") & "") = fila_TH.Item("cantidad")
            End If
        Next
        TB.AcceptChanges()


        ' Unbinding and clearing the columns makes the grid create its columns again from the new
        ' schema, including the size columns.
        gcCantidad.DataSource = Nothing
        gvCantidad.Columns.Clear()
        gcCantidad.DataSource = TB

        ' Hides the key and helper columns and locks color and total, so only the size columns can
        ' be edited with spCantidad. The format "#,#0;#,#0" also shows negative numbers without a
        ' minus sign.
        For Each col As GridColumn In gvCantidad.Columns
            If col.FieldName = "idcolor" Then
                col.Visible = False
                col.OptionsColumn.AllowEdit = False
            ElseIf col.FieldName = "color" Then
                col.Caption = "Color/Talla"
                col.Visible = True
                col.OptionsColumn.AllowEdit = False
            ElseIf col.FieldName = "abreviado" Then
                col.Visible = False
                col.OptionsColumn.AllowEdit = False
            ElseIf col.FieldName = "idod" Then
                col.Visible = False
                col.OptionsColumn.AllowEdit = False
            ElseIf col.FieldName = "ok" Then
                col.Visible = False
                col.OptionsColumn.AllowEdit = False
            ElseIf col.FieldName = "total" Then
                col.Caption = "Total"
                col.Visible = True
                col.OptionsColumn.AllowEdit = False
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = "#,#0;#,#0"
                col.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.GroupFormat.FormatString = "#,#0;#,#0"
            Else
                col.Visible = True
                col.OptionsColumn.AllowEdit = True
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = "#,#0;#,#0"
                col.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.GroupFormat.FormatString = "#,#0;#,#0"
                col.ColumnEdit = spCantidad
            End If
        Next

        gvCantidad.BestFitColumns()

        Actualizar()
    End Sub

    Sub Grabar()
        Try
            ' A focused row with idcolor above 0 means the matrix exists and has at least one
            ' color.
            If gvCantidad.GetFocusedRowCellValue("idcolor") > 0 Then

                BE = New List(Of TallasyColores_BE)

                For Each col As DataColumn In TB.Columns

                    If col.ColumnName.Contains("talla_") = True Then
                        For Each Fila As DataRow In TB.Rows
                            ' Zero cells are skipped and negative cells are saved as positive. For
                            ' example, -3 in "talla_12" on color 5 gives idcolor 5, idtalla 12 and
                            ' cantidad 3.
                            If Math.Abs(Fila("" & col.ColumnName & "")) > 0 Then
                                Dim TALLASCALORES As New TallasyColores_BE
                                TALLASCALORES.idod = Id_Registro
                                TALLASCALORES.idcolor = Fila("idcolor")
                                ' The size id is taken from the column name: "talla_12" split on
                                ' "_" gives "12" in position 1.
                                Dim PARTIRNOMBRE() As String = col.ColumnName.Split("_")
                                TALLASCALORES.idtalla = PARTIRNOMBRE(1)
                                TALLASCALORES.cantidad = Math.Abs(Fila("" & col.ColumnName & ""))
                                BE.Add(TALLASCALORES)
                            End If

                        Next
                    End If


                Next

                ' On success the form shows a confirmation and closes. On failure it stays open
                ' with the matrix still filled in.
                If TallasyColores_BL.Actualizar(BE, Id_Registro, filas_Tallas, filas_Colores) = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabaron las Tallas y Colores", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabaron las Tallas y Colores", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If


        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' Each row's total is the sum of the absolute values of its size cells. For example, 4, -2 and
    ''' 0 give 6, which matches the quantities Grabar would save.
    ''' </summary>
    Sub Actualizar()
        For Each fila As DataRow In TB.Rows
            Dim TOTAL As Decimal = 0
            For Each col As DataColumn In TB.Columns

                If col.ColumnName.Contains("talla_") = True Then

                    TOTAL = TOTAL + Math.Abs(fila("" & col.ColumnName & ""))
                End If



            Next
            fila("total") = TOTAL
        Next

        ' Calling AcceptChanges marks the new totals as unchanged in the table.
        TB.AcceptChanges()
    End Sub
End Class
