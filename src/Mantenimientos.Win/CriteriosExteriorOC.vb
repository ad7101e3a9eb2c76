' Loads the active criteria into a grid and marks the ones already present in TB, which the caller
' sets before the form loads. The caller reads Tag and TB after the form closes. Grabar replaces
' TB and sets Tag to "1". Leaving through Salir keeps the "0" set in Load and leaves TB as it was.
Imports TelviZo.BusinessLogic

''' <summary>
''' Picks the criteria of a foreign purchase order: every active criterion is listed, those already in TB ticked, with
''' its observation (the criterion's default when new) and whether it is printed. Aceptar leaves in TB the ticked ones
''' (idcriterio, criterio, observacion, flag_impresion) and Tag "1".
''' </summary>
Public Class CriteriosExteriorOC

    ''' <summary>
    ''' TB is both the input and the output of this form.
    ''' </summary>
    Public Property TB As DataTable
    Private Lista As DataTable

    Private Sub CriteriosExteriorOC_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        Try
            Dim BL As New CriteriosExterior_BL
            Lista = BL.traerTodos(Nothing, Nothing, "x.codigo_estado = '01'")
            Lista.Columns.Add("ok", GetType(Boolean))
            Lista.Columns.Add("observacion", GetType(String))
            For Each r As DataRow In Lista.Rows
                ' If TB is Nothing or has no idcriterio column, the result is an empty array, so
                ' the criterion starts unticked with its default observation.
                Dim elegido = If(TB IsNot Nothing AndAlso TB.Columns.Contains("idcriterio"), TB.Select("idcriterio = " & CInt(r("idcriterio"))), New DataRow() {})
                r("ok") = elegido.Length > 0
                r("observacion") = If(elegido.Length > 0, elegido(0)("observacion"), r("observacion_default"))
                ' Unchosen criteria keep the flag_impresion value that the row was loaded with.
                If elegido.Length > 0 Then r("flag_impresion") = elegido(0)("flag_impresion")
            Next
            Lista.AcceptChanges()
            GridControl1.DataSource = Lista
            For Each c As String In {"idcriterio", "criterio", "observacion_default", "fecha_creacion", "codigo_estado", "idauditoria"}
                If GridView1.Columns(c) IsNot Nothing Then GridView1.Columns(c).OptionsColumn.AllowEdit = False
            Next
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        ' These two calls commit a cell still being edited, so that a tick or observation just
        ' typed is in Lista before the Select below.
        GridView1.CloseEditor()
        GridView1.UpdateCurrentRow()
        Dim R As New DataTable
        R.Columns.Add("idcriterio", GetType(Integer))
        R.Columns.Add("criterio", GetType(String))
        R.Columns.Add("observacion", GetType(String))
        R.Columns.Add("flag_impresion", GetType(String))
        For Each r0 As DataRow In Lista.Select("ok = True")
            ' A criterion with no print flag is saved as "N".
            R.Rows.Add(r0("idcriterio"), r0("criterio"), r0("observacion"), If(IsDBNull(r0("flag_impresion")), "N", r0("flag_impresion")))
        Next
        ' TB is swapped for a new table, so the caller's original table is not changed.
        TB = R
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
