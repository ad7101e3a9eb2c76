' Part of the internal-movement edit form. It proposes the next document number when the series or
' warehouse changes, loads the IGV rate and the exchange rate, and picks the print path. Its main
' job is building BEMovInverso, an automatic entry kardex that mirrors the current document line
' by line from the detail table TB. That step reads the form's BE (destination kardex id, transfer
' date, warehouse exchange rate) together with TB_OC, TB_Req and the header controls, so those
' must be filled before movimientoInverso runs. The method only prepares the entity and does not
' save it.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Utils
Imports Reportes.Win

Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Returns the Imagen of a Firmas_BE. A user lookup happens only under the Ventas credential
    ''' when the form's BE is warehouse 1. Every other case returns the Imagen of a newly
    ''' constructed, unlooked-up entity.
    ''' </summary>
    Public Function buscarFirma() As Byte()
        Dim BL As New Firmas_BL
        Dim BE As New Firmas_BE
        Select Case General.CredencialSistema
            Case TelviZo.BusinessEntities.General.eCredencial.Ventas
                ' Me.BE is required because the local variable BE shadows the form's field of the
                ' same name.
                If Me.BE.IdAlmacen = 1 Then
                    BE = BL.buscarFirmaPorUsuario("MGARCIA")
                End If
            Case TelviZo.BusinessEntities.General.eCredencial.Pecuario

        End Select
        Return BE.Imagen
    End Function

    ''' <summary>
    ''' Stores the rate in the form's IGV field. On failure an alert is shown instead of raising,
    ''' and IGV keeps its earlier value.
    ''' </summary>
    Public Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            IGV = TelviZo.BusinessLogic.Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' The selling rate goes straight into txtTipoCambio, which movimientoInverso later copies into
    ''' Tipo_Cambio_Almacen.
    ''' </summary>
    Public Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboSeries_EditValueChanged(sender As Object, e As EventArgs) Handles cboSeries.EditValueChanged
        buscaCorrelativo()
    End Sub

    ''' <summary>
    ''' Only new records (IdRegistro = 0) get a proposed number, so saved documents keep theirs.
    ''' Codes 005 and 040 use numero_actual + 1 from the series table, e.g. "152" gives 153. Codes
    ''' 007 and 008 ask Almacen_BL with "E" or "S" for the selected warehouse. Any other code leaves
    ''' the field unchanged.
    ''' </summary>
    Public Sub buscaCorrelativo()
        Select Case _Codigo_Documento
            Case "005"
                TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(_Codigo_Documento, cboSeries.EditValue, 0)

                If TBDocumento.Rows.Count > 0 And IdRegistro = 0 Then
                    ' Val turns non-numeric text into 0, which makes the proposal 1.
                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0)("numero_actual")) + 1
                End If
            Case "007"
                If IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Almacen_BL.Obtener_Numero_Documento("E", cbAlmacen.EditValue)
                End If
            Case "008"
                If IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Almacen_BL.Obtener_Numero_Documento("S", Val(cbAlmacen.EditValue))
                End If
            Case "040"
                TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(_Codigo_Documento, cboSeries.EditValue, 0)
                If TBDocumento.Rows.Count > 0 And IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0)("numero_actual")) + 1
                End If
        End Select

    End Sub

    Public Sub buscaLiquidacion()
    End Sub

    ''' <summary>
    ''' Codes 007 and 008 number per warehouse, so a warehouse change has to recompute the number.
    ''' </summary>
    Private Sub busAlmacen_Actualizado(ByVal Valor As String)
        buscaCorrelativo()
    End Sub

    Private Sub btnAgregarVarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregarVarios.ItemClick
            ' A True result from Validar_Cabecera stops here. Only a False result sets the
            ' multi-add flag and opens the product picker.
            If Validar_Cabecera() Then

            Else
                agregarVarios = True
                Producto()
            End If


    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub busMovimiento_Actualizado(ByVal Valor As String)
        configuracionMovimientos()
    End Sub

    Public Sub configuracionMovimientos()

    End Sub

    ''' <summary>
    ''' As written it has no configuration check and returns False.
    ''' </summary>
    Public Function verificaMovimientoAutomatico() As Boolean
        Dim TieneConfiguracion As Boolean = False

        Return TieneConfiguracion
    End Function


    ''' <summary>
    ''' Builds BEMovInverso under the id BE.Idkardex_destino with document code 007. Document
    ''' number, series and audit id are set to zero here.
    ''' </summary>
    Public Sub movimientoInverso()

        Dim NumeroDocumento As New Documento_BE
        BEMovInverso = New Kardex_BE
        BEMovInverso.IdKardex = BE.Idkardex_destino

        ' Type 1 with a movement that requires approval goes to the transit warehouse with state
        ' 09. Type 1 without approval gets state 10 and no IdAlmacen from this method. Type 2
        ' stays in the selected warehouse with state 10.
        Select Case Me.TipoMovimientoInverso
            Case 1
                If cbMovimiento.GetColumnValue("flag_requiere_aprobacion") = "S" Then
                    BEMovInverso.IdAlmacen = cbMovimiento.GetColumnValue("idalmacen_transferencia_transito")
                    BEMovInverso.Codigo_Estado = "09"
                Else
                    BEMovInverso.Codigo_Estado = "10"
                End If
            Case 2
                BEMovInverso.IdAlmacen = cbAlmacen.EditValue
                BEMovInverso.Codigo_Estado = "10"
        End Select

        BEMovInverso.Numero_Documento = 0
        BEMovInverso.Numero_Serie = 0
        BEMovInverso.IdAuditoria = 0
        BEMovInverso.Codigo_Documento = "007"
        BEMovInverso.Fecha = deFechaEmision.EditValue
        BEMovInverso.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
        BEMovInverso.Glosa = "INGRESO AUTOMATICO | ALM. : " & cbAlmacen.Text
        ' The movement type comes from the selected movement's idmovimiento_inverso column, not
        ' from the movement itself.
        BEMovInverso.IdMovimiento = cbMovimiento.GetColumnValue("idmovimiento_inverso")

        BEMovInverso.Codigo_Moneda = cbMoneda.EditValue

        BEMovInverso.Fecha_traslado = BE.Fecha_traslado
        BEMovInverso.idalmacen_origen = cbAlmacen.EditValue


        If BEMovInverso.Codigo_Documento = "007" Then

        Else

        End If

        BEMovInverso.Codigo_Transportista = Nothing

        Dim i As Integer = 0
        Dim lista As New List(Of Kardex_BE.DetalleBE)
        ' Each TB row becomes one detail, numbered from 1 in row order.
        For Each T As DataRow In TB.Rows
            Dim DE As New Kardex_BE.DetalleBE
            i += 1

            Dim suma As Decimal = 0
            ' Under Pecuario, a unit other than "04" sums over its presentations. The default
            ' presentation adds botellas and each other one adds cajas × factor. For example,
            ' botellas 5, cajas 3 and one factor-12 presentation give 5 + 36 = 41. If the unit has
            ' no presentations, the sum stays 0.
            If General.CredencialSistema = General.eCredencial.Pecuario Then
                If T.Item("codigo_unimed") <> "04" Then
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(T.Item("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then


                        For Each p As DataRow In TBPresentaciones.Rows
                            If p.Item("flag_predeterminado") = "S" Then
                                suma += T.Item("botellas")
                            Else
                                suma += Format(T.Item("cajas") * p.Item("factor_alm_multiplica_por"), 0)
                            End If
                        Next
                    End If

                Else
                    suma = T.Item("cajas")
                End If
            Else
                suma = T.Item("cantidad")
            End If

            DE.Secuencia = i
            ' Type 2 enters the conversion product instead of the original one. Other type values
            ' leave Codigo_Producto unset.
            Select Case Me.TipoMovimientoInverso
                Case 1
                    DE.Codigo_Producto = T.Item("codigo_producto")
                Case 2
                    DE.Codigo_Producto = T.Item("codigo_producto_conversion")
            End Select

            ' Passing the value through an "n4" string rounds the quantity to four decimals.
            DE.Cantidad = Format(suma, "n4")
            DE.Precio_Unitario = IIf(IsDBNull(T.Item("precio_unitario")) = True, 0, T.Item("precio_unitario"))
            DE.Valor_manual = IIf(requiere_costo = True, "S", "N")

            ' Both cost columns are filled from the one row cost. Under currency 01 the cost is
            ' local and is divided by the rate, e.g. 370 / 3.7 = 100. Under 02 it is foreign and
            ' is multiplied by the rate. Any other currency code leaves both costs unset.
            Select Case cbMoneda.EditValue
                Case "01"
                    DE.Costo_Movimiento = Format(IIf(IsDBNull(T.Item("costo_movimiento")) = True, 0, T.Item("costo_movimiento")), "")
                    DE.Costo_MovimientoD = Format(IIf(IsDBNull(T.Item("costo_movimiento")) = True, 0, T.Item("costo_movimiento")), "") / BE.Tipo_Cambio_Almacen
                Case "02"
                    DE.Costo_Movimiento = Format(IIf(IsDBNull(T.Item("costo_movimiento")) = True, 0, T.Item("costo_movimiento")), "") * BE.Tipo_Cambio_Almacen
                    DE.Costo_MovimientoD = Format(IIf(IsDBNull(T.Item("costo_movimiento")) = True, 0, T.Item("costo_movimiento")), "")
            End Select


            DE.Codigo_UniMed = Trim(T.Item("codigo_unimed"))
            DE.Precio_venta = IIf(IsDBNull(T.Item("precio_venta")) = True, 0, T.Item("precio_venta"))
            DE.Idmaquinaria = IIf(IsDBNull(T.Item("idmaquinaria")) = True, 0, T.Item("idmaquinaria"))

            DE.IdOrden = T.Item("idorden")

            DE.Partida = Trim(IIf(IsDBNull(T.Item("partida")) = True, "", T.Item("partida")))

            ' The attended quantity is capped by the order. Editing uses min(cantidad, the row's
            ' previous attended value). A new record uses min(cantidad, order cantidad −
            ' cantidad_atendida) from the first matching TB_OC row, e.g. 10 against 8 − 5 gives 3.
            ' If there is no order or no match, the result is 0.
            If T.Item("idorden") > 0 Then

                Dim FilasOC() As DataRow = TB_OC.Select("codigo_producto='" & T.Item("codigo_producto") & "'")

                If FilasOC.Length > 0 Then
                    If _IdRegistro > 0 Then
                        DE.Cantidad_Atendida_Orden_Compra = Format(IIf(T.Item("cantidad") > T.Item("cantidad_atendida_orden_compra"), T.Item("cantidad_atendida_orden_compra"), T.Item("cantidad")), "n4")
                    Else
                        DE.Cantidad_Atendida_Orden_Compra = Format(IIf(T.Item("cantidad") > (FilasOC(0).Item("cantidad") - FilasOC(0).Item("cantidad_atendida")), (FilasOC(0).Item("cantidad") - FilasOC(0).Item("cantidad_atendida")), T.Item("cantidad")), "n4")
                    End If
                Else
                    DE.Cantidad_Atendida_Orden_Compra = 0
                End If
            Else
                    DE.Cantidad_Atendida_Orden_Compra = 0
            End If






            DE.IdRequerimiento = T.Item("idrequerimiento")

            ' Requirements follow the same capping rule as purchase orders, using TB_Req and the
            ' row's cantidad_atendida_requerimiento.
            If T.Item("idrequerimiento") > 0 Then
                Dim Filas() As DataRow = TB_Req.Select("codigo_producto='" & T.Item("codigo_producto") & "'")

                If Filas.Length > 0 Then
                    If _IdRegistro > 0 Then
                        DE.Cantidad_Atendida_Requerimiento = Format(IIf(T.Item("cantidad") > T.Item("cantidad_atendida_requerimiento"), T.Item("cantidad_atendida_requerimiento"), T.Item("cantidad")), "n4")
                    Else
                        DE.Cantidad_Atendida_Requerimiento = Format(IIf(T.Item("cantidad") > (Filas(0).Item("cantidad") - Filas(0).Item("cantidad_atendida")), (Filas(0).Item("cantidad") - Filas(0).Item("cantidad_atendida")), T.Item("cantidad")), "n4")
                    End If
                Else
                    DE.Cantidad_Atendida_Requerimiento = 0
                End If
            Else
                DE.Cantidad_Atendida_Requerimiento = 0
            End If


            lista.Add(DE)
        Next
        ' Replaces any earlier detail list on BEMovInverso.
        Me.BEMovInverso.Detalles = lista

    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirDirecto.ItemClick
        ' Printing needs a saved record, because the reports read the stored document.
        If Me.IdRegistro = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe grabar el documento antes de la impresión.", "", My.Resources.problema)
            Exit Sub
        End If

        ' Module 30 asks whether to print the ticket directly. Answering no sends it to the file
        ' in the ruta_impresion_pos setting. Every other module prints through Imprimir("S").
        Select Case Idmodulo
            Case 30

                Dim frm As New Mensaje_Confirmacion
                frm.Titulo = "Imprimir"
                frm.Mensaje = "Elija la opcion SI para imprimir el Documento y NO para direccionar la impresión al archivo " & System.Configuration.ConfigurationManager.AppSettings.Item("ruta_impresion_pos")
                frm.ShowDialog()
                If frm.Respuesta Then
                    ImprimirTicket(True)
                Else
                    ImprimirTicket(False)
                End If

            Case Else
                    Imprimir("S")

        End Select


    End Sub

    Private Sub cboAlmacenDestino_Actualizado(ByVal Valor As String)

    End Sub


End Class
