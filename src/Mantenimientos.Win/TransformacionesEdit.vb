' Edits a stock transformation: exit lines (TBSalida, products taken out, costed from the kardex),
' entry lines (TBIngreso, products received) and service order lines picked from a dialog. On
' load, inicio fills the lookups and loads the three tables, either for a new record
' (Idtransformacion 0) or for an existing one. Saving a new record validates, copies the tables
' into BE through preparar, and builds an exit kardex document with generaParte. It then creates
' the transformation, posts that document and confirms the movement; an existing record is only
' updated. Approval builds an entry document "007" from TBIngreso, posts it, confirms it and
' approves, so generaParte must always fill BEKardex before Kardex_BL.Nuevo is called.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class TransformacionesEdit
    
    ''' <summary>
    ''' Entry lines, edited through cboProducto2, gcProductos2 and eliminar("E"); preparar saves
    ''' them with direction "E" and no unit cost.
    ''' </summary>
    Dim TBIngreso As New DataTable
    ''' <summary>
    ''' Exit lines, edited through cboProducto1 and gcProductos1; each row carries costo and an
    ''' importe_total that gvProductos1_CellValueChanged derives from it.
    ''' </summary>
    Dim TBSalida As New DataTable
    ''' <summary>
    ''' Service order lines, plus a Boolean "ok" column added in inicio that marks rows for
    ''' btnEliminarServicio.
    ''' </summary>
    Dim TBServicios As New DataTable
    ''' <summary>
    ''' Holds the loaded header (status, approval flag, audit id) and is refilled by preparar before
    ''' it is saved.
    ''' </summary>
    Dim BE As New TransformacionesBE
    Dim BLTransformacion As New Transformaciones_BL
    ''' <summary>
    ''' Stays Nothing until generaParte creates it; guardar and aprobar post it right after building
    ''' it.
    ''' </summary>
    Dim BEKardex As Kardex_BE
    ''' <summary>
    ''' Zero means a new transformation; guardar sets it to the id returned by nuevo, which changes
    ''' later Glosa texts.
    ''' </summary>
    Dim _idtransformacion As Integer
    ''' <summary>
    ''' Must be assigned by the opening form, because guardar and aprobar call Padre.Actualizar
    ''' after a successful save.
    ''' </summary>
    Dim _padre As Transformaciones
    Public Property Padre() As Transformaciones
        Get
            Return _padre
        End Get
        Set(value As Transformaciones)
            _padre = value
        End Set
    End Property
    Public Property Idtransformacion() As Integer
        Get
            Return _idtransformacion
        End Get
        Set(ByVal Value As Integer)
            _idtransformacion = Value
        End Set
    End Property
    Private Sub btnAgregar1_Click(sender As Object, e As EventArgs) Handles btnAgregar1.Click
        ' validarAlmacen returns True on error; the warehouse is needed here because agregar looks
        ' up the exit cost per warehouse.
        If validarAlmacen() = True Then
            Exit Sub
        End If
        agregar("S")
    End Sub
    ''' <summary>
    ''' "S" appends the product in cboProducto1 to TBSalida, with its kardex cost for the chosen
    ''' warehouse; "E" appends cboProducto2 to TBIngreso without a cost. Quantity starts at 0, and
    ''' any other code adds nothing.
    ''' </summary>
    Sub agregar(tipo As String)
        Dim row As DataRow = Nothing
        If tipo = "S" Then
            row = TBSalida.NewRow
            row.Item("codigo_producto") = cboProducto1.Codigo
            row.Item("producto") = cboProducto1.Descripcion
            ' The unit of measure is read from the first row of the selector's table.
            row.Item("codigo_unimed") = cboProducto1.Tabla.Rows(0).Item("codigo_unimed")
            row.Item("cantidad") = 0
            row.Item("costo") = Kardex_BL.buscarCostoPorProducto(cboProducto1.Codigo, cboAlmacen.EditValue)
            TBSalida.Rows.Add(row)
            ' Rebinding the grid is needed because, for a new record, inicio replaces TBSalida
            ' without binding gcProductos1.
            TBSalida.AcceptChanges()
            gcProductos1.DataSource = TBSalida
            gvProductos1.BestFitColumns()
            cboProducto1.Limpiar()
        ElseIf tipo = "E" Then
            row = TBIngreso.NewRow
            row.Item("codigo_producto") = cboProducto2.Codigo
            row.Item("producto") = cboProducto2.Descripcion
            row.Item("codigo_unimed") = cboProducto2.Tabla.Rows(0).Item("codigo_unimed")
            row.Item("cantidad") = 0
            TBIngreso.Rows.Add(row)
            TBIngreso.AcceptChanges()
            gcProductos2.DataSource = TBIngreso
            gvProductos2.BestFitColumns()
            cboProducto2.Limpiar()
        End If


    End Sub
    ''' <summary>
    ''' Loads lookups, then either sets defaults and empty tables for a new record or loads the
    ''' header and the three tables for an existing one. Grids are bound only in the existing-record
    ''' path; for a new record, agregar and btnBuscarServicio bind them on first use.
    ''' </summary>
    Sub inicio()
        Try
            cboAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            cboUM1.DataSource = Unidad_Medida_BL.ListaCB
            cboUM2.DataSource = Unidad_Medida_BL.ListaCB

            If Idtransformacion = 0 Then
                ' Defaults the exchange rate to the sale rate for code "02" at the current time;
                ' validar later rejects a zero rate.
                txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                deFechaEmision.EditValue = Now
                TBIngreso = BLTransformacion.TraerEntradas(0, cboAlmacen.EditValue)
                TBSalida = BLTransformacion.TraerSalidas(0, cboAlmacen.EditValue)
                TBServicios = BLTransformacion.TraerServicios(0)
                ' The "ok" column is not part of the loaded data, so it is added here and used as
                ' the row selector by btnEliminarServicio.
                TBServicios.Columns.Add("ok", GetType(Boolean))
                TBServicios.AcceptChanges()
            Else
                BE = BLTransformacion.traerTransformacionPoriD(Idtransformacion)
                deFechaEmision.EditValue = BE.Fecha_emision
                txtObs.EditValue = BE.Obs
                cboAlmacen.EditValue = BE.Idalmacen
                txtTipoCambio.EditValue = BE.Tipo_cambio
                ' The status code only changes the window title: "06" shows In Process, "25" shows
                ' Approved, and other codes leave the title as it is.
                If BE.Codigo_estado = "06" Then 'en proceso
                    Me.Text = "Transformación " & BE.Idtransformacion & " - En Proceso"
                ElseIf BE.Codigo_estado = "25" Then
                    Me.Text = "Transformación " & BE.Idtransformacion & " - Aprobado"
                End If
                TBIngreso = BLTransformacion.TraerEntradas(Idtransformacion, cboAlmacen.EditValue)
                TBSalida = BLTransformacion.TraerSalidas(Idtransformacion, cboAlmacen.EditValue)
                TBServicios = BLTransformacion.TraerServicios(Idtransformacion)
                TBServicios.Columns.Add("ok", GetType(Boolean))
                TBServicios.AcceptChanges()
                ' The added column starts as DBNull, so existing service rows are cleared to False
                ' before the grid shows them.
                For Each row As DataRow In TBServicios.Rows
                    row.Item("ok") = False
                Next
                TBServicios.AcceptChanges()
                gcProductos1.DataSource = TBSalida
                gvProductos1.BestFitColumns()
                gcProductos2.DataSource = TBIngreso
                gvProductos2.BestFitColumns()
                gcServicios.DataSource = TBServicios
                gvServicios.BestFitColumns()
            End If
            ' Runs after the emission date is set, so the save button reflects whether that date's
            ' period is locked.
            ValidaPeriodo()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub ValidaPeriodo()
        ' A True result is treated as a locked period and disables btnGuardar; False enables it
        ' again.
        If Util.validaPeriodoDia(deFechaEmision.EditValue) = True Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            btnGuardar.Enabled = False
        Else
            btnGuardar.Enabled = True
        End If
    End Sub
    Private Sub TransformacionesEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.inicio()
    End Sub
    Private Sub btnAgregar2_Click(sender As Object, e As EventArgs) Handles btnAgregar2.Click
        agregar("E")
    End Sub
    Private Sub btnBuscarServicio_Click(sender As Object, e As EventArgs) Handles btnBuscarServicio.Click
        ' The dialog signals confirmation with Tag = 1 and returns the chosen order lines in
        ' Filas.
        Dim dv As New VisorDetelleOrden()
        dv.ShowDialog()
        If dv.Tag = 1 Then
            For Each row As DataRow In dv.Filas
                ' A service line counts as a duplicate when both product code and order id match;
                ' duplicates are skipped and only new pairs are copied in.
                Dim dr() As DataRow = TBServicios.Select("codigo_producto='" & row.Item("codigo_producto") & "' and idorden=" & row.Item("idorden"))
                If dr.Length > 0 Then

                Else
                    Dim rowservicio As DataRow = TBServicios.NewRow
                    ' New rows start unmarked so that btnEliminarServicio does not remove them by
                    ' accident.
                    rowservicio.Item("ok") = False
                    rowservicio.Item("idorden") = row.Item("idorden")
                    rowservicio.Item("codigo_producto") = row.Item("codigo_producto")
                    rowservicio.Item("producto") = row.Item("producto")
                    rowservicio.Item("cantidad") = row.Item("cantidad")
                    rowservicio.Item("importe_total") = row.Item("importe_total")
                    rowservicio.Item("numero_orden") = row.Item("numero_orden")
                    rowservicio.Item("fecha_emision") = row.Item("fecha_emision")
                    rowservicio.Item("simbolo_moneda") = row.Item("simbolo_moneda")
                    TBServicios.Rows.Add(rowservicio)
                End If


            Next
            gcServicios.DataSource = TBServicios
            gvServicios.BestFitColumns()
        End If

    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()

    End Sub
    ''' <summary>
    ''' A new record needs an exit kardex document built first; the transformation is created, then
    ''' the document is posted with the new id. An existing record only updates BE, with no kardex
    ''' document.
    ''' </summary>
    Sub guardar()
        Try
            ' validar returns True when any check failed, and it has already shown the messages.
            If validar() = True Then
                Exit Sub
            End If
            preparar()
            If Idtransformacion = 0 Then
                Dim menscon As New Mensaje_Confirmacion()
                menscon.Titulo = "Pregunta"
                menscon.Mensaje = "Se va generar la salida de los productos a Transformar ¿Desea generar un Parte de Salida(si) o Guía de Remisión(no)?"
                menscon.ShowDialog()
                ' Yes issues an exit document "008" and No a document "005"; cancelling its header
                ' dialog aborts the save before anything is stored.
                If menscon.Respuesta = True Then
                    If generaParte("S", "008") = False Then
                        Exit Sub
                    End If
                Else
                    If generaParte("S", "005") = False Then
                        Exit Sub
                    End If
                End If


                ' nuevo returns the new id; zero or less is reported as not saved.
                Idtransformacion = BLTransformacion.nuevo(BE)
                If Idtransformacion > 0 Then
                    ' In this path the document code is always "008" or "005", so the exit Glosa
                    ' is used; it is rebuilt because generaParte wrote it while the id was still
                    ' 0.
                    If BEKardex.Codigo_Documento = "007" Then
                        BEKardex.Glosa = "INGRESO AUTOMÁTICO POR TRANSFORMACIÓN | NRO TRANSFORACIÓN " & Idtransformacion
                    Else
                        BEKardex.Glosa = "SALIDA AUTOMÁTICA POR TRANSFORMACIÓN | NRO TRANSFORMACIÓN " & Idtransformacion
                    End If

                    BEKardex.Idtransaccion = Idtransformacion
                    ' A positive document id links the posted exit document to the transformation
                    ' with direction "S".
                    Dim iddocumento As Integer = Kardex_BL.Nuevo(BEKardex, Nothing, Nothing, Nothing, Nothing)
                    If iddocumento > 0 Then
                        BLTransformacion.confirmaMovimiento(Idtransformacion, iddocumento, "S")
                    End If
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    Padre.Actualizar()
                    Me.Close()
                Else

                    AlertControl1.Show(Me, "Problema", "No se guardaron los datos.", "", My.Resources.problema)
                End If
            Else
                If BLTransformacion.actualizar(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Padre.Actualizar()
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Problema", "No se actualizaron los datos.", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the header fields and flattens the three tables into one detail list with a running
    ''' sequence. For example, 2 entries, 1 exit and 1 service get sequences 1-2, 3 and 4.
    ''' </summary>
    Sub preparar()
        BE.Fecha_emision = deFechaEmision.EditValue
        BE.Obs = txtObs.EditValue
        BE.Idalmacen = cboAlmacen.EditValue
        BE.Tipo_cambio = txtTipoCambio.EditValue
        Dim ld As New List(Of TransformacionesBE.DetalleBE)
        Dim correlativo As Integer = 0
        For Each row As DataRow In TBIngreso.Rows
            correlativo = correlativo + 1
            Dim d As New TransformacionesBE.DetalleBE
            d.Secuencia = correlativo
            d.Codigo_producto = row.Item("codigo_producto")
            d.Cantidad = row.Item("cantidad")
            d.Entrada_salida = "E"
            d.Fecha_salida = deFechaEmision.EditValue
            d.Flag_servicio = "N"
            ld.Add(d)
        Next
        For Each row As DataRow In TBSalida.Rows
            correlativo = correlativo + 1
            Dim d As New TransformacionesBE.DetalleBE
            d.Secuencia = correlativo
            d.Codigo_producto = row.Item("codigo_producto")
            d.Cantidad = row.Item("cantidad")
            d.Entrada_salida = "S"
            d.Fecha_salida = deFechaEmision.EditValue
            d.Flag_servicio = "N"
            ' Only exit lines carry a unit cost taken from the kardex cost stored by agregar.
            d.Costo_unitario = row.Item("costo")
            ld.Add(d)
        Next
        For Each row As DataRow In TBServicios.Rows
            correlativo = correlativo + 1
            Dim d As New TransformacionesBE.DetalleBE
            d.Secuencia = correlativo
            d.Codigo_producto = row.Item("codigo_producto")
            d.Cantidad = row.Item("cantidad")
            ' For a service line the whole order amount is stored as its unit cost; the line is
            ' saved as an entry flagged "S" with its order id.
            d.Costo_unitario = row.Item("importe_total")
            d.Entrada_salida = "E"
            d.Fecha_salida = deFechaEmision.EditValue
            d.Idorden = row.Item("idorden")
            d.Flag_servicio = "S"
            ld.Add(d)
        Next
        BE.Detalles = ld
    End Sub
    ''' <summary>
    ''' Returns True (error) when no warehouse is selected, after warning the user and focusing the
    ''' selector.
    ''' </summary>
    Function validarAlmacen() As Boolean
        Dim er As Boolean = False
        If cboAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Almacén.", "", My.Resources.problema)
            cboAlmacen.Focus()
            er = True
        End If
        Return er
    End Function
    ''' <summary>
    ''' Runs every check so that all problems are shown at once, and returns True if any failed. An
    ''' empty service list is allowed.
    ''' </summary>
    Function validar() As Boolean
        Dim er As Boolean = False
        If cboAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Almacén.", "", My.Resources.problema)
            cboAlmacen.Focus()
            er = True
        End If
        If TBIngreso.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar códigos a transformar.", "", My.Resources.problema)
            cboProducto1.Focus()
            er = True
        End If
        If TBSalida.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar códigos a tranformados.", "", My.Resources.problema)
            cboProducto2.Focus()
            er = True
        End If
        If TBServicios.Rows.Count = 0 Then
        End If
        ' Val turns an empty or non-numeric rate into 0, which blocks saving.
        If Val(txtTipoCambio.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontro el Tipo Cambio.", "", My.Resources.problema)
            txtTipoCambio.Focus()
            er = True
        End If
        Return er
    End Function
    Private Sub btnEliminarServicio_Click(sender As Object, e As EventArgs) Handles btnEliminarServicio.Click
        ' Removal runs only while the focused row has a positive order id, and then drops every
        ' row marked "ok", not just the focused one.
        If gvServicios.GetFocusedRowCellValue("idorden") > 0 Then
            ' The filter string becomes "ok=True", which DataTable.Select reads as a Boolean
            ' comparison.
            Dim filas() As DataRow = TBServicios.Select("ok=" & True & "")
            For Each row As DataRow In filas
                TBServicios.Rows.Remove(row)
            Next
            TBServicios.AcceptChanges()
            gcServicios.DataSource = TBServicios
            gvServicios.BestFitColumns()
        End If
    End Sub
    ''' <summary>
    ''' Builds BEKardex for one direction ("E" uses TBIngreso, "S" uses TBSalida) and one document
    ''' code. It returns False when the header dialog is not confirmed, but the detail lines are
    ''' still built. "005" keeps the series and carrier from the dialog; "007" and "008" keep its
    ''' series.
    ''' </summary>
    Public Function generaParte(entrada_salida As String, codigo_documento As String) As Boolean
        Dim bool As Boolean = True
        BEKardex = New Kardex_BE
        BEKardex.IdAlmacen = cboAlmacen.EditValue
        ' While the record is new, Idtransformacion is 0, so this Glosa carries 0; guardar
        ' rewrites it after the id exists.
        BEKardex.Glosa = IIf(entrada_salida = "E", "INGRESO AUTOMÁTICO POR TRANSFORMACIÓN | NRO TRANSFORACIÓN " & Idtransformacion, "SALIDA AUTOMÁTICA POR TRANSFORMACIÓN | NRO TRANSFORMACIÓN " & Idtransformacion)
        If codigo_documento = "005" Then
            Dim dv As New CabeceraGuias()
            dv.Idalmacen = cboAlmacen.EditValue
            ' The same movement lookup is used for all three document codes; only the direction
            ' argument changes between entry and exit.
            dv.Idmovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_transformaciones", "S", entrada_salida)
            dv.Codigo_documento = codigo_documento
            dv.Idpersona = 0
            dv.Tipo_persona = 2
            dv.ShowDialog()
            ' Tag = 1 means the header dialog was confirmed; otherwise the function returns False,
            ' and callers stop before posting.
            If dv.Tag = 1 Then
                BEKardex.Numero_Documento = dv.Numero_documemto
                BEKardex.Numero_Serie = dv.Numero_serie
                BEKardex.IdPersona = dv.Idpersona
                BEKardex.Nombre = dv.Nombre
                BEKardex.Glosa = BEKardex.Glosa & " | " & dv.Glosa
                BEKardex.Codigo_Transportista = dv.Idtransportista
                BEKardex.IdMovimiento = dv.Idmovimiento
            Else
                bool = False
            End If
        ElseIf codigo_documento = "007" Then
            Dim dv As New CabeceraGuias()
            dv.Idalmacen = cboAlmacen.EditValue
            dv.Idmovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_transformaciones", "S", entrada_salida)
            dv.Codigo_documento = codigo_documento
            dv.Idpersona = 0
            dv.Tipo_persona = 2
            dv.ShowDialog()
            If dv.Tag = 1 Then
                BEKardex.Numero_Documento = dv.Numero_documemto
                BEKardex.IdPersona = dv.Idpersona
                BEKardex.Numero_Serie = dv.Numero_serie
                BEKardex.IdMovimiento = dv.Idmovimiento
            Else
                bool = False
            End If
        ElseIf codigo_documento = "008" Then
            Dim dv As New CabeceraGuias()
            dv.Idalmacen = cboAlmacen.EditValue
            dv.Idmovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_transformaciones", "S", entrada_salida)
            dv.Codigo_documento = codigo_documento
            dv.Idpersona = 0
            dv.Tipo_persona = 2
            dv.ShowDialog()
            If dv.Tag = 1 Then
                BEKardex.Numero_Documento = dv.Numero_documemto
                BEKardex.IdPersona = dv.Idpersona
                BEKardex.Numero_Serie = dv.Numero_serie
                BEKardex.IdMovimiento = dv.Idmovimiento
            Else
                bool = False
            End If
        End If
        BEKardex.Codigo_Documento = codigo_documento
        BEKardex.Fecha = Now
        BEKardex.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
        BEKardex.Fecha_traslado = Now
        ' Currency "01", print mode 1 and empty invoice references are fixed for every
        ' transformation document.
        BEKardex.Codigo_Moneda = "01"
        BEKardex.Modo_impresion = 1
        BEKardex.Codigo_Documento_Factura = ""
        BEKardex.Numero_Documento_Factura = ""
        BEKardex.Idtransformacion = Idtransformacion
        Dim correlativo As Integer = 0
        Dim LD As New List(Of Kardex_BE.DetalleBE)
        Dim TB As New DataTable
        ' The direction picks the source table: "E" values the products received, while "S" values
        ' the products taken out.
        TB = IIf(entrada_salida = "E", TBIngreso, TBSalida)
        For Each row As DataRow In TB.Rows
            Dim d As New Kardex_BE.DetalleBE
            correlativo = correlativo + 1
            d.Secuencia = correlativo
            Dim cantidad As Decimal = 0
            cantidad = row.Item("cantidad")
            d.Codigo_Producto = row.Item("codigo_producto")
            d.Codigo_producto_conversion = ""
            ' The quantity goes through Format with four decimals before being stored, e.g. 2.5
            ' becomes "2.5000".
            d.Cantidad = Format(cantidad, "n4")
            If entrada_salida = "E" Then
                ' Entry lines are flagged "S" (manual value) because their cost is computed here;
                ' exit lines are flagged "N".
                d.Valor_manual = "S"
            Else
                d.Valor_manual = "N"
            End If
            ' Entries are valued with the services spread over them; exits at their consumed cost.
            ' The constant always selects the "01" branch.
            Select Case "01" 'tipo de empresa
                Case "01" '01 | Comercial
                    ' The unit cost is the service total spread over all entry quantities, plus
                    ' this product's own cost per unit. Services 100 with entry quantities 4 and 6
                    ' give 100 / 10 = 10. A matching row with cost 80 and quantity 4 adds 20, so
                    ' the unit price is 30, the movement 30 * 4 = 120, and at a rate of 3.5 the
                    ' foreign amount is 34.29.
                    If entrada_salida = "E" Then
                        Dim TM As Decimal = 0
                        Dim costo As Decimal = 0
                        Dim TC As Decimal = 0
                        Dim c As Integer = 0
                        Dim ic As Decimal = 0
                        Dim prom As Decimal = 0
                        Dim prom2 As Decimal = 0
                        For Each rowi As DataRow In TBIngreso.Rows
                            ' DBNull quantities count as 0 here; if every entry quantity is 0, TM
                            ' / ic raises a divide-by-zero error, which aprobar's Catch shows as
                            ' an alert.
                            ic = ic + IIf(IsDBNull(rowi.Item("cantidad")) = True, 0, rowi.Item("cantidad"))
                        Next
                        For Each rows As DataRow In TBServicios.Rows
                            TM = TM + rows.Item("importe_total")
                        Next
                        For Each rows As DataRow In TBSalida.Rows
                            TC = TC + IIf(IsDBNull(rows.Item("importe_total")) = True, 0, rows.Item("importe_total"))
                        Next
                        ' costo accumulates the quantity of every entry row with this product
                        ' code, while prom2 keeps the cost-per-unit of the last such row.
                        Dim array1() As DataRow = TBIngreso.Select("codigo_producto='" & row.Item("codigo_producto") & "'")
                        For Each rows As DataRow In array1
                            costo = costo + rows.Item("cantidad")
                            prom2 = rows.Item("costo") / rows.Item("cantidad")
                        Next
                        prom = TM / ic
                        d.Costo_Movimiento = (prom + prom2) * costo
                        d.Costo_MovimientoD = ((prom + prom2) * costo) / txtTipoCambio.EditValue
                        d.Precio_Unitario = prom + prom2
                    Else
                        ' importe_total is cantidad * costo as recomputed by
                        ' gvProductos1_CellValueChanged; dividing by the exchange rate gives the
                        ' second-currency amount, e.g. 37.50 / 3.75 = 10.
                        d.Costo_Movimiento = row.Item("importe_total")
                        d.Costo_MovimientoD = row.Item("importe_total") / txtTipoCambio.EditValue
                        d.Precio_Unitario = row.Item("costo")
                    End If
                Case "02"  '02 | Juridica
                    If entrada_salida = "E" Then
                    Else
                        d.Costo_Movimiento = row.Item("importe_total") * txtTipoCambio.EditValue
                        d.Costo_MovimientoD = row.Item("importe_total")
                        d.Precio_Unitario = row.Item("costo")
                    End If
            End Select
            ' The unit code is trimmed before it goes to the kardex detail.
            d.Codigo_UniMed = Trim(row.Item("codigo_unimed"))
            d.Precio_venta = 0
            d.Idmaquinaria = 0
            d.IdOrden = 0
            d.Glosa_detalle = ""
            d.Partida = ""
            d.IdRequerimiento = 0
            d.Cantidad_Atendida_Requerimiento = 0
            LD.Add(d)
        Next
        BEKardex.Detalles = LD
        Return bool
    End Function
    ''' <summary>
    ''' Returns the next document number for an entry "007" or an exit "008" in the selected
    ''' warehouse; any other code returns an empty string.
    ''' </summary>
    Function buscaCorrelativo(codigo_documento As String)
        Dim nrodocumento As String = ""
        Select Case codigo_documento
            Case "007"
                nrodocumento = Almacen_BL.Obtener_Numero_Documento("E", cboAlmacen.EditValue)
            Case "008"
                nrodocumento = Almacen_BL.Obtener_Numero_Documento("S", Val(cboAlmacen.EditValue))

        End Select
        Return nrodocumento
    End Function



    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        aprobar()
    End Sub
    ''' <summary>
    ''' A transformation already flagged "S" cannot be approved again. Otherwise the user confirms,
    ''' an entry document "007" is built from TBIngreso and posted, and the movement is confirmed
    ''' with "E" and then approved. Each step runs only when the one before it returned True.
    ''' </summary>
    Sub aprobar()
        Try
            If BE.Flag_aprobacion = "S" Then
                AlertControl1.Show(Me, "Denegado", "La transformación ya fue aprobada.", "", My.Resources.problema)
                Exit Sub
            End If
            Dim menscon As New Mensaje_Confirmacion()
            menscon.Titulo = "Pregunta"
            menscon.Mensaje = "¿Esta seguro de Aprobar la transformación Nro " & Idtransformacion & "?"
            menscon.ShowDialog()
            If menscon.Respuesta = True Then
                If generaParte("E", "007") = False Then
                    Exit Sub
                End If
                Dim iddocumento As Integer = Kardex_BL.Nuevo(BEKardex, Nothing, Nothing, Nothing, Nothing)
                If BLTransformacion.confirmaMovimiento(Idtransformacion, iddocumento, "E") = True Then
                    ' The approval uses the audit id loaded into BE by inicio.
                    If BLTransformacion.aprobar(Idtransformacion, BE.Idauditoria) = True Then
                        AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                        Padre.Actualizar()
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Shows btnAprobar only to users who have full access to the TRANSFORMACION_DELETE program; if
    ''' the check throws, visibility is left as it was.
    ''' </summary>
    Sub valisarUsuario()
        Try
            btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.TRANSFORMACION_DELETE, Definiciones.eTipoAcceso.TODOS) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnEliminar1_Click(sender As Object, e As EventArgs) Handles btnEliminar1.Click
        eliminar("S")
    End Sub
    ''' <summary>
    ''' Removes every row that shares the focused row's product code, so repeated lines of one
    ''' product are deleted together. "E" works on the entry grid and "S" on the exit grid.
    ''' </summary>
    Sub eliminar(tipo As String)
        Select Case tipo
            Case "E"
                Dim filas() As DataRow = TBIngreso.Select("codigo_producto='" & gvProductos2.GetFocusedRowCellValue("codigo_producto") & "'")
                For Each row As DataRow In filas
                    TBIngreso.Rows.Remove(row)
                Next
                gvProductos2.RefreshData()
            Case "S"
                Dim filas() As DataRow = TBSalida.Select("codigo_producto='" & gvProductos1.GetFocusedRowCellValue("codigo_producto") & "'")
                For Each row As DataRow In filas
                    TBSalida.Rows.Remove(row)
                Next
                gvProductos1.RefreshData()
        End Select
    End Sub
    Private Sub btnEliminar2_Click(sender As Object, e As EventArgs) Handles btnEliminar2.Click
        eliminar("E")
    End Sub
    Private Sub cboProducto1_Actualizado(Valor As String) Handles cboProducto1.Actualizado

    End Sub

    Private Sub cboProducto2_Actualizado(Valor As String) Handles cboProducto2.Actualizado
    End Sub

    ''' <summary>
    ''' Any cell edit in the exit grid recomputes importe_total for all exit rows, e.g. quantity 3
    ''' at cost 12.50 gives 37.50. generaParte later reads this amount as the exit movement cost.
    ''' </summary>
    Private Sub gvProductos1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvProductos1.CellValueChanged
        For Each row As DataRow In TBSalida.Rows
            row("importe_total") = row.Item("cantidad") * row.Item("costo")
        Next
        TBSalida.AcceptChanges()
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        ' The check is skipped while IsInitializing is True; inicio calls ValidaPeriodo itself
        ' once the date is loaded.
        If IsInitializing = False Then
            ValidaPeriodo()
        End If
    End Sub
End Class
