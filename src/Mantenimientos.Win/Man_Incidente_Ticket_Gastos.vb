' A dialog that records one expense for a ticket incident: provider, concept, description, date,
' currency, exchange rate and amounts. On load it fills the currency and concept lookups, selects
' currency "01" and today's date, and fetches the selling rate. Changing the date or currency
' fetches the rate again, and changing the total or the rate recomputes the local and foreign
' amounts. When Agregar passes validation, the entered values are copied into the public
' properties, Tag is set to "1" and the form closes, so a caller checks Tag before reading the
' properties.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Incidente_Ticket_Gastos
    ''' <summary>
    ''' Backs Idconcepto and receives the key value of the concept combo, while _concepto receives
    ''' its display text.
    ''' </summary>
    Private _idIncidencias_concepto As Integer
    Private _idTicket As Integer
    Private _codigo_moneda As String
    Private _fecha As DateTime
    Private _tc As Decimal
    Private _importe_total As Decimal
    Private _importe_mn As Decimal
    Private _importe_me As Decimal
    Private _Descripcion As String
    Private _proveedor As String
    Private _moneda As String
    Private _concepto As String

    ''' <summary>
    ''' These properties are only written by btnAgregar_ItemClick just before the form closes, so
    ''' they hold meaningful values only when Tag is "1".
    ''' </summary>
    Public Property Proveedor() As String
        Get
            Return _proveedor
        End Get
        Set(ByVal value As String)
            _proveedor = value
        End Set
    End Property
    '*************************************************************************
    Public Property Concepto() As String
        Get
            Return _concepto
        End Get
        Set(ByVal value As String)
            _concepto = value
        End Set
    End Property
    '*************************************************************************
    Public Property Descripcion() As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal value As String)
            _Descripcion = value
        End Set
    End Property
    '*************************************************************************
    Public Property Moneda() As String
        Get
            Return _moneda
        End Get
        Set(ByVal value As String)
            _moneda = value
        End Set
    End Property
    '*************************************************************************
    Public Property Importe_me() As Decimal
        Get
            Return _importe_me
        End Get
        Set(ByVal value As Decimal)
            _importe_me = value
        End Set
    End Property
    '*************************************************************************
    Public Property Importe_mn() As Decimal
        Get
            Return _importe_mn
        End Get
        Set(ByVal value As Decimal)
            _importe_mn = value
        End Set
    End Property
    '*************************************************************************
    Public Property Importe_total() As Decimal
        Get
            Return _importe_total
        End Get
        Set(ByVal value As Decimal)
            _importe_total = value
        End Set
    End Property
    '*************************************************************************
    Public Property TC() As Decimal
        Get
            Return _tc
        End Get
        Set(ByVal value As Decimal)
            _tc = value
        End Set
    End Property
    '*************************************************************************
    Public Property Fecha() As DateTime
        Get
            Return _fecha
        End Get
        Set(ByVal value As DateTime)
            _fecha = value
        End Set
    End Property
    '*************************************************************************
    Public Property Codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property
    '*************************************************************************
    Public Property Idconcepto() As Integer
        Get
            Return _idIncidencias_concepto
        End Get
        Set(ByVal value As Integer)
            _idIncidencias_concepto = value
        End Set
    End Property
    '**************************************************************************
    Private Sub Man_Incidente_Ticket_Gastos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    ''' <summary>
    ''' The date is set before the rate lookup because tipoCambio reads it. The final explicit call
    ''' loads the rate even if assigning "01" raised no change event.
    ''' </summary>
    Sub inicio()
        deFecha.EditValue = Now
        cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
        cbConcepto.Properties.DataSource = Conceptos_Gastos_BL.Listar_Todos("")
        cbMoneda.EditValue = "01"
        tipoCambio()
    End Sub

    Sub tipoCambio()
        ' Currency "01" is treated as the local currency, so its rate is looked up as "02", and
        ' any other code is looked up as itself. For example, both "01" and "02" query the "02"
        ' selling rate for the chosen date. Assigning the result raises
        ' txtTipoCambio_EditValueChanged, which recomputes the amounts.
        txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(CStr(IIf(cbMoneda.EditValue = "01", "02", cbMoneda.EditValue)), CDate(deFecha.EditValue))
    End Sub
    Private Sub cbMoneda_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbMoneda.EditValueChanged
        tipoCambio()
        ' "01" and "02" share the rate of "02", so the rate may not change: the amounts are
        ' recalculated for the new currency here.
        txtImporteTotal_EditValueChanged(sender, e)
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub btnAgregar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        ' valida returns True when a check fails, so True aborts the save and leaves the form
        ' open.
        If valida() Then
            Exit Sub
        End If
        Proveedor = CStr(txtProveedor.EditValue)
        Idconcepto = CInt(cbConcepto.EditValue)
        Descripcion = CStr(txtDescripcion.EditValue)
        Fecha = CDate(deFecha.EditValue)
        Codigo_moneda = CStr(cbMoneda.EditValue)
        TC = CDec(txtTipoCambio.EditValue)
        Importe_total = CDec(txtImporteTotal.EditValue)
        Importe_mn = CDec(txtImporteMN.EditValue)
        Importe_me = CDec(txtImporteME.EditValue)
        ' Moneda and Concepto take the combos' visible text, alongside the keys stored in
        ' Codigo_moneda and Idconcepto.
        Moneda = cbMoneda.Text
        Concepto = cbConcepto.Text
        ' Tag "1" is the only signal that a record was accepted, because closing through Salir
        ' leaves Tag unchanged.
        Tag = "1"
        Me.Close()
    End Sub

    Function valida() As Boolean
        ' ret starts False and each failing check sets it True. All checks run, so several alerts
        ' can appear together, and focus ends on the last failing field in the order total,
        ' concept, provider.
        Dim ret As Boolean = False
        If Not IsNumeric(txtImporteTotal.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Importe Total", "Denegado", My.Resources.warning)
            txtImporteTotal.Focus()
            ret = True
        ' A total of exactly zero is rejected as missing.
        ElseIf CDec(txtImporteTotal.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Importe Total", "Denegado", My.Resources.warning)
            txtImporteTotal.Focus()
            ret = True
        End If
        If (cbConcepto.EditValue = Nothing) Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Concepto", "Denegado", My.Resources.warning)
            cbConcepto.Focus()
            ret = True
        End If
        If (txtProveedor.EditValue = Nothing) Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Proveedor", "Denegado", My.Resources.warning)
            txtProveedor.Focus()
            ret = True
        End If
        Return ret
    End Function

    Private Sub deFecha_EditValueChanged(sender As System.Object, e As System.EventArgs)
        tipoCambio()
    End Sub
    Private Sub txtImporteTotal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtImporteTotal.EditValueChanged
        ' The guard skips conversion when the rate is empty, non-numeric or zero, which avoids
        ' dividing by zero, and the amounts already shown stay as they were. For example, with
        ' currency "01", a total of 370 and a rate of 3.70, MN becomes 370 and ME becomes 100.
        ' With currency "02", a total of 100 gives MN 370 and ME 100.
        If IsNumeric(txtTipoCambio.EditValue) AndAlso txtTipoCambio.EditValue > 0 Then
            If cbMoneda.EditValue = "01" Then
                txtImporteMN.EditValue = txtImporteTotal.EditValue
                txtImporteME.EditValue = txtImporteTotal.EditValue / txtTipoCambio.EditValue
            Else
                txtImporteMN.EditValue = txtImporteTotal.EditValue * txtTipoCambio.EditValue
                txtImporteME.EditValue = txtImporteTotal.EditValue
            End If

        End If
    End Sub
    Private Sub txtTipoCambio_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTipoCambio.EditValueChanged
        ' The same conversion as for a total change runs here, so a rate fetched after a date or
        ' currency change updates both amount fields.
        If IsNumeric(txtTipoCambio.EditValue) AndAlso txtTipoCambio.EditValue > 0 Then
            If cbMoneda.EditValue = "01" Then
                txtImporteMN.EditValue = txtImporteTotal.EditValue
                txtImporteME.EditValue = txtImporteTotal.EditValue / txtTipoCambio.EditValue
            Else
                txtImporteMN.EditValue = txtImporteTotal.EditValue * txtTipoCambio.EditValue
                txtImporteME.EditValue = txtImporteTotal.EditValue
            End If
        End If
    End Sub

    Private Sub deFecha_EditValueChanged1(sender As System.Object, e As System.EventArgs) Handles deFecha.EditValueChanged
        tipoCambio()
    End Sub

    ''' <summary>
    ''' Leaving the date field fetches the rate again even when the date did not change.
    ''' </summary>
    Private Sub deFecha_LostFocus(sender As Object, e As EventArgs) Handles deFecha.LostFocus
        tipoCambio()
    End Sub

End Class
