Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

''' <summary>
''' Dispatch of a transfer: the lines of the transfer (TB, a copy of the caller's detail) with what is still pending. The user
''' sets por_despachar on each line; Grabar records the dispatch through the business layer and hands TB back with Tag "1",
''' and the caller builds its stock-out lines from it (por_despachar, codigo_producto, codigo_unimed). DevolucionCDEdit,
''' LiquidacionConsignacionEdit and TransferenciasConsignacionEdit are this screen under the names their lists use.
''' </summary>
Public Class TransferenciaTiendaEdit

    Public Property TB As DataTable
    Public Property fecha_TRF As Date
    Public Property mdi As Form
    Public Property idalmacen_origen As Integer
    Public Property idalmacen_destino As Integer
    Public Property almacen_origen As String
    Public Property almacen_destino As String
    ''' <summary>idpersona, Id, idtipo and tipo come straight from grid cells (DBNull possible), hence Object.</summary>
    Public Property idpersona As Object
    Public Property idsucursal_destino As Integer
    Public Property Id As Object
    Public Property idtipo As Object
    Public Property tipo As Object
    Public Property padre As Object
    Public Property idmodulo As Integer

    ''' <summary>The column of TB with what was already served of each line.</summary>
    Protected Overridable Function ColumnaAtendida() As String
        Return "cantidad_despachada"
    End Function

    Protected Shared Function Numero(ByVal v As Object) As Decimal
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CDec(v)
    End Function

    ''' <summary>The transfer's id: Id when the caller gave it, else the one its lines carry.</summary>
    Protected Function IdDocumento(ByVal Columna As String) As Integer
        If Numero(Id) > 0 Then Return CInt(Numero(Id))
        If TB IsNot Nothing AndAlso TB.Rows.Count > 0 AndAlso TB.Columns.Contains(Columna) Then Return CInt(Numero(TB.Rows(0)(Columna)))
        Return 0
    End Function

    Private Sub TransferenciaTiendaEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        If TB Is Nothing Then Exit Sub
        txtOrigen.EditValue = almacen_origen
        txtDestino.EditValue = almacen_destino
        deFecha.EditValue = fecha_TRF
        txtTipo.EditValue = If(tipo Is Nothing OrElse IsDBNull(tipo), "", CStr(tipo))
        Preparar()
        gcDetalle.DataSource = TB
        gvDetalle.BestFitColumns()
    End Sub

    ''' <summary>Adds to TB the columns the dispatch needs: codigo_unimed (from unidad_medida), pendiente and por_despachar (all the pending by default).</summary>
    Protected Sub Preparar()
        If Not TB.Columns.Contains("codigo_unimed") Then TB.Columns.Add("codigo_unimed", GetType(String))
        If Not TB.Columns.Contains("pendiente") Then TB.Columns.Add("pendiente", GetType(Decimal))
        If Not TB.Columns.Contains("por_despachar") Then TB.Columns.Add("por_despachar", GetType(Decimal))
        Dim atendida = ColumnaAtendida()
        For Each r As DataRow In TB.Rows
            If IsDBNull(r("codigo_unimed")) Then r("codigo_unimed") = If(TB.Columns.Contains("unidad_medida") AndAlso Not IsDBNull(r("unidad_medida")), r("unidad_medida"), "")
            r("pendiente") = Math.Max(Numero(r("cantidad")) - If(TB.Columns.Contains(atendida), Numero(r(atendida)), 0), 0)
            If IsDBNull(r("por_despachar")) Then r("por_despachar") = r("pendiente")
        Next
    End Sub

    Public Overridable Sub Grabar()
        gvDetalle.PostEditor()
        gvDetalle.UpdateCurrentRow()
        Dim total As Decimal = 0
        For Each r As DataRow In TB.Rows
            Dim c = Numero(r("por_despachar"))
            If c < 0 OrElse c > Numero(r("pendiente")) Then
                AlertControl1.Show(Me, "Denegado", "La cantidad por despachar del producto " & CStr(r("codigo_producto")) & " debe estar entre 0 y " & Numero(r("pendiente")).ToString("n2") & ".", "", My.Resources.problema)
                Exit Sub
            End If
            total += c
        Next
        If total = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar al menos una cantidad por despachar.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            If Not Guardar() Then
                AlertControl1.Show(Me, "Denegado", "La transferencia ya no está pendiente de despacho.", "", My.Resources.problema)
                Exit Sub
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
        Me.Tag = "1"
        Me.Close()
    End Sub

    ''' <summary>Records the dispatch: the lines' quantities are added to what was dispatched and the transfer is marked dispatched.</summary>
    Protected Overridable Function Guardar() As Boolean
        Return Reposiciones_BL.Despachar(IdDocumento("idreposicion"), TB)
    End Function

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
