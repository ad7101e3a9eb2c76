' Manages the detail lines of a purchase order, held in the form's TB table, and how each line is
' split across cost centers in TB_Dist. Producto opens the product picker with the previous
' round's choices. It then merges each picked product into TB, either by raising the quantity of a
' matching line or by adding a new line with its distribution rows. Next it recomputes totals
' through Actualizar and, for GALLERO, rebuilds the distribution amounts. Actualizar derives line
' totals or unit prices plus the gm margin, and it must run before any step that reads
' importe_total. bloqueaFormulario switches the whole form to view-only.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports Reportes.Win
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessEntities.General
Imports System.Configuration
Imports Notificaciones
Imports DevExpress.XtraReports.Parameters
Imports SPM


Partial Public Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm




    ''' <summary>
    ''' The grid goes read-only, every action button is disabled, and the header editors are
    ''' disabled or set read-only; nothing here turns them back on.
    ''' </summary>
    Public Sub bloqueaFormulario()
        gvDetalle.OptionsBehavior.ReadOnly = True

        btnImprimir.Enabled = False
        btnVistaPrevia.Enabled = False
        btnGrabar.Enabled = False
        btnExportar.Enabled = False
        btnEditar.Enabled = False
        btnNuevo.Enabled = False
        btnEliminar.Enabled = False

        txtDescuentoTotal.Enabled = False
        cbMoneda.Properties.ReadOnly = True
        busProveedor.Enabled = False
        cboAreaTrabajo.Enabled = False
        cboFormaPago.Enabled = False
        txtCondicionPago.Enabled = False

        txtTitulo.Properties.ReadOnly = True
        txtNroRef.Properties.ReadOnly = True
        txtObs.Properties.ReadOnly = True
        txtSolicitante.Properties.ReadOnly = True
        busUsuario.Enabled = False

        rgLocalExterior.Properties.ReadOnly = True
        chIncluyeIGV.Properties.ReadOnly = True
        deFechaEmision.Properties.ReadOnly = True
        deFechaEntrega.Properties.ReadOnly = True
        cboMesesCC.Enabled = False

        rgTipoDocumento.Properties.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Runs one picker round. The dialog returns the selected rows in Filas and the cost-center
    ''' splits in FilasCC, which become TB and TB_Dist rows. The round repeats while the dialog
    ''' closes with Tag 1.
    ''' </summary>
    Public Sub Producto()

        ' CentroCosto is seeded from TBCentroCosto only while it is still unset and the table has
        ' rows; later rounds reuse what the dialog handed back.
        If IsNothing(CentroCosto) = True And TBCentroCosto.Rows.Count > 0 Then CentroCosto = TBCentroCosto

        Dim frm As New Tran_Productos_Edit
        ' These fields are saved after each confirmed round, so the picker reopens with the
        ' previous cost center, delivery date, warehouse, filter and account.
        frm.txtCentroCosto.EditValue = centro_costo
        frm.deFechaEntrega.EditValue = fecha_entrega
        frm.cboAlmacen.Codigo = codigo_almacen
        frm.txtFlitro.EditValue = filtro_busqueda
        frm.Codigo_moneda = cbMoneda.EditValue
        frm.IdProveedor = busProveedor.Codigo
        frm.Cuenta_contable = Cuenta_contable
        frm.CentroCosto = CentroCosto

        'Nuevo cambio 10/02/2020
        frm.flag_partida_obra = Trim(cboAreaTrabajo.Tabla.Rows(0).Item("flag_partida_obra"))

        frm.ShowDialog()

        If frm.Tag = "1" Then
            For Each X As DataRow In frm.Filas
                Dim ok() As DataRow = Nothing
                If System.Configuration.ConfigurationManager.AppSettings("flag_partidaOC") = "S" Then
                    ' Under VelleTor, ok stays Nothing, so n is 0 and every pick always adds a new
                    ' line instead of adding to an existing one.
                    If Not CredencialSistema = eCredencial.VelleTor Then
                        ' A line matches on product, warehouse and partida, so the same product
                        ' under another partida gets its own line.
                        ok = TB.Select("codigo_producto='" & X.Item("codigo_producto") & "' and idalmacen=" & frm.cboAlmacen.Codigo & " and partida='" & frm.Partida & "'")
                    End If
                Else
                    'Nuevo
                    If Not CredencialSistema = eCredencial.VelleTor Then
                        ' Without the partida setting, product and warehouse alone identify an
                        ' existing line.
                        ok = TB.Select("codigo_producto='" & X.Item("codigo_producto") & "' and idalmacen=" & frm.cboAlmacen.Codigo)
                    End If
                End If



                Dim n As Integer
                n = If(IsNothing(ok), 0, ok.Length)
                Dim Cantidad As Double
                ' A match only raises the quantity of every matched line; no distribution rows are
                ' added. A picked quantity of 0 counts as 1, so an existing 5 becomes 6, while a
                ' pick of 3 makes it 8.
                If n > 0 Then
                    For Each X2 As DataRow In ok
                        If X("cantidad") = 0 Then
                            Cantidad = 1
                        Else
                            Cantidad = X("cantidad")
                        End If
                        X2.Item("cantidad") = X2.Item("cantidad") + Cantidad
                    Next
                Else

                    Dim fila As DataRow
                    fila = TB.NewRow
                    fila.Item("titulo_uso") = X("ok")
                    fila.Item("codigo_producto") = X("codigo_producto")
                    fila.Item("producto") = X("producto")
                    fila.Item("marca") = ""
                    fila.Item("flag_inafecto") = X("flag_inafecto")
                    fila.Item("obs") = ""

                    fila.Item("codigo_unimed") = X("codigo_unimed")
                    fila.Item("cantidad") = X("cantidad")
                    ' The picker's importe becomes the unit price, with null taken as 0.
                    fila.Item("precio_unitario") = IIf(IsDBNull(X("importe")), 0, X("importe"))
                    fila.Item("porc_descuento") = X("porc_descuento")
                    ' Left at 0 here; Actualizar fills it after the loop from quantity, price and
                    ' discount.
                    fila.Item("importe_total") = 0.0
                    fila.Item("codigo_compra") = X("codigo_compra")

                    fila.Item("idsolicitud") = 0
                    fila.Item("numero_solicitud") = 0
                    fila.Item("idproforma") = 0
                    fila.Item("idauditoria_solicitud") = 0
                    fila.Item("idauditoria_proforma") = 0
                    fila.Item("cantidad_atendida_solicitud") = 0.0
                    fila.Item("cantidad_atendida_proforma") = 0.0
                    fila.Item("cantidad_solicitada") = 0.0
                    fila.Item("cantidad_proforma") = 0.0
                    fila.Item("cantidad_oc_solicitada") = 0.0
                    fila.Item("cantidad_oc_proformada") = 0.0

                    fila.Item("idalmacen") = frm.cboAlmacen.Codigo
                    fila.Item("abreviado") = frm.cboAlmacen.Tabla.Rows(0).Item("abreviado")

                    'Nuevos cambios
                    fila.Item("fecha_entrega") = frm.deFechaEntrega.EditValue
                    fila.Item("centro_costo") = frm.txtCentroCosto.EditValue
                    ' The picked row's agreement flag is kept only when the dialog's
                    ' Valida_acuerdo is True; otherwise the line is marked N.
                    fila.Item("flag_acuerdo") = IIf(frm.Valida_acuerdo = True, X("flag_acuerdo"), "N")

                    fila.Item("codigo_barras") = X("codigo_barras")
                    fila.Item("flag_complementarios") = "N"

                    ' GALLERO lines take the account chosen in the dialog. Otherwise the purchase
                    ' type picks the product's asset, expense or cost account, and an unknown type
                    ' leaves the account empty.
                    If CredencialSistema = eCredencial.GALLERO Then
                        fila.Item("cuenta") = frm.Cuenta_contable
                    Else
                        Select Case frm.Tipo_compra
                            '--PARA OBRA
                            Case 1 'Cuando no existe es 1->Activos
                                fila.Item("cuenta") = IIf(IsDBNull(X("cuenta_activo")), "", X("cuenta_activo"))
                            Case 2 'Cuando la existe es 2->Gastos
                                fila.Item("cuenta") = IIf(IsDBNull(X("cuenta_gasto")), "", X("cuenta_gasto"))
                            Case 3 'Las demás áreas -> costos directos
                                fila.Item("cuenta") = IIf(IsDBNull(X("cuenta_costo")), "", X("cuenta_costo"))
                            Case Else 'invalido
                                fila.Item("cuenta") = ""
                        End Select
                    End If

                    fila.Item("partida") = frm.Partida
                    fila.Item("nombre_partida") = frm.NombrePartida

                    fila.Item("idmaquinaria") = IIf(IsDBNull(X("idmaquinaria")), 0, X("idmaquinaria"))
                    ' A line with no project selected stores 0.
                    fila.Item("idproyecto") = IIf(cboProyecto.Codigo = Nothing, 0, cboProyecto.Codigo)

                    ' Only purchase type 3 marks the line as inventory.
                    fila.Item("flag_inventario") = IIf(frm.Tipo_compra = 3, "S", "N")

                    TB.Rows.Add(fila)

                    'Añadiendo los datos para la distribución

                    For Each X1 As DataRow In frm.FilasCC
                        Dim fila1 As DataRow
                        fila1 = TB_Dist.NewRow
                        ' Every distribution row gets sequence 1.
                        fila1.Item("secuencia") = 1
                        fila1.Item("codigo_producto") = X("codigo_producto")
                        fila1.Item("idalmacen") = frm.cboAlmacen.Codigo
                        ' Quantity is split by the cost-center percentage; for example, 10 units
                        ' at 30% gives 3. With no percentage, the quantity is left unset.
                        If Not IsDBNull(X1("porcentaje")) Then fila1.Item("cantidad") = X("cantidad") * (X1("porcentaje") / 100)
                        fila1.Item("centro_costo") = X1("centro_costo")
                        fila1.Item("porcentaje") = X1("porcentaje")
                        fila1.Item("peso") = X1("peso")
                        ' This is the line amount, price times quantity, split by percentage when
                        ' one is given. The GALLERO pass below recalculates it.
                        fila1.Item("importe") = IIf(IsDBNull(X("importe")), 0, X("importe")) * IIf(IsDBNull(X("cantidad")), 0, X("cantidad"))
                        If Not IsDBNull(X1("porcentaje")) Then fila1.Item("importe") = fila1.Item("importe") * (X1("porcentaje") / 100)
                        TB_Dist.Rows.Add(fila1)
                    Next
                End If
            Next

            ' All lines must have importe_total before the GALLERO split, because that split
            ' reads it.
            Actualizar("", "N")

            ' The pass covers every line in TB, including lines added in earlier rounds, so all
            ' their distribution amounts are rebuilt from the current importe_total, which is net
            ' of discount.
            If CredencialSistema = eCredencial.GALLERO Then
                For Each xx As DataRow In TB.Rows
                    Dim idalmacen As Integer = xx.Item("idalmacen")
                    Dim codigo_producto As String = xx.Item("codigo_producto")
                    Dim importe_total As Decimal = xx.Item("importe_total")
                    ' Distribution rows belong to a line through the product and warehouse pair,
                    ' the same pair used to match lines above.
                    Dim filas() As Data.DataRow = TB_Dist.Select("codigo_producto='" & codigo_producto & "' and idalmacen='" & idalmacen & "'")
                    'Primero calculamos las cantidades
                    For Each X As DataRow In filas
                        If Not IsDBNull(X.Item("porcentaje")) Then
                            X.Item("cantidad") = xx.Item("cantidad") * (X.Item("porcentaje") / 100)
                            X.Item("importe") = importe_total * (X.Item("porcentaje") / 100)
                        End If
                    Next
                    'Calculamos los pesos
                    Dim peso, Factor As Decimal
                    peso = 0
                    Factor = 0
                    ' The total weight is the sum over this line's distribution rows, with null
                    ' weights counted as 0.
                    For Each X2 As DataRow In TB_Dist.Select("codigo_producto='" & codigo_producto & "' and idalmacen='" & idalmacen & "'")
                        peso = peso + IIf(IsDBNull(X2.Item("peso")), 0, X2.Item("peso"))
                    Next
                    ' With no weights, Factor is 0, but it is then never applied, because no row
                    ' has a positive weight.
                    If peso = 0 Then
                        Factor = 0
                    Else
                        Factor = xx.Item("importe_total") / peso
                    End If
                    ' Weight is applied after percentage, so a row with a positive weight ends up
                    ' with its weight share, while rows without weight keep the percentage amount.
                    ' For example, importe_total 300 with weights 1 and 2 gives a factor of 100,
                    ' so the rows get 100 and 200.
                    For Each X3 As DataRow In TB_Dist.Select("codigo_producto='" & codigo_producto & "'  and idalmacen='" & idalmacen & "'")
                        Dim ImportePeso As Decimal
                        ImportePeso = IIf(IsDBNull(X3.Item("peso")), 0, X3.Item("peso"))
                        If ImportePeso > 0 Then
                            X3.Item("importe") = Factor * IIf(IsDBNull(X3.Item("peso")), 0, X3.Item("peso"))
                        End If
                    Next
                    ' AcceptChanges commits every pending change in TB_Dist, not only this
                    ' product's, so afterwards all of its rows read as Unchanged.
                    TB_Dist.AcceptChanges()
                Next
            End If

            gvDetalle.RefreshData()
            gvDetalle.BestFitColumns()
            ' The dialog's choices are saved so the next round, including the automatic one below,
            ' opens with them.
            CentroCosto = frm.CentroCosto
            centro_costo = frm.Centro_costo
            fecha_entrega = frm.Fecha_entrega
            codigo_almacen = frm.Codigo_almacen
            filtro_busqueda = frm.Filtro_busqueda
            Cuenta_contable = frm.Cuenta_contable
        End If

        ' Labels refresh even when the dialog was closed without confirming.
        Actualizar_Labels()
        ' The Tag is read before Dispose. A Tag of 1 reopens the picker by calling Producto again,
        ' so each further round nests one more call until the dialog closes with another Tag.
        Dim otraVez As Boolean = (frm.Tag = 1)
        frm.Dispose()
        If otraVez Then Producto()
    End Sub

    ''' <summary>
    ''' An empty codigo_producto targets every line; otherwise only lines with that code are
    ''' touched. A calcula_PU of S derives the unit price from the total, for example 150 over 10
    ''' units gives 15, or 0 when the quantity is not positive. Any other value rebuilds the total
    ''' from the price.
    ''' </summary>
    Public Sub Actualizar(ByVal codigo_producto As String, ByVal calcula_PU As String)
        Dim fila() As DataRow = TB.Select("codigo_producto='" & codigo_producto & "'")
        For Each row As DataRow In IIf(codigo_producto = "", TB.Rows, fila)
            ' Lines without a unit price are skipped entirely, keeping their total and gm.
            If Not IsDBNull(row("precio_unitario")) Then
                If calcula_PU = "S" Then
                    If row("cantidad") > 0 Then
                        Dim PU As Decimal
                        PU = row("importe_total") / row("cantidad")
                        row("precio_unitario") = PU
                    Else
                        row("precio_unitario") = 0
                    End If
                Else
                    If row("precio_unitario") > 0 Then
                        ' The discount comes off the unit price: 10 units at 20 with 10% gives 10
                        ' × 18 = 180.
                        row("importe_total") = row("cantidad") * (row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario")))
                    Else
                        ' A price of zero or less zeroes the price and discount but leaves
                        ' importe_total as it was.
                        row("precio_unitario") = 0
                        row("porc_descuento") = 0
                    End If
                End If

                ' A missing pvp is stored as 0, which makes gm 0 below.
                If IsDBNull(row("pvp")) Then
                    row("pvp") = 0
                End If
                If IsDBNull(row("pvp")) Or row("pvp") = 0 Then
                    row("gm") = 0
                Else
                    ' gm compares the unit price, raised by the IGV percentage, against pvp. For
                    ' example, price 100, IGV 18 and pvp 150 give 1 − 118/150 ≈ 0.213.
                    row("gm") = 1 - ((CDec(row("precio_unitario")) * (1 + (IGV / 100))) / CDec(row("pvp")))
                End If

            End If
        Next
    End Sub
End Class
