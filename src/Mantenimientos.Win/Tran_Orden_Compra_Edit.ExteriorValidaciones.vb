' Drives the purchase-order form's local-versus-exterior behaviour, its import percentage, its
' attachment and distribution dialogs, and the quantity checks on those distributions. Picking "L"
' or "E" in rgLocalExterior sets the currency code, the work-area code and which import controls
' show, then runs calculoPorcentaje (exterior only) and vencimiento, which derives the due date
' from the delivery date. The criteria, attachment, pre-distribution and unit-distribution dialogs
' work on the form's shared tables (TBCriterios, TB_ADJ, TB_DistTRF) and replace them only when
' the dialog reports acceptance through its Tag. Validar_Lista_Detalle and Validar_Detalle compare
' the ordered quantities in TB with the distributed quantities in TB_DistTRF.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports Utilitarios.Util

Imports SPM.Win
Partial Public Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only "L" and "E" are handled; any other value leaves the controls unchanged. Setting
    ''' cbMoneda.EditValue here raises cbMoneda_EditValueChanged when the value actually changes, so
    ''' the exchange-rate check runs as part of this switch.
    ''' </summary>
    Private Sub rgLocalExterior_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rgLocalExterior.SelectedIndexChanged

        If rgLocalExterior.EditValue = "L" Then '=================LOCAL

            btnCriterios.Visible = False
            lblPorcentaje.Visible = False
            ' A local order is forced to "N" and the box is then locked, so the user cannot turn
            ' the interface flag back on.
            chkSinInterface.EditValue = "N"

            cbMoneda.EditValue = "01"
            cboAreaTrabajo.Codigo = 66

            chkSinInterface.Enabled = False
            lblTipoCosteoImportacion.Visible = False
            lblTipoembarque.Visible = False
            rgCosteoImportacion.Visible = False
            cbTipoEmbarque.Visible = False
            lblPorcentaje.Text = ""
            vencimiento()

        ElseIf rgLocalExterior.EditValue = "E" Then '===================EXTERIOR

            btnCriterios.Visible = True
            chkSinInterface.EditValue = "S"
            cbMoneda.EditValue = "02"

            cboAreaTrabajo.Codigo = 67 ' Por importacion Extranjera
            lblTipoembarque.Visible = True
            lblPorcentaje.Visible = True
            lblTipoCosteoImportacion.Visible = True
            rgCosteoImportacion.Visible = True
            cbTipoEmbarque.Visible = True

            ' The interface checkbox can be changed only while flag_enviado_torbetor is "N".
            If flag_enviado_torbetor = "N" Then
                chkSinInterface.Enabled = True
            Else
                chkSinInterface.Enabled = False
            End If

            calculoPorcentaje()
            vencimiento()

        End If

    End Sub

    Public Sub calculoPorcentaje()


        'idtipo_costeo_importacion viene del app.config
        If Not (ConfigurationManager.AppSettings("idTipo_Costeo_importacion") = "1") And (rgLocalExterior.EditValue = "E") Then
            ' Only the first row of dtProv is read; an empty table leaves the label and porcentaje
            ' as they were.
            If dtProv.Rows.Count > 0 Then

                cbTipoEmbarque.EditValue = dtProv.Rows(0)("idtipo_embarque")

                ' A standard supplier ("S", in any case) gets the fixed factor; otherwise the
                ' order total picks the factor. For example, with mayorigual 5000 a total of 6000
                ' gets factorgrande and a total of 4000 gets factorchico. The label and porcentaje
                ' always receive the same factor.
                If dtProv.Rows(0)("estandar").ToString.ToUpper = "S" Then
                    lblPorcentaje.Text = dtProv.Rows(0)("factorestandar").ToString & "%"
                    porcentaje = dtProv.Rows(0)("factorestandar")
                Else
                    If Decimal.Parse(txtTotal.EditValue) >= Decimal.Parse(dtProv.Rows(0)("mayorigual")) Then
                        lblPorcentaje.Text = dtProv.Rows(0)("factorgrande").ToString & "%"
                        porcentaje = dtProv.Rows(0)("factorgrande")
                    Else
                        lblPorcentaje.Text = dtProv.Rows(0)("factorchico").ToString & "%"
                        porcentaje = dtProv.Rows(0)("factorchico")
                    End If

                End If
            End If

        End If


    End Sub

    Private Sub btnCriterios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriterios.Click

        '--FRM
        Dim FRM As New CriteriosExteriorOC
        FRM.TB = TBCriterios
        FRM.ShowDialog()

        ' Tag "1" marks acceptance; the returned table is copied so the form keeps its own
        ' instance.
        If FRM.Tag = "1" Then
            TBCriterios = FRM.TB.Copy
        End If
    End Sub

    Private Sub btnAdjuntar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAdjuntar.ItemClick
        Adjuntar()
    End Sub


    Public Sub Adjuntar()

        '--FRM
        Dim FRM As New Man_Adjuntar
        ' The dialog edits a copy, so changes made in a cancelled dialog never reach TB_ADJ.
        FRM.TB = TB_ADJ.Copy
        FRM.ShowDialog()

        If FRM.Tag = "1" Then
            TB_ADJ = FRM.TB
            Grabar_Adjuntar()
        End If

    End Sub

    ''' <summary>
    ''' Takes the attachment id from BE and rebuilds BE_ADJ.Detalles from every row of TB_ADJ,
    ''' replacing the previous list rather than appending to it.
    ''' </summary>
    Public Sub Grabar_Adjuntar()
        BE_ADJ.IdAdjuntar = BE.idadjuntar
        BE_ADJ.IdAuditoria = BE_ADJ.IdAuditoria

        Dim DetalleBE As Adjuntar_BE.DetalleBE
        Dim DetallesBE As New List(Of Adjuntar_BE.DetalleBE)
        For Each dRow As DataRow In TB_ADJ.Rows
            DetalleBE = New Adjuntar_BE.DetalleBE
            ' TB_ADJ must carry the secuencia, archivo and nombre_archivo columns.
            DetalleBE.Secuencia = dRow.Item("secuencia")
            DetalleBE.Archivo = dRow.Item("archivo")
            DetalleBE.Nombre_Archivo = dRow.Item("nombre_archivo")

            DetallesBE.Add(DetalleBE)
        Next
        BE_ADJ.Detalles = DetallesBE
    End Sub

    Private Sub cbMoneda_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbMoneda.EditValueChanged

        If validaMonedaExtrajera() Then
            AlertControl1.Show(Me, "Alerta", "No exite tipo de cambio a soles para la moneda seleccionada.", "", My.Resources.warning)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the currency is neither "01" nor "02", BE.Tipo_Cambio is still zero,
    ''' and the selected currency row's tipo_cambio is zero. For a new record with a nonzero rate it
    ''' stores that rate, so later calls skip the check. Example: currency "03" with rate 3.75 on a
    ''' new order sets BE.Tipo_Cambio to 3.75 and returns False.
    ''' </summary>
    Public Function validaMonedaExtrajera()
        Dim Msg As Boolean = False
        If cbMoneda.EditValue <> "01" And cbMoneda.EditValue <> "02" And BE.Tipo_Cambio = 0 Then
            Dim tc As Decimal = cbMoneda.GetColumnValue("tipo_cambio")
            If tc = 0 Then
                Msg = True
            ElseIf Id_Registro = 0 Then
                BE.Tipo_Cambio = tc
            End If
        End If

        Return Msg
    End Function

    Private Sub btnEtiquetas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEtiquetas.ItemClick
        '--FRM
        Dim FRM As New ExportacionEtiquetas
        ' The labels dialog receives the order number and the whole detail table TB.
        FRM.numero_orden = BE.Numero_Orden
        FRM.TBOC = TB

        FRM.ShowDialog()
    End Sub

    Private Sub btnDistribucionTRF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDistribucionTRF.ItemClick
        ' An unsaved order has no id for the dialog to work with, so the user is told to save
        ' first.
        If _Id_Registro = 0 Then
            Dim frmMS As New MensajeSimple
            frmMS.Titulo = "Orden Pre-Distribuida"
            frmMS.Mensaje = "Debe grabar la orden de compra antes de realizar la importación de transferencias"
            frmMS.ShowDialog()

            Exit Sub
        End If
        '--FRM
        Dim FRM As New PreDistribucion
        FRM.IdOrden = _Id_Registro
        FRM.NroOrden = Numero_Orden
        FRM.TB = TB
        FRM.ShowDialog()
        ' TB_DistTRF is replaced only when the dialog returns Tag 1 together with a table.
        If FRM.Tag = 1 AndAlso Not IsNothing(FRM.TB_DistTRF) Then
            TB_DistTRF = Nothing
            TB_DistTRF = FRM.TB_DistTRF
        End If
    End Sub

    Private Sub rgTipoDistribucion_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rgFlagPreDistribuida.SelectedIndexChanged
        ' Any value other than "S" hides the distribution button.
        If rgFlagPreDistribuida.EditValue = "S" Then
            btnDistribucionTRF.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            btnDistribucionTRF.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub


    Private Sub deFechaEntrega_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEntrega.EditValueChanged

        vencimiento()

    End Sub

    Public Sub vencimiento()
        ' Only new records get a computed due date, so a saved order keeps its stored one.
        If Id_Registro = 0 Then
            ' Example: with dias_vencimiento_local set to 30, a local order's due date is the
            ' delivery day plus 30 days. Any value other than "L" uses the exterior setting, and a
            ' missing setting converts to 0, making the due date equal to the delivery date.
            Dim fecha As Date = deFechaEntrega.EditValue

            If rgLocalExterior.EditValue = "L" Then
                deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, Convert.ToInt32(ConfigurationManager.AppSettings("dias_vencimiento_local")), fecha)
            Else
                deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, Convert.ToInt32(ConfigurationManager.AppSettings("dias_vencimiento_exterior")), fecha)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns False only when both quantity sums match. A null sum counts as 1, so two empty
    ''' tables compare as equal. Example: TB totalling 100 against 90 distributed returns True.
    ''' </summary>
    Private Function DiferenciaEntreOCDyDisCarga()
        Dim retorno As Boolean = True
        Dim total1 As Decimal = IIf(IsDBNull(TB.Compute("sum(cantidad)", "")), 1, TB.Compute("sum(cantidad)", ""))
        Dim total2 As Decimal = IIf(IsDBNull(TB_DistTRF.Compute("sum(cant)", "")), 1, TB_DistTRF.Compute("sum(cant)", ""))

        If total1 = total2 Then
            retorno = False
        End If
        Return retorno
    End Function

    ''' <summary>
    ''' For each detail row, subtracts every TB_DistTRF row whose sku matches the product code.
    ''' Returns False if any product is over-distributed or if the ordered and distributed grand
    ''' totals differ. Example: 10 ordered against distributions of 4 and 7 leaves -1, so the result
    ''' is False.
    ''' </summary>
    Public Function Validar_Lista_Detalle() As Boolean
        Dim retorno As Boolean = True
        Dim cantidad2 As Integer = 0
        Dim cantidadPedida As Integer = 0
        Dim cantidadDistribuida As Integer = 0
        Dim dros As DataRow()

        For Each row As DataRow In TB.Rows
            cantidad2 = row.Item("cantidad")
            cantidadPedida += cantidad2

            dros = TB_DistTRF.Select("sku='" & row.Item("codigo_producto") & "'")
            For Each r2 As DataRow In dros
                cantidad2 -= r2.Item("cantidad")

                cantidadDistribuida += r2.Item("cantidad")

            Next

            If cantidad2 < 0 Then
                retorno = False
            End If

        Next

        If cantidadPedida <> cantidadDistribuida Then
            retorno = False
        End If

        Return retorno
    End Function


    Private Sub btnDistribucionUnidades_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDistribucionUnidades.ItemClick


        ' A focused row with a non-empty product code is required before anything else is read.
        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim codigo_producto As String = gvDetalle.GetFocusedRowCellValue("codigo_producto")
            Dim cantiOC As Decimal = gvDetalle.GetFocusedRowCellValue("cantidad")
            Dim cantidad_atendida As Decimal
            ' A null attended quantity is passed to the dialog as 0.
            If IsDBNull(gvDetalle.GetFocusedRowCellValue("cantidad_atendida")) Then
                cantidad_atendida = 0
            Else
                cantidad_atendida = gvDetalle.GetFocusedRowCellValue("cantidad_atendida")
            End If

            ' The save check comes after the row values are read, so an unsaved order still stops
            ' here before the dialog opens.
            If _Id_Registro = 0 Then
                Dim frmMS As New MensajeSimple
                frmMS.Titulo = "Orden Pre-Distribuida"
                frmMS.Mensaje = "Debe grabar la orden de compra antes de realizar la importación de transferencias"
                frmMS.ShowDialog()

                Exit Sub
            End If
            '--FRM
            Dim FRM As New DistribucionUnidades
            FRM.IdOrden = _Id_Registro
            FRM.NroOrden = Numero_Orden
            FRM.codigo_Producto = codigo_producto
            FRM.CantiOC = cantiOC
            FRM.IdAlmacen = gvDetalle.GetFocusedRowCellValue("idalmacen")
            FRM.cantidad_atendida = cantidad_atendida

            FRM.TBOD = TB
            FRM.ShowDialog()
            ' As with pre-distribution, the table is replaced only on Tag 1 with a returned table.
            If FRM.Tag = 1 AndAlso Not IsNothing(FRM.TB_DistTRF) Then
                TB_DistTRF = Nothing
                TB_DistTRF = FRM.TB_DistTRF
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Groups the TB rows whose titulo_uso is not "True" by idalmacen, summing cantidad. Groups
    ''' TB_DistTRF by idalmacen_origen the same way. The result depends only on whether a warehouse
    ''' has more distributed than ordered; the grand totals are not compared here.
    ''' </summary>
    Public Function Validar_Detalle() As Boolean
        Dim retorno As Boolean = True
        'total ocd
        'cant tran
        Dim cantidad2 As Integer = 0
        Dim cantidadPedida As Integer = 0
        Dim cantidadDistribuida As Integer = 0


        Dim q = From r In TB.AsEnumerable
                Where r.Field(Of String)("titulo_uso") <> "True"
                Group r By [Key] = r.Field(Of Integer)("idalmacen") Into Group
                Select idalmacen = [Key], cantidad = Group.Sum(Function(x) x.Field(Of Decimal)("cantidad"))

        Dim q2 = From r In TB_DistTRF.AsEnumerable
                 Group r By [Key] = r.Field(Of Integer)("idalmacen_origen") Into Group
                 Select idalmacen_origen = [Key], cantidad = Group.Sum(Function(x) x.Field(Of Integer)("cantidad"))


        ' Each origin warehouse forms one group, so the inner loop meets at most one match.
        ' Example: warehouse 5 with 20 ordered against 12 and 10 distributed sums to 22, leaving
        ' -2, so the result is False.
        For Each r In q
            cantidad2 = r.cantidad
            cantidadPedida += cantidad2
            For Each r2 In q2.Where(Function(x) x.idalmacen_origen = r.idalmacen)
                cantidad2 -= r2.cantidad

                cantidadDistribuida += r2.cantidad

            Next

            If cantidad2 < 0 Then
                retorno = False
            End If
        Next

        Return retorno
    End Function

End Class
