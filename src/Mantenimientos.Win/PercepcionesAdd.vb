Imports TelviZo.BusinessLogic

''' <summary>
''' Picks the sales document a perception is charged on (PercepcionesEdit's Agregar): the documents of the period that
''' are not annulled. On accepting, fila holds the chosen row (idtransaccion, doc, fecha_documento, importe_total) and
''' Tag is "1"; leaving sets Tag "0".
''' </summary>
Public Class PercepcionesAdd

    Public Property fila As DataRow

    Private Sub PercepcionesAdd_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now.Date
        Actualizar()
    End Sub

    Public Sub Actualizar()
        Try
            GridControl1.DataSource = Documento_Transaccion_BL.Listar_Todos_Cabecera(deFechaInicio.EditValue, deFechaFin.EditValue, "a.codigo_estado <> '05'")
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        If GridView1.GetFocusedDataRow() Is Nothing Then
            AlertControl1.Show(Me, "Denegado", "Seleccione un documento.", "", My.Resources.problema)
            Exit Sub
        End If
        fila = GridView1.GetFocusedDataRow()
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridView1.DoubleClick
        Grabar()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
