' Shows the supply import dialog and, if its Tag is 1, filters the product list by every imported
' codigo_suministro before calling Actualizar.
Partial Public Class Man_Producto
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnImportarSuministros_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportarSuministros.ItemClick

        Dim formulario As New ImportarSuministros

        filtroGeneral = ""

        formulario.ShowDialog()

        If formulario.Tag = 1 Then

            Dim Texto As String = ""

            TBExcel = formulario.Tabla

            For Each dr As DataRow In TBExcel.Rows
                ' Doubled quotes keep each code a valid SQL literal, so O'B becomes 'O''B',.
                Texto = Texto & "'" & Convert.ToString(dr("codigo_suministro")).Replace("'", "''") & "',"
            Next

            ' Strips the comma left after the last code.
            Texto = Texto.Substring(0, Texto.Length - 1)

            filtroGeneral = "a.codigo_producto in (" & Texto & ")"

            Actualizar()
        End If

    End Sub

End Class
