' Load adds a cantidad_recibida column to the transit lines and fills it by mode. Grabar validates
' those figures and rechecks that the dispatch is still in transit. It then builds a paired exit
' and entry from the received lines and saves them with Kardex_BL.Nuevo. Only after that call
' returns nonzero are the documents marked received, so a failed save leaves the dispatch in '09'.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

''' <summary>
''' Receives a dispatch in transit (a '007' document still in '09') as RecepcionDespachos and RecepcionDespachosMerma open it for
''' module 5008: in full (flag_total "S": every line as sent) or by picking (flag_picking "S": the quantity counted of each line).
''' Grabar writes the exit from the transit warehouse (idAlmacen2) and its entry into the destination (idAlmacenDestino) with the
''' received quantities, and moves the transit document and its origin to received ('10'). Tag "1" when saved.
''' </summary>
Public Class RecepcionDespachosPicking

    Public Property flag_total As String
    Public Property flag_picking As String
    Public Property idkardex As Integer
    Public Property idAlmacen2 As Integer
    Public Property idAlmacenDestino As Integer
    Public Property idKardexOrigen As Integer
    ''' <summary>The lines of the transit document (Kardex_BL.Listar_Todos_Detalles).</summary>
    Public Property TB As DataTable

    ''' <summary>
    ''' Null and DBNull read as 0, so an empty cell counts as nothing received; a non-numeric value
    ''' still makes CDec throw.
    ''' </summary>
    Private Shared Function Numero(ByVal v As Object) As Decimal
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CDec(v)
    End Function

    ''' <summary>The line's cost, 0 when the caller's lines carry none.</summary>
    Private Function Costo(ByVal r As DataRow, ByVal Columna As String) As Decimal
        Return If(TB.Columns.Contains(Columna), Numero(r(Columna)), 0D)
    End Function

    Private Sub RecepcionDespachosPicking_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        ' A caller may pass its own lines in TB, and they are loaded from the transit document
        ' only when none are passed.
        If TB Is Nothing Then TB = Kardex_BL.Listar_Todos_Detalles(idkardex, idAlmacen2)
        ' A missing header becomes an empty Kardex_BE, so the fields show blanks and txtTipo shows
        ' just "-".
        Dim doc = If(Kardex_BL.Obtener_Cabecera(idkardex), New Kardex_BE)
        txtOrigen.EditValue = Almacen_BL.Obtener(idAlmacen2)?.Almacen
        txtDestino.EditValue = Almacen_BL.Obtener(idAlmacenDestino)?.Almacen
        deFecha.EditValue = doc.Fecha
        txtTipo.EditValue = doc.Numero_Serie & "-" & doc.Numero_Documento
        If Not TB.Columns.Contains("cantidad_recibida") Then TB.Columns.Add("cantidad_recibida", GetType(Decimal))
        ' In full every line is received as sent; by picking the count starts at 0 and is typed in.
        For Each r As DataRow In TB.Rows
            r("cantidad_recibida") = If(flag_total = "S", Numero(r("cantidad")), 0D)
        Next
        ' If neither flag is "S", every line starts at 0 and cannot be edited, so Grabar refuses
        ' to save.
        colRecibido.OptionsColumn.AllowEdit = (flag_picking = "S")
        gcDetalle.DataSource = TB
        gvDetalle.BestFitColumns()
    End Sub

    Public Sub Grabar()
        ' These push a value still being typed into TB; otherwise the last edited cell would be
        ' checked and saved with its old value.
        gvDetalle.PostEditor()
        gvDetalle.UpdateCurrentRow()
        Dim total As Decimal = 0
        For Each r As DataRow In TB.Rows
            ' With 10 sent, 0 to 10 passes, while 10.5 or -1 stops the whole save at that line.
            If Numero(r("cantidad_recibida")) < 0 OrElse Numero(r("cantidad_recibida")) > Numero(r("cantidad")) Then
                AlertControl1.Show(Me, "Denegado", "La cantidad recibida del producto " & CStr(r("codigo_producto")) & " debe estar entre 0 y " & Numero(r("cantidad")).ToString("n2") & ".", "", My.Resources.problema)
                Exit Sub
            End If
            total += Numero(r("cantidad_recibida"))
        Next
        If total = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar al menos una cantidad recibida.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            Dim transito = Kardex_BL.Obtener_Cabecera(idkardex)
            ' The header is read again at save time, so a dispatch that left '09' after the form
            ' opened is not received twice.
            If transito Is Nothing OrElse transito.Codigo_Estado <> "09" Then
                AlertControl1.Show(Me, "Denegado", "El despacho ya fue recepcionado", "", My.Resources.problema)
                Exit Sub
            End If
            ' The same privilege RecepcionDespachos asks of a receipt: writing on the destination warehouse for the movement.
            If Not (Almacen_Privilegio_BL.ValidarPrivilegios(idAlmacenDestino, transito.IdMovimiento, "W") Or CStr(System.Configuration.ConfigurationManager.AppSettings("usuario_id")) = "Q") Then
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                Exit Sub
            End If
            Dim mov = Almacen_Movimiento_BL.Obtener(transito.IdMovimiento)
            ' A missing movement or one without an inverse falls back to the movement flagged as
            ' transfer, so the entry half has an inverse to use.
            If mov Is Nothing OrElse mov.IdMovimiento_Inverso = 0 Then mov = Almacen_Movimiento_BL.Obtener(Almacen_Movimiento_BL.buscaMovimento("flag_transferencia", "S", "S"))
            Dim glosa = If(flag_picking = "S", "RECEPCION POR PICKING", "RECEPCION TOTAL") & " | DOC. " & transito.Numero_Serie & "-" & transito.Numero_Documento
            ' BE is the exit from transit, type 'S' with document '008'. BEInverso is the entry
            ' into the destination, type 'E' with document '007'. Both point to the transit
            ' document through Idkardex_origen.
            Dim BE As New Kardex_BE With {.IdAlmacen = idAlmacen2, .Idalmacen_destino = idAlmacenDestino, .Codigo_Documento = "008", .Fecha = Now, .Fecha_traslado = Now,
                .IdMovimiento = mov.IdMovimiento, .Tipo_movimiento = "S", .Codigo_Moneda = "01", .Idkardex_origen = idkardex, .Glosa = glosa, .Codigo_Estado = "10",
                .Detalles = New List(Of Kardex_BE.DetalleBE)}
            Dim BEInverso As New Kardex_BE With {.IdAlmacen = idAlmacenDestino, .idalmacen_origen = idAlmacen2, .Codigo_Documento = "007", .Fecha = Now, .Fecha_traslado = Now,
                .IdMovimiento = mov.IdMovimiento_Inverso, .Tipo_movimiento = "E", .Codigo_Moneda = "01", .Idkardex_origen = idkardex, .Glosa = glosa, .Codigo_Estado = "10"}
            For Each r As DataRow In TB.Rows
                If Numero(r("cantidad_recibida")) <= 0 Then Continue For
                BE.Detalles.Add(New Kardex_BE.DetalleBE With {.Secuencia = BE.Detalles.Count + 1, .Codigo_Producto = CStr(r("codigo_producto")),
                    .Codigo_UniMed = Trim(CStr(If(IsDBNull(r("codigo_unimed")), "", r("codigo_unimed")))), .Cantidad = Numero(r("cantidad_recibida")),
                    .Costo_Movimiento = Costo(r, "costo_movimiento"), .Costo_MovimientoD = Costo(r, "costo_movimientod"), .Valor_manual = "N", .Glosa_detalle = "", .Partida = ""})
            Next
            If Kardex_BL.Nuevo(BE, BEInverso, Nothing, Nothing, Nothing) = 0 Then
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
                Exit Sub
            End If
            ' The origin document, when given, is marked with audit id 0 and the same glosa.
            Kardex_BL.Recepciona(idkardex, transito.IdAuditoria, glosa)
            If idKardexOrigen > 0 Then Kardex_BL.Recepciona(idKardexOrigen, 0, glosa)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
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
