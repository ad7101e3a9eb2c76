''' <summary>
''' A dialog that gathers the header of a sales or warehouse document and hands it back to its
''' caller through public properties. On load, inicio fills the choosers, selects the first series
''' and proposes the next number. Changing the series recomputes the number by document code.
''' Changing the payment form or emission date recomputes the due date, and a new emission date also
''' refreshes the exchange rate and IGV rate. Saving runs valida, copies the controls into the
''' properties, sets Tag to 1 and closes. Exit sets Tag to 0, so the caller should check Tag before
''' reading the properties.
''' </summary>
Public Class CabeceraDocumento
    ''' <summary>
    ''' Series rows for the current document code, loaded once in inicio; row 0 supplies the first
    ''' proposed number.
    ''' </summary>
    Dim TBSeries As New DataTable
    ''' <summary>
    ''' Scratch table reused by buscaCorrelativo for codes 005 and 040; it is overwritten on each
    ''' series change.
    ''' </summary>
    Dim TBDocumento As New DataTable
    ''' <summary>
    ''' Last rate read by Tasa_IGV. It keeps its previous value (zero if no lookup succeeded) and is
    ''' copied to Impuesto on save.
    ''' </summary>
    Dim IGV As Decimal
    Private _codigo_documento As String
    Private _idpersona As Integer
    Private _codigo_forpag As String
    Private _fecha_emision As Date
    Private _fecha_vencimiento As Date
    Private _idalmacen As Integer
    Private _glosa As String
    Private _codigo_moneda As String
    Private _impuesto As Decimal
    Private _tipo_cambio As Decimal
    Private _numero_serie As Integer
    Private _numero_documento As Integer
    Private _tc As Decimal
    Private _idmovimiento As Integer
    Private _nombre As String
    Private _direccion As String
    Private _telefono As String
    Private _numero_identidad As String
    Private _email As String
#Region "Propiedades"
    Public Property Direccion() As String
        Get
            Return _direccion
        End Get
        Set(ByVal value As String)
            _direccion = value
        End Set
    End Property

    Public Property Idmovimiento() As Integer
        Get
            Return _idmovimiento
        End Get
        Set(ByVal value As Integer)
            _idmovimiento = value
        End Set
    End Property

    Public Property Impuesto() As Decimal
        Get
            Return _impuesto
        End Get
        Set(ByVal value As Decimal)
            _impuesto = value
        End Set
    End Property

    Public Property Nombre() As String
        Get
            Return _nombre
        End Get
        Set(ByVal value As String)
            _nombre = value
        End Set
    End Property

    Public Property Numero_documento() As Integer
        Get
            Return _numero_documento
        End Get
        Set(ByVal value As Integer)
            _numero_documento = value
        End Set
    End Property

    Public Property Numero_identidad() As String
        Get
            Return _numero_identidad
        End Get
        Set(ByVal value As String)
            _numero_identidad = value
        End Set
    End Property

    Public Property Numero_serie() As Integer
        Get
            Return _numero_serie
        End Get
        Set(ByVal value As Integer)
            _numero_serie = value
        End Set
    End Property

    Public Property Tc() As Decimal
        Get
            Return _tc
        End Get
        Set(ByVal value As Decimal)
            _tc = value
        End Set
    End Property

    Public Property Telefono() As String
        Get
            Return _telefono
        End Get
        Set(ByVal value As String)
            _telefono = value
        End Set
    End Property

    Public Property Tipo_cambio1() As Decimal
        Get
            Return _tipo_cambio
        End Get
        Set(ByVal value As Decimal)
            _tipo_cambio = value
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

    Public Property Glosa() As String
        Get
            Return _glosa
        End Get
        Set(ByVal value As String)
            _glosa = value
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

    Public Property Codigo_forpag() As String
        Get
            Return _codigo_forpag
        End Get
        Set(ByVal value As String)
            _codigo_forpag = value
        End Set
    End Property

    Public Property Fecha_emision() As Date
        Get
            Return _fecha_emision
        End Get
        Set(ByVal value As Date)
            _fecha_emision = value
        End Set
    End Property

    Public Property Fecha_vencimiento() As Date
        Get
            Return _fecha_vencimiento
        End Get
        Set(ByVal value As Date)
            _fecha_vencimiento = value
        End Set
    End Property

    Public Property Idalmacen() As Integer
        Get
            Return _idalmacen
        End Get
        Set(ByVal value As Integer)
            _idalmacen = value
        End Set
    End Property


    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' All setup runs on Load, so Codigo_documento must be assigned before the form is shown.
    ''' </summary>
    Private Sub CabeceraDocumento_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Sub inicio()
        Dim TB As DataTable
        Dim BL As New TelviZo.BusinessLogic.Moneda_BL
        Dim tabla As DataTable
        ' Limits the document chooser to rows with flag_venta = 'S'; a NULL flag is treated as 'N'
        ' and hidden.
        busDocumento.Filtro = "ISNULL(flag_venta,'N')='S'"
        busAlmacen.Properties.DataSource = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, "", 0)
        TB = TelviZo.BusinessLogic.FormaPagoBL.listarTodos
        cbFormaPago.Properties.DataSource = TB
        tabla = BL.traerMonedas
        cbMoneda.Properties.DataSource = tabla
        busAlmacen.ItemIndex = 0
        ' The caller's document code drives both the chooser and the series query below; if it is
        ' Nothing, the query gets no code.
        busDocumento.Codigo = Codigo_documento
        ' The branch id comes from the app settings. Its single quotes are doubled because the
        ' value is concatenated into a filter string.
        TBSeries = TelviZo.BusinessLogic.Documento_Serie_BL.Lista_CB(Codigo_documento, "a.idsucursal='" & Replace(System.Configuration.ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)
        ' Assigning the emission date goes through the deFechaEmision change handler. The next
        ' line then resets the due date to today, whatever that handler computed.
        deFechaEmision.EditValue = Now
        deFechaVencimiento.EditValue = Now
        ' Presets the party chooser to a fixed code; valida does not check the party, and
        ' btnGuardar reads its row 0.
        cboAuxiliar.Codigo = 774
        ' Example: if the first series has numero_actual 120, the proposed number is 121.
        ' Selecting item 0 can also fire the series handler, but this line sets the number last.
        If TBSeries.Rows.Count > 0 Then
            cboSeries.Properties.DataSource = TBSeries
            cboSeries.ItemIndex = 0
            txtNumero_documento.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
        Else
            ' With no series, the form stays open without a series or number. valida then blocks
            ' saving, because Val of an empty number is 0.
            AlertControl1.Show(Me, "Denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Proposes the next number for the selected series or warehouse, depending on the document
    ''' code. For 005 and 040 it reads numero_actual for the series and adds one. For 007 and 008 it
    ''' asks the warehouse with "E" or "S". Any other code, or an empty lookup, leaves the current
    ''' number untouched.
    ''' </summary>
    Sub buscaCorrelativo()
        Select Case _codigo_documento
            Case "005"
                TBDocumento = TelviZo.BusinessLogic.SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(_codigo_documento, cboSeries.EditValue, 0)
                If TBDocumento.Rows.Count > 0 Then
                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0).Item("numero_actual")) + 1
                End If
            Case "007"
                txtNumero_documento.EditValue = TelviZo.BusinessLogic.Almacen_BL.Obtener_Numero_Documento("E", busAlmacen.EditValue)
            Case "008"
                txtNumero_documento.EditValue = TelviZo.BusinessLogic.Almacen_BL.Obtener_Numero_Documento("S", Val(busAlmacen.EditValue))
            Case "040"
                TBDocumento = TelviZo.BusinessLogic.SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(_codigo_documento, cboSeries.EditValue, 0)
                If TBDocumento.Rows.Count > 0 Then
                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0).Item("numero_actual")) + 1
                End If
        End Select

    End Sub

    Private Sub cboSeries_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboSeries.EditValueChanged
        ' Runs on each series change, including the one caused by setting ItemIndex in inicio.
        buscaCorrelativo()
    End Sub
    ''' <summary>
    ''' The due date is the emission date plus the days configured for the payment form. For
    ''' example, 30 days from 1 March gives 31 March. If the payment form or date is missing, or the
    ''' lookup fails, an alert appears and the due date is left unchanged.
    ''' </summary>
    Sub Forma_Pago()
        Try
            deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, TelviZo.BusinessLogic.Varios_BL.ObenerDiasPago(cbFormaPago.EditValue), CType(deFechaEmision.EditValue, Date))
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try

    End Sub
    Private Sub cbFormaPago_EditValueChanged(sender As Object, e As EventArgs) Handles cbFormaPago.EditValueChanged
        Forma_Pago()
    End Sub

    ''' <summary>
    ''' Reads the "tasa_igv" parameter for the given year and month. On failure IGV keeps its old
    ''' value, so a stale rate can be saved.
    ''' </summary>
    Sub Tasa_IGV(Anio As Integer, Mes As Integer)
        Try
            IGV = TelviZo.BusinessLogic.Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try

    End Sub
    Private Sub deFechaInicio_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        ' Skips the work when the value did not really change, which avoids repeated lookups.
        If deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            Forma_Pago()
            ' A new document (no code chosen) always refreshes the rate and tax. An existing one
            ' does so only when its flag_notacredito is not "S", so credit notes keep the values
            ' already on screen.
            If busDocumento.Codigo = Nothing Then
                'Documento Nuevo
                Tipo_Cambio("02", CType(deFechaEmision.EditValue, Date))
                Tasa_IGV(CType(deFechaEmision.EditValue, Date).Year, CType(deFechaEmision.EditValue, Date).Month)
            Else
                If busDocumento.Tabla.Rows(0).Item("flag_notacredito").ToString() <> "S" Then
                    Tipo_Cambio("02", CType(deFechaEmision.EditValue, Date))
                    Tasa_IGV(CType(deFechaEmision.EditValue, Date).Year, CType(deFechaEmision.EditValue, Date).Month)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the rate straight into txtTipoCambio. On failure the field keeps its previous value,
    ''' and valida rejects a zero rate.
    ''' </summary>
    Sub Tipo_Cambio(Codigo_Moneda As String, Fecha As Date)
        Try
            txtTipoCambio.EditValue = TelviZo.BusinessLogic.Tipo_Cambio_BL.Obtener_TC_Comercial(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag 0 tells the caller the dialog was cancelled and the properties were not filled from
        ' the form.
        Me.Tag = 0
        Me.Close()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        ' valida returns True when something is wrong, so True means stop here.
        If valida() = True Then
            Exit Sub
        End If
        ' These values are read in this order from the controls. Assigning a null EditValue to the
        ' typed properties would throw here, but valida has already rejected the fields it checks.
        Codigo_documento = busDocumento.Codigo
        Numero_serie = cboSeries.EditValue
        Numero_documento = txtNumero_documento.EditValue
        Tc = txtTipoCambio.EditValue
        Fecha_emision = deFechaEmision.EditValue
        Fecha_vencimiento = deFechaVencimiento.EditValue
        Codigo_moneda = cbMoneda.EditValue
        Codigo_forpag = cbFormaPago.EditValue
        Idalmacen = busAlmacen.EditValue
        Idmovimiento = busMovimiento.Codigo
        Idpersona = cboAuxiliar.Codigo
        Glosa = txtObs.EditValue
        Impuesto = IGV
        ' The party fields come from row 0 of the chooser's table. DBNull becomes an empty string,
        ' and _email is not filled here.
        Direccion = IIf(IsDBNull(cboAuxiliar.Tabla.Rows(0).Item("direccion")) = True, "", cboAuxiliar.Tabla.Rows(0).Item("direccion"))
        Nombre = IIf(IsDBNull(cboAuxiliar.Tabla.Rows(0).Item("persona")) = True, "", cboAuxiliar.Tabla.Rows(0).Item("persona"))
        Numero_identidad = IIf(IsDBNull(cboAuxiliar.Tabla.Rows(0).Item("numero_identidad")) = True, "", cboAuxiliar.Tabla.Rows(0).Item("numero_identidad"))
        Telefono = IIf(IsDBNull(cboAuxiliar.Tabla.Rows(0).Item("telefono")) = True, "", cboAuxiliar.Tabla.Rows(0).Item("telefono"))
        ' Tag 1 tells the caller the properties are ready to read.
        Me.Tag = 1
        Me.Close()
    End Sub
    ''' <summary>
    ''' All checks run without stopping early, so each missing field shows its own alert and focus
    ''' ends on the last failing control. It returns True if any check failed. The number and rate
    ''' go through Val, so text such as "abc" counts as 0 and is rejected.
    ''' </summary>
    Function valida() As Boolean
        Dim _flag As Boolean = False
        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Forma de Pago.", "", My.Resources.problema)
            cbFormaPago.Focus()
            _flag = True
        End If
        If busMovimiento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Movimiento.", "", My.Resources.problema)
            busMovimiento.Focus()
            _flag = True
        End If
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Moneda.", "", My.Resources.problema)
            cbMoneda.Focus()
            _flag = True
        End If
        If Val(txtNumero_documento.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Numero valido.", "", My.Resources.problema)
            txtNumero_documento.Focus()
            _flag = True
        End If
        If Val(txtTipoCambio.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Tipo de Cambio.", "", My.Resources.problema)
            txtTipoCambio.Focus()
            _flag = True
        End If
        Return _flag
    End Function


End Class
