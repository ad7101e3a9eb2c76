' Partial form code that acts on the focused row of GridView1, a replenishment or transfer record.
' From that row it can create a follow-up replenishment for the undispatched difference, create a
' return replenishment, fill the shared kardex entity BE, open the linked requirement, or ask to
' re-attend. Both creating paths share one pattern: load the original header, change it and save
' it with Nuevo_Cabecera to get a new id. They then build detail lines that carry that id, save
' them with Nuevo_Detalle and call Actualizar. Form-level tables TB and TBDevolucion hold the data
' that the guard checks read.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Partial Public Class ReposicionesTransferenciasTelas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Exports GridView3 to a spreadsheet file and opens it with the program that Windows
    ''' associates with .xls.
    ''' </summary>
    Private Sub btnExportaDetalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportaDetalle.Click
        ' GetTempFileName returns a unique temporary path. The suffix is appended so the exported
        ' file ends in .xls, which Process.Start needs to find an associated program.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() + "_detalle_Transferencias.xls"
        GridView3.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo)
    End Sub

    ''' <summary>
    ''' Creates a new replenishment for what was requested but not dispatched. It runs through a
    ''' chain of guards: a record is focused, no derived record exists yet, the status is "10",
    ''' something was dispatched, and the dispatch was partial. Each failed guard shows its own
    ''' alert.
    ''' </summary>
    Private Sub AtenderDiferencias()
        Try
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                Dim blah As DataRow()
                Dim valdif As String = String.Empty
                ' The Select filter is built by concatenating the focused id. Any row in TB whose
                ' idreposicion_origen points at this record means a difference was already
                ' requested, and that blocks a second request.
                blah = TB.Select("idreposicion_origen = " & GridView1.GetFocusedRowCellValue("idreposicion"))
                If blah.Count > 0 Then
                    valdif = "1"
                End If
                If valdif = String.Empty Then
                    If GridView1.GetFocusedRowCellValue("codigo_estado") = "10" Then

                        Dim idreposicion = GridView1.GetFocusedRowCellValue("idreposicion")

                        If GridView1.GetFocusedRowCellValue("cantidad_despachada") = 0 Then
                            AlertControl1.Show(Me, "Denegado", "El registro seleccionado aun no ha sido despachado.", My.Resources.problema)
                        Else
                            Dim cantidad As Decimal = 0

                            ' Equal requested and dispatched totals mean the transfer was fully
                            ' served. Only a partial dispatch, such as 100 requested and 60
                            ' dispatched, reaches the creation code.
                            If GridView1.GetFocusedRowCellValue("cantidad_solicitada") = GridView1.GetFocusedRowCellValue("cantidad_despachada") Then
                                AlertControl1.Show(Me, "Denegado", "La transferencia fue atendida totalmente.", My.Resources.problema)
                            Else
                                Dim newid As Decimal = 0
                                Dim dt As ReposicionesCabecera_BE

                                ' The new header starts as a copy of the original loaded by id.
                                ' Creation user, machine and dates are then overwritten, Secuencia
                                ' is incremented (for example 2 becomes 3) and the status is reset
                                ' to "01".
                                dt = Reposiciones_BL.traerReposicionesCabeceraPorID(idreposicion)

                                dt.Usuario_Creacion = System.Configuration.ConfigurationManager.AppSettings("usuario_id")
                                dt.Usuario_Maquina = Maquina()
                                dt.Fecha_Creacion = Now
                                dt.Fecha_Emision = Now
                                Dim TiempoVencimiento = Varios_BL.sysParametroNet("REQUERIMIENTO TELAS - FECHA VENCIMIENTO")
                                ' The due date is now plus the day count read from the system
                                ' parameter. For example, a value of 7 makes it due one week after
                                ' creation.
                                dt.Fecha_Vence = Now.AddDays(TiempoVencimiento)
                                dt.Secuencia = dt.Secuencia + 1
                                dt.Codigo_Estado = "01"

                                ' The header is saved first because Nuevo_Cabecera returns the new
                                ' id that every detail line below must reference.
                                newid = Reposiciones_BL.Nuevo_Cabecera(dt)
                                Dim ListaDetalle As New List(Of ReposicionesDetalle_BE)

                                Dim DTDetalle As DataTable
                                DTDetalle = Reposiciones_BL.Listar_Todos_Detalle(idreposicion)

                                For Each row As DataRow In DTDetalle.Rows
                                    Dim LE As New ReposicionesDetalle_BE
                                    ' Each original line becomes a line for its pending amount.
                                    ' For example, cantidad 100 with cantidad_despachada 60 gives
                                    ' 40. A fully dispatched line gives 0 and is still added.
                                    cantidad = row("cantidad") - row("cantidad_despachada")

                                    LE.IdReposicion = newid
                                    LE.Cantidad = cantidad
                                    LE.Cantidad_Asignada = cantidad
                                    LE.Codigo_Producto = row("codigo_producto")
                                    LE.IdItem = "1"
                                    ListaDetalle.Add(LE)
                                Next

                                newid = Reposiciones_BL.Nuevo_Detalle(ListaDetalle)
                                ' Actualizar runs only after both the header and the detail lines
                                ' have been saved.
                                Actualizar()
                            End If
                        End If

                    Else
                        AlertControl1.Show(Me, "Denegado", "El registro seleccionado no se encuentra en estado Atendido.", "Denegado", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No se puede solicitar Atender la diferencia dos veces.", "Denegado", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", My.Resources.problema)
            End If
        Catch ex As Exception
            ' Any exception in the chain lands here, and ex.Message is passed as the alert's extra
            ' text.
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Creates a return replenishment for the focused record. It is allowed only for idtipo 3 and
    ''' only after two steps: the confirmation dialog returns Tag "1" with Respuesta True, and the
    ''' DevolucionRTF dialog returns Tag "1". The quantity returned comes from frm.CantDevolver.
    ''' </summary>
    Private Sub btnDevoluciom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevoluciom.ItemClick

        Try

            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                If GridView1.GetFocusedRowCellValue("idtipo") <> 3 Then
                    AlertControl1.Show(Me, "Denegado", "Sólo puede hacer devoluciones sobre transferencias regulares.", My.Resources.problema)
                    Exit Sub
                End If

                Dim M As New Mensaje_Confirmacion
                M.Titulo = "Devolución"
                M.Mensaje = "¿Desea realizar la Devolución de la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                M.ShowDialog()

                If M.Tag = "1" Then

                    If M.Respuesta = True Then

                        If GridView1.GetFocusedRowCellValue("codigo_estado") = "10" Then

                            ' The return dialog is pre-filled from the focused row so the user
                            ' sees the requested and dispatched amounts before entering
                            ' CantDevolver.
                            Dim frm As New DevolucionRTF
                            frm.Requerimiento = GridView1.GetFocusedRowCellValue("documentoReq")
                            frm.Codigo = GridView1.GetFocusedRowCellValue("codigo_producto")
                            frm.CantSolicitada = GridView1.GetFocusedRowCellValue("cantidad_solicitada")
                            frm.CantDespachada = GridView1.GetFocusedRowCellValue("cantidad_despachada")
                            frm.Id_Registro = GridView1.GetFocusedRowCellValue("idreposicion")
                            frm.ShowDialog()

                            If frm.Tag = "1" Then
                                Dim blah As DataRow()
                                blah = TB.Select("idreposicion_origen = " & GridView1.GetFocusedRowCellValue("idreposicion"))
                                Dim idreposicion = GridView1.GetFocusedRowCellValue("idreposicion")

                                ' Each row of already-returned quantities is checked against the
                                ' requested amount. For example, with 50 requested and 30 already
                                ' returned, at most 20 may be returned, so asking for 25 exits
                                ' with the balance message.
                                TBDevolucion = Reposiciones_BL.Cantidades_Atendidas_Devolucion(idreposicion)
                                For Each row As DataRow In TBDevolucion.Rows
                                    If row("cantidad") > GridView1.GetFocusedRowCellValue("cantidad_solicitada") Then
                                        AlertControl1.Show(Me, "Denegado", "Se ha devuelto la cantidad total de la transferencia.", My.Resources.problema)
                                        Exit Sub
                                    End If
                                    If frm.CantDevolver > (GridView1.GetFocusedRowCellValue("cantidad_solicitada") - row("cantidad")) Then
                                        AlertControl1.Show(Me, "Denegado", "No puede devolver más del saldo de la transferencia.", My.Resources.problema)
                                        Exit Sub
                                    End If
                                Next

                                If GridView1.GetFocusedRowCellValue("cantidad_despachada") = 0 Then
                                    AlertControl1.Show(Me, "Denegado", "El registro seleccionado aun no ha sido despachado.", My.Resources.problema)
                                Else
                                    Dim cantidad As Decimal = 0

                                    ' Either condition rejects the quantity, and the inner If
                                    ' picks the message. For example, with 40 dispatched, entering
                                    ' 45 gives the "mayor a la despachada" alert and entering 0
                                    ' gives the "menor o igual a 0" alert.
                                    If GridView1.GetFocusedRowCellValue("cantidad_despachada") < frm.CantDevolver Or frm.CantDevolver <= 0 Then
                                        If frm.CantDevolver <= 0 Then
                                            AlertControl1.Show(Me, "Denegado", "No puede devolver una cantidad menor o igual a 0.", My.Resources.problema)
                                        Else
                                            AlertControl1.Show(Me, "Denegado", "No puede devolver una cantidad mayor a la despachada.", My.Resources.problema)
                                        End If
                                    Else

                                        Dim newid As Decimal = 0
                                        Dim dt As ReposicionesCabecera_BE

                                        dt = Reposiciones_BL.traerReposicionesCabeceraPorID(idreposicion)

                                        dt.Usuario_Creacion = System.Configuration.ConfigurationManager.AppSettings("usuario_id")
                                        dt.Usuario_Maquina = Maquina()
                                        dt.Fecha_Creacion = Now
                                        dt.Fecha_Emision = Now
                                        ' The return header is marked with IdTipo 5 and status
                                        ' "23". Its destination warehouse becomes the original
                                        ' origin, and the origin is set to 0.
                                        dt.IdTipo = 5
                                        Dim TiempoVencimiento = Varios_BL.sysParametroNet("REQUERIMIENTO TELAS - FECHA VENCIMIENTO")
                                        dt.Fecha_Vence = Now.AddDays(TiempoVencimiento)
                                        dt.Secuencia = dt.Secuencia + 1
                                        dt.Codigo_Estado = "23"
                                        ' The destination must be copied before the origin is
                                        ' cleared. Reversing the two lines would set the
                                        ' destination to 0.
                                        dt.IdAlmacen_Destino = dt.IdAlmacen_Origen
                                        dt.IdAlmacen_Origen = 0

                                        newid = Reposiciones_BL.Nuevo_Cabecera(dt)
                                        Dim ListaDetalle As New List(Of ReposicionesDetalle_BE)

                                        Dim DTDetalle As DataTable
                                        DTDetalle = Reposiciones_BL.Listar_Todos_Detalle(idreposicion)

                                        ' Every line of the original transfer gets CantDevolver as
                                        ' its quantity, assigned quantity and delivered quantity,
                                        ' whatever that line's own amounts were.
                                        For Each row As DataRow In DTDetalle.Rows
                                            Dim LE As New ReposicionesDetalle_BE
                                            cantidad = row("cantidad") - row("cantidad_despachada")

                                            LE.IdReposicion = newid
                                            LE.Cantidad = frm.CantDevolver
                                            LE.Cantidad_Asignada = frm.CantDevolver
                                            LE.Cantidad_Entregada = frm.CantDevolver
                                            LE.Codigo_Producto = row("codigo_producto")
                                            LE.IdItem = "1"
                                            ListaDetalle.Add(LE)
                                        Next

                                        Reposiciones_BL.Nuevo_Detalle(ListaDetalle)
                                        Actualizar()
                                    End If
                                End If
                            End If
                        Else
                            AlertControl1.Show(Me, "Denegado", "El registro seleccionado no se encuentra en estado Atendido.", "Denegado", My.Resources.problema)
                        End If

                    End If
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the form-level kardex entity BE from a returned quantity: document code "007",
    ''' movement 50, currency "01", status "10", and one detail per row of RepoDet. Nothing here
    ''' saves BE; it only sets its fields and Detalles.
    ''' </summary>
    Public Sub Grabar_Parte(ByVal idreposicion As Integer, ByVal cantidadDev As Integer, ByVal RepoDet As DataTable)

        BE.IdKardex = 0
        BE.idreposicion = 0
        BE.idreposicion_origen = idreposicion
        ' The warehouse comes from the focused grid row's idalmacen_origen, not from the
        ' arguments.
        BE.IdAlmacen = GridView1.GetFocusedRowCellValue("idalmacen_origen")
        BE.Numero_Documento = 0
        BE.Numero_Serie = 0
        BE.IdAuditoria = 0
        BE.Codigo_Documento = "007"
        BE.Fecha = Now
        BE.Tipo_Cambio_Almacen = 0
        BE.Tipo_Persona = 0
        BE.IdPersona = 0
        BE.Nombre = ""
        BE.Glosa = ""
        BE.IdMovimiento = 50
        BE.Direccion_entrega = ""
        BE.Codigo_Moneda = "01"
        BE.Idobra = 0
        BE.Idsucursal_referencia = 0
        BE.Codigo_Transportista = 0
        ' Because BE is shared at form level, a non-zero print mode left from earlier use is kept.
        ' Only a zero value is replaced with Libre.
        BE.Modo_impresion = IIf(BE.Modo_impresion = 0, eModoImpresion.Libre, BE.Modo_impresion)
        BE.Idpersona_referencia = 0
        BE.Fecha_traslado = Now()

        BE.Codigo_Estado = "10"
        BE.Codigo_Documento_Factura = ""
        BE.Numero_Documento_Factura = ""
        'Carga de la Transferencia
        Dim item As Integer = 0
        Dim lista As New List(Of Kardex_BE.DetalleBE)
        For Each row As DataRow In RepoDet.Rows

            Dim BE_Detalle As New Kardex_BE.DetalleBE
            Dim Precio_unitario As Decimal
            Dim ca2 As Decimal

            ' Sequence numbers restart at 1 on each call and follow row order. For example, three
            ' rows get 1, 2 and 3.
            item = item + 1
            ca2 = 0
            ca2 = cantidadDev

            BE_Detalle.Secuencia = item
            BE_Detalle.Codigo_Producto = row("codigo_producto")
            BE_Detalle.Codigo_producto_conversion = ""
            ' The quantity goes through Format with "n4", four decimal places, so 5 becomes 5.0000
            ' before it is converted back into Cantidad.
            BE_Detalle.Cantidad = Format(ca2, "n4")
            Precio_unitario = 0.0
            BE_Detalle.Precio_Unitario = Precio_unitario
            BE_Detalle.Valor_manual = "N"
            Dim tipoOrden As String = "01"
            If tipoOrden = "01" Then
                BE_Detalle.Costo_Movimiento = 0
                BE_Detalle.Costo_MovimientoD = 0
            ElseIf tipoOrden = "02" Then
                BE_Detalle.Costo_Movimiento = 0
                BE_Detalle.Costo_MovimientoD = 0
            End If
            BE_Detalle.Precio_venta = Nothing
            BE_Detalle.Idmaquinaria = Nothing
            BE_Detalle.IdOrden = Nothing
            BE_Detalle.Glosa_detalle = ""
            BE_Detalle.Partida = ""
            BE_Detalle.Cantidad_Atendida_Orden_Compra = 0
            ' The requirement id also comes from the focused row rather than from the idreposicion
            ' argument, so it reflects whichever record is focused when this runs.
            BE_Detalle.IdRequerimiento = GridView1.GetFocusedRowCellValue("idrequerimiento")
            BE_Detalle.Cantidad_Atendida_Requerimiento = 0
            lista.Add(BE_Detalle)
        Next
        BE.Detalles = lista
    End Sub

    ''' <summary>
    ''' Opens the requirement linked to the focused row, non-modally, as an MDI child of this form's
    ''' parent. The Tag is built from that id. A zero or negative id only shows an alert.
    ''' </summary>
    Private Sub btnVerREQ_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerREQ.ItemClick
        If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
            Dim frm As New Tran_Requerimiento_Kardex_Edit_TRF
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("idrequerimiento")
            frm.Tag = "REQUERIMIENTO-KARDEX-" & GridView1.GetFocusedRowCellValue("idrequerimiento")
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation and calls ReAtender only when Respuesta is True. Unlike the return
    ''' flow, M.Tag is not checked here. Any exception, including one raised while building the
    ''' message from the focused row, is shown with ex.Message.
    ''' </summary>
    Private Sub btnReatender_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReatender.ItemClick
        Try
            Dim M As New Mensaje_Confirmacion
            M.Titulo = "Pregunta"
            M.Mensaje = "¿Está seguro de Reatender las diferencias de la TRF Nº " & GridView1.GetFocusedRowCellValue("documentoReq") + ".?"
            M.ShowDialog()

            If M.Respuesta Then
                ReAtender()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
