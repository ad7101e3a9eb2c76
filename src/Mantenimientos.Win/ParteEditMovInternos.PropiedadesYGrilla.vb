' Holds the settings a caller gives the internal-movement form before it loads, and handles
' editing in its item grid. When a cell in GridView1 changes, each TB row with the focused product
' code is recomputed. A quantity edit is checked against stock at the date and then recosted. A
' cost edit derives the unit price and the other-currency cost through the exchange rate in
' txtTipoCambio. A box or bottle edit rolls counts up onto container rows and rebuilds the
' quantity from the unit-of-measure presentations. Editing opens only through the modify menu,
' which sets Editar before asking for an editor; ShowingEditor then blocks rows tied to an order
' or a consignment.
Imports System.Transactions
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Speech.Synthesis
Imports SPM.Ley
Imports SPM.LeyCom
Imports SPM.Win.Extension

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm




    Public Property Idmodulo As String
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As String)
            _idmodulo = value
        End Set
    End Property

    Public Property DevolucionEnvases As Boolean
        Get
            Return _devolucionEnvases
        End Get
        Set(ByVal value As Boolean)
            _devolucionEnvases = value
        End Set
    End Property
    Public Property Cabecera() As Kardex_BE
        Get
            Return _cabecera
        End Get
        Set(ByVal value As Kardex_BE)
            _cabecera = value
        End Set
    End Property

    ''' <summary>
    ''' Properties set by the caller after construction but before the form is shown are already in
    ''' place when Inicio runs on Load.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Public Property Flag_consignacion() As String
        Get
            Return _flag_consignacion
        End Get
        Set(ByVal value As String)
            _flag_consignacion = value
        End Set
    End Property

    Public Property FlagCambioCodigo As Boolean
        Get
            Return _flagCambioCodigo
        End Get
        Set(ByVal value As Boolean)
            _flagCambioCodigo = value
        End Set
    End Property

    Public Property IdOrdenDistribucion As Integer
        Get
            Return _idOrdenDistribucion
        End Get
        Set(ByVal value As Integer)
            _idOrdenDistribucion = value
        End Set
    End Property

#Region "PROPIEDADES TRAS IMPLEMENTAR LOGISTICO "

    Public Property BotonOC As Boolean
        Get
            Return _botonOC
        End Get
        Set(ByVal value As Boolean)
            _botonOC = value
        End Set
    End Property

    ''' <summary>Id del acta de recepcion o guia de salida, necesario para asociar los items a sacar de DVS o para hacer el proceso de recepcion, de retorno de grifos, no requiere si sera nuevo ingreso</summary>
    Public Property IdRegistro As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As Integer)
            _IdRegistro = value
        End Set
    End Property

    ''' <summary>Determinara el codigo del documento a implementar (007, 008)</summary>
    Public Property Codigo_Documento As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

    Public Property IdOrden As Integer
        Get
            Return _IdOrden
        End Get
        Set(ByVal value As Integer)
            _IdOrden = value
        End Set
    End Property

    Public Property IdRequerimiento As Integer
        Get
            Return _IdRequerimiento
        End Get
        Set(ByVal value As Integer)
            _IdRequerimiento = value
        End Set
    End Property


    ''' <summary>Apoyara en Copiar los items del acta de recepcion o requisa de retorno en grifos</summary>
    Public Property Flag_Recepcion As Boolean
        Get
            Return _Flag_Recepcion
        End Get
        Set(ByVal value As Boolean)
            _Flag_Recepcion = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Rows are matched by building DataTable.Select filters from the focused row's codes, so every
    ''' row sharing a code is updated together. Rows with an empty product code are skipped, but
    ''' AcceptChanges and BestFitColumns still run at the end.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Select Case e.Column.FieldName
                Case "cantidad"
                    ' This Exit Sub returns before the final AcceptChanges and BestFitColumns, so
                    ' the edited value stays as a pending change in TB.
                    If BE.Flag_consignacion = "S" Then
                        AlertControl1.Show(Me, "Denegado", "No puede modificar un item relacionada a una consignación.", "", My.Resources.problema)
                        Exit Sub
                    End If
                    ' The stock check applies only when the document code is not "007" and the
                    ' setting flag_salidaSinStock is "N". Otherwise any quantity is accepted.
                    If BE.Codigo_Documento <> "007" Then
                        If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                            If GridView1.GetFocusedRowCellValue("cantidad") > GridView1.GetFocusedRowCellValue("stock_fecha") Then
                                AlertControl1.Show(Me, "Proceso denegado", "El código " & GridView1.GetFocusedRowCellValue("codigo_producto") & " no tiene Stock disponible.", "", My.Resources.problema)
                                ' The rejected quantity is replaced with cantidad_old, which is
                                ' expected to hold the value from before the edit. After that it
                                ' is reset to Nothing.
                                For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                                    DtRx.Item("cantidad") = cantidad_old
                                Next
                                cantidad_old = Nothing
                                GridView1.UpdateCurrentRow()
                            End If
                        End If
                    End If


                    ' Recosting runs even after a rejected quantity, using whatever quantity is
                    ' now in the row. Example: precio_unitario 10, cantidad 3, exchange rate 4
                    ' gives costo_movimiento 30 and costo_movimientod 7.5.
                    For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        DtRx.Item("costo_movimiento") = (DtRx.Item("precio_unitario") * DtRx.Item("cantidad"))
                        DtRx.Item("costo_movimientod") = (DtRx.Item("precio_unitario") / txtTipoCambio.EditValue) * DtRx.Item("cantidad")
                    Next

                    TB.AcceptChanges()

                Case "costo_movimiento"
                    For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        ' A quantity of zero is treated as 1, so the unit price becomes the whole
                        ' cost instead of raising a division by zero. Example: cost 30, quantity
                        ' 3, rate 4 gives price 10 and costo_movimientod 7.5.
                        DtRx.Item("precio_unitario") = (DtRx.Item("costo_movimiento") / IIf(DtRx.Item("cantidad") = 0, 1, DtRx.Item("cantidad")))
                        DtRx.Item("costo_movimientod") = (DtRx.Item("costo_movimiento") / txtTipoCambio.EditValue)
                    Next
                Case "costo_movimientod"
                    For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        ' Here the unit price is taken from costo_movimientod, not from
                        ' costo_movimiento. Example: costo_movimientod 7.5, quantity 3, rate 4
                        ' gives precio_unitario 2.5 and costo_movimiento 30.
                        DtRx.Item("precio_unitario") = (DtRx.Item("costo_movimientod") / IIf(DtRx.Item("cantidad") = 0, 1, DtRx.Item("cantidad")))
                        DtRx.Item("costo_movimiento") = (DtRx.Item("costo_movimientod") * txtTipoCambio.EditValue)
                    Next
                Case "botellas", "cajas"
                    Dim botellas As Integer = 0
                    ' Boxes are summed over all rows that share the focused row's box code. The
                    ' total is then written into the row whose product code is that box code, and
                    ' into the row whose product code is the focused bottle code.
                    For Each DtRx As DataRow In TB.Select("codigo_caja='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                        botellas += DtRx.Item("cajas")
                    Next
                    For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                        DtRx.Item("cajas") = botellas
                    Next
                    For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                        DtRx.Item("cajas") = botellas
                    Next

                    Dim total_botellas As Integer = 0
                    ' Bottles are summed the same way, over rows sharing the bottle code, and the
                    ' total is written only into the row whose product code is the bottle code.
                    For Each DtRx As DataRow In TB.Select("codigo_botella='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                        total_botellas += DtRx.Item("botellas")
                    Next
                    For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                        DtRx.Item("botellas") = total_botellas

                    Next
                    ' When any bottles exist, the box row's count goes up by one for each row with
                    ' non-zero bottles and the same box code. Changes are committed first so the
                    ' filter sees the totals just written.
                    If total_botellas > 0 Then
                        TB.AcceptChanges()
                        For Each DtX As DataRow In TB.Select("botellas<>0 and codigo_caja='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                            For Each DtPC As DataRow In TB.Select("codigo_producto='" & DtX.Item("codigo_caja") & "' ")
                                DtPC.Item("cajas") = DtPC.Item("cajas") + 1
                            Next
                        Next
                    End If
                    Dim sumCantidad As Decimal = 0
                    For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        ' Any unit other than "04" builds the quantity from its presentations. The
                        ' predetermined presentation adds the bottles, and each other presentation
                        ' adds cajas times factor_alm_multiplica_por, rounded through Format(...,
                        ' 0). Example: cajas 2, botellas 5, factor 12 gives 29.
                        If DtRx.Item("codigo_unimed") <> "04" Then
                            TBPresentaciones = Unidad_Medida_BL.ListaDetalles(DtRx.Item("codigo_unimed"))
                            If TBPresentaciones.Rows.Count > 0 Then
                                For Each DtRw As DataRow In TBPresentaciones.Rows
                                    If DtRw.Item("flag_predeterminado") = "S" Then
                                        sumCantidad += DtRx.Item("botellas")
                                    Else
                                        sumCantidad += Format(DtRx.Item("cajas") * DtRw.Item("factor_alm_multiplica_por"), 0)
                                    End If
                                Next
                            End If
                        Else
                            ' Unit "04" assigns the box count instead of adding it, so its
                            ' quantity is just cajas.
                            sumCantidad = DtRx.Item("cajas")
                        End If
                    Next
                    For Each DtRx As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        DtRx.Item("cantidad") = sumCantidad
                    Next
                    sumCantidad = 0
                    ' Actualizar receives the product code only after the rebuilt quantity has
                    ' been written to every matching row.
                    Actualizar(GridView1.GetFocusedRowCellValue("codigo_producto"))
            End Select
        End If
        TB.AcceptChanges()
        GridView1.BestFitColumns()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' Producto opens only when Validar_Cabecera returns False.
        If Not Validar_Cabecera() Then
            Producto()
        End If
    End Sub

    Private Sub menuModificar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuModificar1.Click
        ' Editar has to be set before ShowEditor, because ShowingEditor cancels any editor while
        ' Editar is False.
        Editar = True
        Me.GridView1.ShowEditor()
    End Sub

    ''' <summary>
    ''' The checks run one after another and each can set Cancel on its own. A row with idorden
    ''' above zero is refused with an alert even when Editar is True.
    ''' </summary>
    Private Sub GridView2_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        If Not Editar Then
            e.Cancel = True
        End If

        ' Any positive idorden blocks editing.
        If GridView1.GetFocusedRowCellValue("idorden") > 0 Then
            AlertControl1.Show(Me, "Denegado", "No puede modificar un item que ingreso con Orden de Compra.", "", My.Resources.problema)
            e.Cancel = True
        End If

        ' For consignments the alert is shown and the editor is cancelled.
        If BE.Flag_consignacion = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede modificar un item que salio desde una Consignación.", "", My.Resources.problema)
            e.Cancel = True
            Exit Sub
        Else


        End If
    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged


    End Sub
End Class
