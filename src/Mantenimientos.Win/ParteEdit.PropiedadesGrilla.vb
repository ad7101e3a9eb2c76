' Holds the settings a caller assigns to this document editor before showing it, and reacts to
' edits in its product grid by changing the rows of the DataTable TB that share the focused row's
' product code. Quantity and cost edits recompute the local and foreign-currency totals through
' the rate in txtTipoCambio. Bottle or box edits add those counts up onto the container product
' rows, rebuild the quantity from unit-of-measure presentations and hand the product code to
' Actualizar. ShowingEditor only lets the grid edit once menuModificar1 has set Editar, and
' toolbar buttons route to Grabar, Exportar, Producto and Close.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each property below only reads or writes its backing field, with no check and no change
    ''' notification.
    ''' </summary>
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

    Public Property Cabecera As Kardex_BE
        Get
            Return _cabecera
        End Get
        Set(ByVal value As Kardex_BE)
            _cabecera = value
        End Set
    End Property

    ''' <summary>
    ''' The grid handlers test BE.Flag_consignacion, not this property.
    ''' </summary>
    Public Property Flag_consignacion As String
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

    Public Property BotonOC As Boolean
        Get
            Return _botonOC
        End Get
        Set(ByVal value As Boolean)
            _botonOC = value
        End Set
    End Property

    Public Property IdRegistro As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As Integer)
            _IdRegistro = value
        End Set
    End Property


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

    Public Property Flag_Recepcion As Boolean
        Get
            Return _Flag_Recepcion
        End Get
        Set(ByVal value As Boolean)
            _Flag_Recepcion = value
        End Set
    End Property


    ''' <summary>
    ''' Inicio is the form's only setup step and runs once, when the form first loads.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Every branch works from the focused row rather than e.RowHandle. It is skipped when that
        ' row has no product code, but the AcceptChanges and BestFitColumns at the end still run.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Select Case e.Column.FieldName
                Case "cantidad"
                    ' This exit skips both the cost recomputation and the final AcceptChanges.
                    If BE.Flag_consignacion = "S" Then
                        AlertControl1.Show(Me, "Denegado", "No puede modificar un item relacionada a una consignación.", "", My.Resources.problema)
                        Exit Sub
                    End If
                    ' The stock check runs only when the document code is not "007" and the app
                    ' setting flag_salidaSinStock is exactly "N". A missing setting or any other
                    ' value lets the quantity exceed stock.
                    If BE.Codigo_Documento <> "007" Then
                        If System.Configuration.ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                            ' For example, a cantidad of 12 against a stock_fecha of 10 puts
                            ' cantidad_old back into every row with that product code, then clears
                            ' cantidad_old.
                            If GridView1.GetFocusedRowCellValue("cantidad") > GridView1.GetFocusedRowCellValue("stock_fecha") Then
                                AlertControl1.Show(Me, "Proceso denegado", "El código " & GridView1.GetFocusedRowCellValue("codigo_producto") & " no tiene Stock disponible.", "", My.Resources.problema)
                                Dim ddd() As DataRow = TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                                For Each ww As DataRow In ddd
                                    ww.Item("cantidad") = cantidad_old
                                Next
                                cantidad_old = Nothing
                                GridView1.UpdateCurrentRow()
                            End If
                        End If
                    End If
                    ' Example: precio_unitario 2.50 and cantidad 4 give costo_movimiento 10.00.
                    ' With an exchange rate of 3.50, costo_movimientod is 2.50 / 3.50 × 4 ≈ 2.857.
                    Dim bbb() As DataRow = TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each w As DataRow In bbb
                        w.Item("costo_movimiento") = w.Item("precio_unitario") * w.Item("cantidad")
                        w.Item("costo_movimientod") = w.Item("precio_unitario") / txtTipoCambio.EditValue * w.Item("cantidad")
                    Next
                    ' Committing here turns the recomputed values into the rows' current state, so
                    ' later RejectChanges calls cannot undo them.
                    TB.AcceptChanges()
                ' An edited local total sets the unit price. A total of 10 over a cantidad of 4
                ' gives 2.50. With a cantidad of 0 the divisor becomes 1, so the price equals the
                ' total.
                Case "costo_movimiento"
                    Dim ddd() As DataRow = TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each w As DataRow In ddd
                        w.Item("precio_unitario") = w.Item("costo_movimiento") / IIf(w.Item("cantidad") = 0, 1, w.Item("cantidad"))
                        w.Item("costo_movimientod") = w.Item("costo_movimiento") / txtTipoCambio.EditValue
                    Next
                ' Here the unit price comes from the foreign-currency total. A costo_movimientod
                ' of 10 with a cantidad of 4 sets precio_unitario to 2.5 and costo_movimiento to
                ' 10 × the exchange rate.
                Case "costo_movimientod"
                    Dim ddd() As DataRow = TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each w As DataRow In ddd
                        w.Item("precio_unitario") = w.Item("costo_movimientod") / IIf(w.Item("cantidad") = 0, 1, w.Item("cantidad"))
                        w.Item("costo_movimiento") = w.Item("costo_movimientod") * txtTipoCambio.EditValue
                    Next
                Case Else

                    ' Boxes are added up over all rows that share the focused row's codigo_caja.
                    ' The sum is written into the rows whose product code equals that box code or
                    ' the focused row's bottle code. For example, rows holding 2 and 3 boxes under
                    ' box code C1 give 5.
                    If e.Column.FieldName = "botellas" Or e.Column.FieldName = "cajas" Then
                        Dim suma As Integer = 0
                        For Each w As DataRow In TB.Select("codigo_caja='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                            suma += w.Item("cajas")
                        Next
                        For Each w As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                            w.Item("cajas") = suma
                        Next
                        For Each w As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                            w.Item("cajas") = suma
                        Next
                        ' Bottles are added up the same way over rows that share codigo_botella,
                        ' and the total goes only to the rows whose product code is that bottle
                        ' code.
                        Dim suma_botella As Integer = 0
                        For Each w As DataRow In TB.Select("codigo_botella='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                            suma_botella += w.Item("botellas")
                        Next
                        For Each w As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                            w.Item("botellas") = suma_botella
                        Next

                        ' When any bottles were counted, each row under the same box code that has
                        ' nonzero botellas adds one more box to the box product's row. With two
                        ' such rows, the 5 from the example becomes 7.
                        If suma_botella > 0 Then
                            TB.AcceptChanges()
                            For Each q As DataRow In TB.Select("botellas<>0 and codigo_caja='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                                For Each q2 As DataRow In TB.Select("codigo_producto='" & q.Item("codigo_caja") & "' ")
                                    q2.Item("cajas") += 1
                                Next
                            Next
                        End If

                        ' The quantity is rebuilt from the focused product's rows. For units other
                        ' than "04", each presentation row from Unidad_Medida_BL.ListaDetalles
                        ' adds either the bottles (if it is marked predeterminado "S") or the
                        ' boxes times its factor, rounded to a whole number by Format. For
                        ' example, 3 bottles plus 2 boxes × 12 gives 27.
                        Dim canti As Decimal = 0
                        For Each w As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                            If w.Item("codigo_unimed") <> "04" Then 'Uinidad de Medida:BOT, o UNI
                                Me.TBPresentaciones = Unidad_Medida_BL.ListaDetalles(w.Item("codigo_unimed"))
                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each fila As DataRow In TBPresentaciones.Rows
                                        If fila("flag_predeterminado") = "S" Then
                                            canti += w.Item("botellas")
                                        Else
                                            canti += Format(w.Item("cajas") * fila("factor_alm_multiplica_por"), 0)
                                        End If
                                    Next
                                End If

                            Else
                                ' For unit "04" the quantity is replaced by the box count instead
                                ' of being added to it.
                                canti = w.Item("cajas")
                            End If

                        Next

                        ' Every row of the focused product gets the same rebuilt quantity.
                        ' Actualizar is then given the product code so it can act on that
                        ' product's rows.
                        For Each w As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                            w.Item("cantidad") = canti
                        Next

                        canti = Nothing
                        Actualizar(GridView1.GetFocusedRowCellValue("codigo_producto"))

                        'Actuaalizar cantidad a botellas si el producto tiene presentaciones de venta

                    End If
            End Select
        End If
        ' This commit also covers the two cost branches, which do not commit on their own.
        TB.AcceptChanges()

        ' Columns are resized after every edit so the recomputed figures fit.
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
        ' The product step runs only when Validar_Cabecera returns False. Any other result leaves
        ' the form unchanged.
        If Validar_Cabecera() = False Then Producto()
    End Sub

    Private Sub menuModificar1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuModificar1.Click
        ' Nothing here sets Editar back to False, so once this menu is used, later edits pass the
        ' Editar check in ShowingEditor.
        Editar = True
        GridView1.ShowEditor()
    End Sub

    ''' <summary>
    ''' The editor opens only when Editar is True, the row's idorden is not above zero and the
    ''' document is not a consignment. The consignment branch shows an alert and cancels the
    ''' editor; the consignment block on quantity also lives in CellValueChanged.
    ''' </summary>
    Private Sub GridView2_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        If Editar = False Then
            e.Cancel = True
        End If
        ' These checks run one after another without exiting, so the purchase-order alert can
        ' appear even when Editar is already False.
        If GridView1.GetFocusedRowCellValue("idorden") > 0 Then
            AlertControl1.Show(Me, "Denegado", "No puede modificar un item que ingreso con Orden de Compra.", "", My.Resources.problema)
            e.Cancel = True
        End If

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
