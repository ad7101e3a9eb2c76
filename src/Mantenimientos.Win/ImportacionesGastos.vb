' A dialog that captures one import expense entry (concept, supplier, currency, date, exchange
' rate, total) and derives its local and foreign amounts. Loading sets the date to now and the
' currency to "01", and the change handlers then fetch the selling exchange rate and recompute the
' amounts. Changing the currency, date or total recomputes again. On accept, the entered values
' are copied into the public properties, Tag is set to "1" and the form closes, so the caller
' reads the results after the form is gone.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Public Class ImportacionesGastos
    ''' <summary>
    ''' Backing fields for the result properties; they are filled only when the entry is accepted in
    ''' btnAgregar_ItemClick.
    ''' </summary>
    Dim _idimportacion_concepto, _idpersona As Integer
    Dim _codigo_moneda As String
    Dim _fecha As Date
    Dim _tc, _importe_total, _importe_mn, _importe_me As Decimal
    Dim _glosa, _tipoProrrateo, _proveedor As String
    
    Public Property Proveedor() As String
        Get
            Return _proveedor
        End Get
        Set(ByVal value As String)
            _proveedor = value
        End Set

    End Property
    Public Property TipoProrrateo() As String
        Get
            Return _tipoProrrateo
        End Get
        Set(ByVal value As String)
            _tipoProrrateo = value
        End Set
    End Property
    Public Property Glosa() As String
        Get
            Return _glosa
        End Get
        Set(ByVal value As String)
            _glosa = value
        End Set
    End Property
    Public Property Importe_me() As Decimal
        Get
            Return _importe_me
        End Get
        Set(ByVal value As Decimal)
            _importe_me = value
        End Set
    End Property
    Public Property Importe_mn() As Decimal
        Get
            Return _importe_mn
        End Get
        Set(ByVal value As Decimal)
            _importe_mn = value
        End Set
    End Property
    Public Property Importe_total() As Decimal
        Get
            Return _importe_total
        End Get
        Set(ByVal value As Decimal)
            _importe_total = value
        End Set
    End Property
    Public Property TC() As Decimal
        Get
            Return _tc
        End Get
        Set(ByVal value As Decimal)
            _tc = value
        End Set
    End Property
    Public Property Fecha() As Date
        Get
            Return _fecha
        End Get
        Set(ByVal value As Date)
            _fecha = value
        End Set
    End Property
    Public Property Codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property

    Public Property Idconcepto() As Integer
        Get
            Return _idimportacion_concepto
        End Get
        Set(ByVal value As Integer)
            _idimportacion_concepto = value
        End Set
    End Property

    Public Property Idpersona() As Integer
        Get
            Return _idpersona
        End Get
        Set(ByVal value As Integer)
            _idpersona = value
        End Set
    End Property
    Private Sub txtImporteTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtImporteTotal.EditValueChanged
        Calcular_Importe()
    End Sub
    ''' <summary>
    ''' Runs only when the rate is numeric and above zero; otherwise both derived amounts keep their
    ''' previous values. Currency "01" is treated as the local one: the total becomes the MN amount
    ''' and ME is total divided by rate, e.g. total 350 at rate 3.5 gives ME 100. Any other currency
    ''' keeps the total as ME and multiplies by the rate for MN.
    ''' </summary>
    Public Sub Calcular_Importe()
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
    Private Sub ImportacionesGastos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub inicio()
        deFecha.EditValue = Now
        cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
        cbMoneda.EditValue = "01"
    End Sub
    ''' <summary>
    ''' For currency "01" the rate for "02" is looked up instead, so local-currency entries still
    ''' have a rate for deriving ME.
    ''' </summary>
    Public Sub tipoCambio()
        txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(IIf(cbMoneda.EditValue = "01", "02", cbMoneda.EditValue), deFecha.EditValue)
    End Sub
    ''' <summary>
    ''' The rate is fetched before recomputing, because Calcular_Importe reads txtTipoCambio and
    ''' would otherwise use the old rate.
    ''' </summary>
    Private Sub cbMoneda_EditValueChanged(sender As Object, e As EventArgs) Handles cbMoneda.EditValueChanged
        tipoCambio()
        Calcular_Importe()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' valida returns True for invalid input, so the empty branch leaves the form open with nothing
    ''' saved. Tag "1" tells the caller the entry was accepted; closing through btnSalir leaves Tag
    ''' untouched.
    ''' </summary>
    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        If valida() Then
        Else
            Idconcepto = cboConcepto.Codigo
            Glosa = txtGlosa.EditValue
            Importe_total = txtImporteTotal.EditValue
            Importe_mn = txtImporteMN.EditValue
            Importe_me = txtImporteME.EditValue
            
            Codigo_moneda = cbMoneda.EditValue
            TipoProrrateo = rgTipoProrrateo.EditValue
            Proveedor = cboProveedor.Descripcion
            Fecha = deFecha.EditValue
            TC = txtTipoCambio.EditValue
            Idpersona = cboProveedor.Codigo
            Glosa = txtGlosa.EditValue
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each check runs on its own, and any one failing marks the input invalid: a non-numeric
    ''' total, or a concept or supplier code equal to its default value.
    ''' </summary>
    Public Function valida() As Boolean
        valida = False
        If Not IsNumeric(txtImporteTotal.EditValue) Then valida = True
        If cboConcepto.Codigo = Nothing Then valida = True
        If cboProveedor.Codigo = Nothing Then valida = True

    End Function

    ''' <summary>
    ''' The date decides which day's selling rate is used, so the rate is refetched before the
    ''' amounts are recomputed.
    ''' </summary>
    Private Sub deFecha_EditValueChanged(sender As Object, e As EventArgs) Handles deFecha.EditValueChanged
        tipoCambio()
        Calcular_Importe()
    End Sub
End Class
