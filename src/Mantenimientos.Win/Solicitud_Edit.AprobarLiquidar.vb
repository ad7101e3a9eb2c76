' Implements the approval and liquidation actions of the purchase request edit form, each guarded
' by status checks, a confirmation dialog and a business-layer call. Aprobar reloads the header
' into the shared BE field before it checks anything. The item actions read the focused grid row
' and the BE the form already holds. After a successful change the detail grid is reloaded, or the
' form closes and its parent list is refreshed. Every outcome, whether success, refusal or
' exception, is reported through AlertControl1 and is never rethrown.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Atributos"
#End Region

#Region "Propiedades"
#End Region

#Region "Metodos Hipervinculo"
    Public Sub Aprobar()
        Try
            ' A zero or negative id means no record is loaded, so only the "nothing selected"
            ' alert is shown.
            If (_Id_Registro > 0) Then
                ' BE is refreshed from the database rather than trusted as loaded, so the status
                ' checks below see the current state; the other actions in this form then read
                ' this same BE.
                BE = Compra_Solicitud_BL.Obtener_Cabecera(_Id_Registro)
                ' Code 05 is refused with the "annulled" message and code 10 with the "attended"
                ' message. When Flag_Aprobado is already "S", the method ends with no dialog and
                ' no alert.
                If BE.Codigo_Estado <> "05" Then
                    If BE.Codigo_Estado <> "10" Then
                        If BE.Flag_Aprobado <> "S" Then
                            Dim form_pos As New Mensaje_Confirmacion
                            form_pos.Titulo = "Aprobar"
                            ' The order number is padded to seven digits behind the fixed "001-"
                            ' prefix: for example, 42 becomes "001-0000042".
                            form_pos.Mensaje = "¿Desea aprobar la Orden de Compra N°: 001-" & Numero_Orden.ToString("0000000") & "?, si ha realizado cambios primero debe guardarlos"
                            form_pos.ShowDialog()

                            ' The dialog must both set Tag to "1" and return Respuesta True before
                            ' the approval goes on; cancelling either dialog ends the method
                            ' without any alert.
                            If (form_pos.Tag = "1") Then
                                If (form_pos.Respuesta) Then
                                    Dim Numero_OC As String
                                    Numero_OC = "001-" & Numero_Orden.ToString("0000000")
                                    Dim form As New Motivo_Referencia
                                    form.Titulo = "Comentario"
                                    form.PWD = False
                                    form.ShowDialog()
                                    If (form.Tag = "1") Then
                                        ' The parent list is taken as a shared instance before
                                        ' approving, so it can still be refreshed after this form
                                        ' closes.
                                        Dim form_padre As Tran_Orden_Compra = Tran_Orden_Compra.Instance()
                                        ' The comment typed in Motivo_Referencia is passed as the
                                        ' approval reference together with the audit id.
                                        If (Compra_Orden_BL.Aprueba(_Id_Registro, IdAuditoria, form.Referencia)) Then
                                            AlertControl1.Show(Me, "Aprobado", "Se aprobo la Orden de Compra N°: " & Numero_OC, "ok", My.Resources.ok)
                                            Me.Close()
                                            ' The parent is refreshed only if it is on screen.
                                            If (form_padre.Visible) Then
                                                form_padre.Actualizar()
                                            End If
                                        Else
                                            AlertControl1.Show(Me, "Error", "No se aprobo la Orden de Compra N°: " & Numero_OC, "error", My.Resources.problema)
                                        End If
                                    End If
                                    form.Dispose()
                                End If
                            End If
                            form_pos.Dispose()
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Una Orden de Compra atendida no se puede aprobar", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "Una Orden de Compra anulada no se puede aprobar", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnHistorialPrecios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistorialPrecios.ItemClick
        ' A blank focused product code counts as no selection, and the button then does nothing.
        If gvSolicitud.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim codigo_producto As String
            codigo_producto = CType(gvSolicitud.GetFocusedRowCellValue("codigo_producto"), String)

            Dim dt As DataTable = Producto_BL.buscarPrecioAcuerdo(codigo_producto)

            ' An agreed price is optional; when one exists, only the first returned row is shown,
            ' as supplier, then code, currency and amount.
            If (dt.Rows.Count > 0) Then
                AlertControl1.Show(Me, "Precio con Acuerdo", dt.Rows(0).Item("proveedor") & vbNewLine & codigo_producto & " : " & dt.Rows(0).Item("moneda") & " " & dt.Rows(0).Item("importe"), "", My.Resources.accept)
            End If

            Dim mantenimiento As New HistorialPrecios()
            mantenimiento.Codigo_producto = codigo_producto
            ' The history search starts on 1 January of the current year.
            mantenimiento.Fecha_inicio = New Date(Now.Year, 1, 1)
            mantenimiento.MdiParent = Me.MdiParent
            If (mantenimiento.Visible) Then
                mantenimiento.Focus()
            Else
                mantenimiento.Show()
            End If

            AlertControl1.Show(Me, "Precio Historico", "Buscando precios en todo el " & Now.Year, "", My.Resources.accept)
        End If
    End Sub

    Private Sub btnAtenderItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAtenderItem.ItemClick
        Dim codigo_producto As String
        If (gvSolicitud.GetFocusedRowCellValue("codigo_producto") <> "") Then
            ' Status comes from the BE held by the form, not from the database. Codes 03 and 05
            ' block attending, and the alert shows the status name looked up through Estado_BL.
            If (BE.Codigo_Estado <> "03" And BE.Codigo_Estado <> "05") Then
                Dim form As New Mensaje_Confirmacion
                form.Titulo = "Atender Item"
                form.Mensaje = "¿Esta seguro de atender el item " & gvSolicitud.GetFocusedRowCellValue("descripcion_articulo") & "?"
                form.ShowDialog()
                If (form.Respuesta) Then
                    codigo_producto = CType(gvSolicitud.GetFocusedRowCellValue("codigo_producto"), String)

                    ' The item is marked fully attended with a fixed audit text naming the product
                    ' code.
                    If Compra_Solicitud_BL.atenderItem(Id_Registro, codigo_producto,
                                "EL ITEM " & codigo_producto & " CAMBIO AL ESTADO TOTAL ATENDIDO.") Then
                        AlertControl1.Show(Me, "Éxito", "El código " & codigo_producto & " fue Atendida.", "", My.Resources.accept)

                        ' TB is replaced as well as the grid source, so later whole-request
                        ' actions see the new detail rows.
                        TB = Compra_Solicitud_BL.Listar_Todos_Detalles(Id_Registro)
                        gcSolicitud.DataSource = TB
                        gvSolicitud.BestFitColumns()
                    End If
                End If
            Else
                Dim estado_new As New Estado_BE
                estado_new = Estado_BL.Obtener(BE.Codigo_Estado)

                AlertControl1.Show(Me, "Denegado", "No puede anteder un item cuando el estado de la SC es " & estado_new.Estado, "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' estados_negados is a comma-separated list of status codes for which liquidation is refused;
    ''' nuevo_estado is the header status written on success.
    ''' </summary>
    Public Sub liquidarSolicitud(estados_negados As String, nuevo_estado As String)
        Try
            Dim IdSolicitud As Integer = BE.IdSolicitud
            Dim IdAuditoria As Integer = BE.IdAuditoria
            Dim codigo_estado As String = BE.Codigo_Estado
            Dim numero_solicitud As String = BE.Numero_Solicitud
            Dim estado As String = ""

            ' Gets the readable status name for alerts; if several rows match, the last one wins,
            ' and the name stays empty when none match.
            For Each fila As DataRow In TB_ESTADOS.Select("codigo_estado='" & codigo_estado & "'")
                estado = CType(fila("estado"), String)
            Next

            If IdSolicitud > 0 Then
                If estados_negados <> "" Then
                    ' Matching is exact per code: with "03,06,10,36,40", a request in "10" is
                    ' refused, while a request in "1" is not.
                    For Each estados_negado As String In estados_negados.Split(","c)
                        If estados_negado = codigo_estado Then
                            AlertControl1.Show(Me, "Denegado", "No puede Liquidar una SC en el estado " & estado, "", My.Resources.problema)
                            Exit Sub
                        End If
                    Next
                End If

                Dim form As New Mensaje_Confirmacion
                form.Titulo = "Pregunta"
                form.Mensaje = "¿Desea Liquidar la Solicitud N°: " & numero_solicitud
                form.ShowDialog()

                If form.Respuesta Then
                    Dim estado_items As Boolean
                    Dim item_fallido As Boolean = False
                    ' Only rows still short of their requested quantity are liquidated one by one.
                    ' A row asking for 10 with 4 attended is sent; a row with 10 of 10 attended is
                    ' skipped.
                    For Each fila As DataRow In TB.Rows
                        If fila("cantidad_atendida") < fila("cantidad_solicitada") Then
                            If Compra_Solicitud_BL.liquidarItem(IdSolicitud, fila("codigo_producto"),
                                    "EL ITEM " & fila("codigo_producto") & " CAMBIO AL ESTADO LIQUIDADO.") Then
                                ' estado_items records only the result of the last liquidated row,
                                ' while item_fallido stays True once any row fails.
                                estado_items = True
                            Else
                                estado_items = False
                                item_fallido = True
                            End If
                        End If
                    Next

                    ' The header changes only if at least one row was liquidated and none failed.
                    ' If no row was pending, estado_items stays False and the "could not
                    ' liquidate" alert is shown.
                    If estado_items And Not item_fallido Then
                        ' Besides the header status and audit text, the call gets an update
                        ' statement that sets every detail row of this request to code 40.
                        If Compra_Solicitud_BL.cambiaEstadoSC(IdSolicitud, IdAuditoria, nuevo_estado, "CAMBIO AL ESTADO LIQUIDADO", "",
                            "update compras_solicitud_detalle set codigo_estado='40' where idsolicitud='" & IdSolicitud & "' ") Then
                            AlertControl1.Show(Me, "Éxito", "Se Liquido la Solicitud N°: " & numero_solicitud, "", My.Resources.ok)

                            ' The parent list is refreshed before this form closes.
                            Padre.Actualizar()
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Denegado", "No se puedo Liquidar la Solicitud N°: " & numero_solicitud, "", My.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Denegado", "No se puedo Liquidar la SC N°: " & numero_solicitud, "", My.Resources.problema)
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub LiquidarItem()
        Dim codigo_producto As String = CType(gvSolicitud.GetFocusedRowCellValue("codigo_producto"), String)
        Dim descripcion_articulo As String = CType(gvSolicitud.GetFocusedRowCellValue("descripcion_articulo"), String)
        Dim codigo_estado As String = CType(gvSolicitud.GetFocusedRowCellValue("codigo_estado"), String)
        Dim estado As String = CType(gvSolicitud.GetFocusedRowCellValue("estado"), String)
        Dim IdSolicitud As Integer = BE.IdSolicitud
        Dim dt As New DataTable

        ' The product, status and description come from the focused grid row, so the check uses
        ' that row's own status rather than the header status in BE.
        If codigo_producto <> "" Then
            ' Only items whose status is one of these five codes can be liquidated individually;
            ' any other code goes to the refusal alert.
            If codigo_estado = "03" Or codigo_estado = "06" Or codigo_estado = "25" Or codigo_estado = "35" Or codigo_estado = "37" Then
                Dim form As New Mensaje_Confirmacion
                form.Titulo = "Cancelar Item"
                form.Mensaje = "¿Esta seguro de Liquidar el item " & descripcion_articulo & "?"
                form.ShowDialog()
                If form.Respuesta Then

                    If Compra_Solicitud_BL.liquidarItem(IdSolicitud, codigo_producto,
                                "EL ITEM " & codigo_producto & " CAMBIO AL ESTADO LIQUIDADO.") Then
                        AlertControl1.Show(Me, "Éxito", "El código " & codigo_producto & " fue Liquidado.", "", My.Resources.accept)


                        ' The reloaded rows are bound through a local table, so TB keeps the rows
                        ' loaded earlier and liquidarSolicitud goes over those.
                        dt = Compra_Solicitud_BL.Listar_Todos_Detalles(IdSolicitud)
                        gcSolicitud.DataSource = dt
                        gvSolicitud.BestFitColumns()
                    End If
                End If
            Else
                Dim estado_new As New Estado_BE
                ' When the status table has a name for the code, that name replaces the one read
                ' from the grid row.
                For Each fila As DataRow In TB_ESTADOS.Select("codigo_estado='" & codigo_estado & "'")
                    estado = CType(fila("estado"), String)
                Next

                AlertControl1.Show(Me, "Denegado", "No puede Liquidar un item en el estado " & estado, "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    Private Sub btnLiquidarItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidarItem.ItemClick
        LiquidarItem()
    End Sub

    Private Sub btnLiquidarSolicitud_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidarSolicitud.ItemClick
        ' Refuses liquidation for these five header statuses and, on success, moves the request to
        ' 40, the same code the detail update writes.
        liquidarSolicitud("03,06,10,36,40", "40")
    End Sub
#End Region

End Class
