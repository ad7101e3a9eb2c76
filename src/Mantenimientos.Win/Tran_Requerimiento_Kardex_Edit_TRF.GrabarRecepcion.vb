' Manages the item grid of a transfer requirement form and the actions that save, receive or
' reject the requirement. The grid rows live in the shared table TB: Producto adds rows from an
' inventory picker, Eliminar removes them, and recalcular_stock refreshes their available stock
' from the origin warehouse. Grabar_Requerimiento copies the header controls and TB into the
' shared entity BE, which Grabar and Recepcionar then pass to Requerimiento_Kardex_BL. Both of
' those run Validar_Cabecera and require at least one row before they ask for confirmation, and
' each dialog used here signals acceptance by setting its Tag to "1".
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns

Partial Public Class Tran_Requerimiento_Kardex_Edit_TRF
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Eliminar()
        ' When no row has focus the cell value is Nothing, which VB compares as an empty string,
        ' so the error branch runs.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Eliminar"
            msg.Mensaje = "Eliminar el Producto : " & GridView2.GetFocusedRowCellValue("producto")
            msg.ShowDialog()

            ' Tag "1" means the dialog was closed through its confirm path, and Respuesta holds
            ' the yes or no answer.
            If msg.Tag = "1" Then
                If msg.Respuesta Then
                    ' The product name is read before deleting, because the focused row changes
                    ' once its rows are removed.
                    Dim Nombre As String = GridView2.GetFocusedRowCellValue("producto")
                    ' Every TB row with the focused product code is deleted, so duplicate rows for
                    ' the same code all go together.
                    Dim rows() As DataRow = TB.Select("codigo_producto='" & GridView2.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each dr As DataRow In rows
                        dr.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & Nombre, "", My.Resources.ok)
                End If
            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "", My.Resources.problema)
        End If

        ' AcceptChanges turns the Deleted rows into physical removals, so the grid no longer shows
        ' them. It runs on every path, including cancel and the error branch.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()


    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file, and the appended suffix gives a new path
        ' next to it. The export goes to that new path, so the created temp file stays empty.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() & "_Requerimiento.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        System.Diagnostics.Process.Start(archivo)
    End Sub
    ''' <summary>
    ''' Opens the inventory picker filtered to the origin warehouse and merges the rows the user
    ''' selects into TB.
    ''' </summary>
    Public Sub Producto()
        Dim Ventana As New ProductosInvetarios
        Ventana.IdModulo = IdModulo
        Ventana.NoValidaStock = True
        ' The picker is told whether lot numbers (partida) are in use by checking whether that
        ' column is visible in this form's grid.
        Ventana.Flag_Partida = colPartida.Visible
        Ventana.Idalmacen = busAlmacenOrigen.Codigo

        Ventana.Width = 1100
        Ventana.gcProductos.Height = 420

        Ventana.gcProductos.Dock = DockStyle.Bottom

        ''chequeo de existencia a almacen cero
        If CredencialSistema = TipoCredencial.DORVINOR Or CredencialSistema = TipoCredencial.JALDELIN Then
            Ventana.NoValidaStock = False
            Ventana.flag_cantidad_cero = "N"
        End If

        Ventana.ShowDialog()
        If Ventana.Tag = "1" Then
            For Each dr As DataRow In Ventana.Filas
                ' A product already in TB is not added again. Each of its existing rows gets its
                ' quantity raised by exactly 1, whatever quantity was picked.
                Dim row() As DataRow = TB.Select("codigo_producto='" & dr("codigo_producto") & "'")
                If row.Length > 0 Then
                    For Each dr_item As DataRow In row
                        dr_item("cantidad") = dr_item("cantidad") + 1
                    Next
                Else

                    Dim rowr As DataRow = TB.NewRow
                    rowr.Item("codigo_producto") = dr.Item("codigo_producto")
                    rowr.Item("producto") = dr.Item("producto")
                    rowr.Item("cantidad") = dr.Item("cantidad")
                    ' Every new row takes the single Partida chosen in the picker, not a value
                    ' from the picked row.
                    rowr.Item("partida") = Ventana.Partida
                    rowr.Item("codigo_compra") = dr.Item("codigo_compra")
                    rowr.Item("idmaquinaria") = dr.Item("idmaquinaria")
                    rowr.Item("unidad_medida") = dr.Item("unidad_medida")
                    ' Available stock is the picker's stock at date minus the requested quantity.
                    ' For example, stock_fecha 10 and cantidad 3 give 7.
                    rowr.Item("StockDisponible") = dr("stock_fecha") - dr("cantidad")
                    TB.Rows.Add(rowr)
                End If
            Next

            GridView2.RefreshData()
            GridView2.BestFitColumns()
        End If

    End Sub

    ''' <summary>
    ''' Reloads current stock for the origin warehouse into TBStock and recomputes StockDisponible
    ''' for each row as stock minus requested quantity. A product with no match in TBStock keeps its
    ''' previous StockDisponible.
    ''' </summary>
    Public Sub recalcular_stock()
        TBStock = Nothing
        TBStock = BLKardex.StockActual("R", busAlmacenOrigen.Codigo)
        For Each dr In TB.Rows
            Dim dr_cantidad() As DataRow = TBStock.Select("codigo_producto='" & dr("codigo_producto") & "'")
            For Each drp As DataRow In dr_cantidad
                dr("StockDisponible") = drp.Item("cantidad") - dr("cantidad")
            Next
        Next
    End Sub
    ''' <summary>
    ''' Returns True when stock is short, which is the failing case. For example, stock 5 and
    ''' cantidad 7 give -2, so Grabar stops.
    ''' </summary>
    Public Function validar_stock_grabar() As Boolean
        Dim valor As Boolean = False
        For Each dr In TB.Rows
            If dr("StockDisponible") < 0 Then
                valor = True
                Exit For
            End If
        Next
        Return valor
    End Function


    Public Sub Grabar()
        Try
            ' Commits any pending cell edit in the grid, so the checks below and the save see the
            ' value being typed.
            GridView2.UpdateCurrentRow()

            If Validar_Cabecera() = False Then Exit Sub

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar el Requerimiento", "error", My.Resources.problema)
                Exit Sub
            End If

            ' Stock is reloaded right before the check, so rows added earlier are measured against
            ' current warehouse stock.
            recalcular_stock()
            If validar_stock_grabar() Then
                AlertControl1.Show(Me, "Stock", "Stock no disponible para algunas prendas, por que estan transito.", "", My.Resources.problema)
                Exit Sub
            End If

            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Requerimiento"
            msg.Mensaje = "¿Desea Grabar el Requerimiento?"
            msg.ShowDialog()

            If msg.Tag = "1" Then
                If msg.Respuesta Then
                    Grabar_Requerimiento()
                    ' An Id of 0 means the requirement has never been saved. It is then created
                    ' already approved, with state "25" and Flag_Aprobado "S", while an existing
                    ' one is updated.
                    If _Id_Registro = 0 Then
                        BE.Codigo_Estado = "25" ' estado aprobado
                        BE.Flag_Aprobado = "S" '' aprobado = si
                        ' Nuevo returns the new requirement number. Any value of 0 or less is
                        ' treated as failure.
                        Dim Numero As Integer = Requerimiento_Kardex_BL.Nuevo(BE, True)
                        If Numero > 0 Then
                            Me.Text = Me.Text & " - Aprobado"
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Requerimiento", "Ok", My.Resources.ok)
                            ' The new number is stored so that later saves from this form take the
                            ' update path, and the form Tag is set to a key built from it.
                            _Id_Registro = Numero
                            Me.Tag = "REQUERIMIENTO-KARDEX-" & _Id_Registro

                            Inicio()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo el Requerimiento", "error", My.Resources.problema)
                        End If
                    Else
                        If Requerimiento_Kardex_BL.Actualiza(BE, True) Then
                            AlertControl1.Show(Me, "Requerimiento Actualizado", "Se actualizo el Requerimiento", "Ok", My.Resources.ok)
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo el Requerimiento", "error", My.Resources.problema)
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills BE from the header controls and the rows of TB, without saving anything. An empty
    ''' selection becomes 0, or "" for the work area. Tipo_Persona is 3 when a worker is chosen and
    ''' 0 otherwise.
    ''' </summary>
    Public Sub Grabar_Requerimiento()
        BE.IdRequerimiento = _Id_Registro
        BE.IdAuditoria = IdAuditoria
        Dim item As Requerimiento_Kardex_BE.DetalleBE
        If busAreaTrabajo.Codigo = Nothing Then
            BE.Area_Trabajo = ""
        Else
            BE.Area_Trabajo = busAreaTrabajo.Codigo
        End If

        BE.Fecha_Requerimiento = deFecha.EditValue
        BE.Fecha_Entrega = deFechaEntrega.EditValue
        If busTrabajador.Codigo = Nothing Then
            BE.IdPersona = 0
            BE.Tipo_Persona = 0

        Else
            BE.IdPersona = busTrabajador.Codigo
            BE.Tipo_Persona = 3
        End If

        If cboClientes.Codigo = Nothing Then
            BE.IdPersona_cliente = 0
        Else
            BE.IdPersona_cliente = cboClientes.Codigo
        End If


        ' Only two transfer types are set: Local when the transfer radio button is checked, and
        ' Venta in every other case.
        If rbTansf.Checked Then
            BE.IdTipo_Transferencia = TipoTrasferencia.Local
        Else
            BE.IdTipo_Transferencia = TipoTrasferencia.Venta
        End If


        'local de origen y destino
        If cboLocalOrigen.Codigo = Nothing Then
            BE.Idlocal_origen = 0
        Else
            BE.Idlocal_origen = cboLocalOrigen.Codigo
        End If
        If cboLocalDestino.Codigo = Nothing Then
            BE.Idlocal_destino = 0
        Else
            BE.Idlocal_destino = cboLocalDestino.Codigo
        End If

        'interface
        If cboTRF.EditValue = Nothing Then
            BE.Idinterface = 0
        Else
            BE.Idinterface = cboTRF.EditValue
        End If
        If cboTipoTransferencia.EditValue = Nothing Then
            BE.Idtipo_reposicion = 0
        Else
            BE.Idtipo_reposicion = cboTipoTransferencia.EditValue
        End If


        'almacenes
        If busAlmacenOrigen.Codigo = Nothing Then
            BE.IdAlmacen_origen = 0
        Else
            BE.IdAlmacen_origen = busAlmacenOrigen.Codigo
        End If
        If busAlmacenDestino.Codigo = Nothing Then
            BE.IdAlmacen_destino = 0
        Else
            BE.IdAlmacen_destino = busAlmacenDestino.Codigo
        End If

        BE.Obs = txtComentario.EditValue
        '''documentos
        BE.Codigo_Documento = busDocumento.Codigo
        BE.Numero_Serie = cbSerie.EditValue

        '' detalle
        Dim detalles As New List(Of Requerimiento_Kardex_BE.DetalleBE)
        For Each dr As DataRow In TB.Rows
            item = New Requerimiento_Kardex_BE.DetalleBE
            item.Codigo_Producto = dr.Item("codigo_producto")
            ' The quantity is formatted to four decimals before it is assigned. For example, 2.5
            ' becomes "2.5000".
            item.Cantidad = Format(dr.Item("cantidad"), "n4")
            ' Partida is set only when the row has one. Otherwise the detail keeps its default.
            If dr.Item("partida") IsNot DBNull.Value Then
                item.Partida = Trim(dr.Item("partida"))
            End If

            item.Idmaquinaria = IIf(IsDBNull(dr.Item("idmaquinaria")), 0, dr.Item("idmaquinaria"))

            detalles.Add(item)
        Next
        BE.Detalles = detalles
    End Sub

    ''' <summary>
    ''' Checks the header fields in a fixed order. At the first missing field it shows an alert,
    ''' moves focus to that control and returns False.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Documento", "Denegado", My.Resources.problema)
            busDocumento.Focus()
            Return False
        End If

        If cbSerie.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Serie del Documento", "Denegado", My.Resources.problema)
            cbSerie.Focus()
            Return False
        End If

        If busAreaTrabajo.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Area de Trabajo", "Denegado", My.Resources.problema)
            busAreaTrabajo.Focus()
            Return False
        End If


        If cboLocalOrigen.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Local de Origen", "Denegado", My.Resources.problema)
            cboLocalOrigen.Focus()
            Return False
        End If

        If busAlmacenOrigen.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacen de Origen", "Denegado", My.Resources.problema)
            busAlmacenOrigen.Focus()
            Return False
        End If


        ''transferencia y venta

        If busAlmacenDestino.Codigo = Nothing And rbTansf.Checked = True Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacen de Destino", "Denegado", My.Resources.problema)
            busAlmacenDestino.Focus()
            Return False
        End If


        ''interface

        If cboTipoTransferencia.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir Tipo", "Denegado", My.Resources.problema)
            cboTipoTransferencia.Focus()
            Return False
        End If

        If cboTRF.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir TRF", "Denegado", My.Resources.problema)
            cboTRF.Focus()
            Return False
        End If



        ''venta
        If rbVenta.Checked = True Then

            ' For a sale, a client code of "0" also counts as no client.
            If cboClientes.Codigo = Nothing Or cboClientes.Codigo = "0" Then
                AlertControl1.Show(Me, "Denegado", "Falta elegir el Cliente", "Denegado", My.Resources.problema)
                cboClientes.Focus()
                Return False
            End If


        End If

        Return True

    End Function

    ''' <summary>
    ''' Receiving requires a non-zero quantity on each row but does not recheck stock. It saves the
    ''' header and details first, then records the reception with the comment the user entered.
    ''' </summary>
    Public Sub Recepcionar()
        Try

            GridView2.UpdateCurrentRow()
            If Validar_Cabecera() = False Then Exit Sub

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar el Requerimiento", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each dr As DataRow In TB.Rows
                If dr("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next


            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Recepcionar el Requerimiento"
            msg.Mensaje = "¿Desea Recepcionar el Requerimiento?"
            msg.ShowDialog()

            If msg.Tag = "1" Then
                If msg.Respuesta Then
                    Dim Ventana As New Motivo_Referencia
                    Ventana.Titulo = "Comentario"
                    Ventana.PWD = False
                    Ventana.ShowDialog()

                    If Ventana.Tag = "1" Then
                        Grabar_Requerimiento()
                        ' Actualiza is called here without the second argument that Grabar passes.
                        ' Recepciona runs only if the update succeeds.
                        If Requerimiento_Kardex_BL.Actualiza(BE) Then
                            If Requerimiento_Kardex_BL.Recepciona(_Id_Registro, IdAuditoria, Ventana.Referencia) Then
                                AlertControl1.Show(Me, "Recepcionado", "Se recepciono el Requerimiento", "Ok", My.Resources.ok)
                                ' The form closes only after a successful reception. A failure
                                ' keeps it open so the user can retry.
                                Me.Close()
                            Else
                                AlertControl1.Show(Me, "Error", "No se recepciono el Requerimiento", "error", My.Resources.problema)
                            End If

                        Else
                            AlertControl1.Show(Me, "Error", "No se recepciono el Requerimiento", "error", My.Resources.problema)
                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Rejecting does not validate or save the form's current data. It only sends the saved Id, the
    ''' comment and the audit Id, and closes the form on success.
    ''' </summary>
    Public Sub Rechazar()
        Try

            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Rechazar el Requerimiento"
            msg.Mensaje = "¿Desea Rechazar el Requerimiento?"
            msg.ShowDialog()

            If msg.Tag = "1" Then
                If msg.Respuesta Then
                    Dim Ventana As New Motivo_Referencia
                    Ventana.Titulo = "Comentario"
                    Ventana.PWD = False
                    Ventana.ShowDialog()

                    If Ventana.Tag = "1" Then
                        If Requerimiento_Kardex_BL.Rechaza(_Id_Registro, Ventana.Referencia, IdAuditoria) Then
                            AlertControl1.Show(Me, "Rechazado", "Se rechazo el Requerimiento", "Ok", My.Resources.ok)
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se rechazo el Requerimiento", "error", My.Resources.problema)
                        End If

                    End If
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


End Class
