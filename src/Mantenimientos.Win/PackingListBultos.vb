' Captures one package (bulto) of a packing list against a purchase quantity. The caller fills the
' properties, the form shows them, and a successful save writes the edited values back into the
' same properties. On load, inicio binds the unit, brand, requester and color lookups, then copies
' the incoming values into the editors. The quantity is entered either directly or as a percentage
' of CantidadProducto; the radio buttons pick the active editor, and the save handler derives the
' other value before checking it against the quantity still free. Tag is set to 1 only when the
' save path completes; the exit button closes without setting Tag or writing any property.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class PackingListBultos

    ''' <summary>
    ''' Instance used only to fetch the color list in inicio; the other lookups come from shared
    ''' calls.
    ''' </summary>
    Dim BLCaracteristicas As New Caracteristicas_BL
    ''' <summary>
    ''' Kept as fields so the loaded brand and requester tables stay referenced while bound to their
    ''' combos.
    ''' </summary>
    Dim TBMarcas As New DataTable
    Dim TBSolicitante As New DataTable

#Region "Propiedades"

    ''' <summary>
    ''' Input and output values are all held as strings; numeric use relies on CDec, Val or
    ''' late-bound conversion at the point of use.
    ''' </summary>
    Private _nroOC As String
    Public Property NroOC() As String
        Get
            Return _nroOC
        End Get
        Set(ByVal value As String)
            _nroOC = value
        End Set
    End Property

    Private _codigo As String
    Public Property Codigo() As String
        Get
            Return _codigo
        End Get
        Set(ByVal value As String)
            _codigo = value
        End Set
    End Property

    Private _bulto As String
    Public Property Bulto() As String
        Get
            Return _bulto
        End Get
        Set(ByVal value As String)
            _bulto = value
        End Set
    End Property

    Private _nroRollo As String
    Public Property NroRollo() As String
        Get
            Return _nroRollo
        End Get
        Set(ByVal value As String)
            _nroRollo = value
        End Set
    End Property

    Private _color As String
    Public Property Color() As String
        Get
            Return _color
        End Get
        Set(ByVal value As String)
            _color = value
        End Set
    End Property

    Private _um As String
    Public Property UM() As String
        Get
            Return _um
        End Get
        Set(ByVal value As String)
            _um = value
        End Set
    End Property
    ''' <summary>
    ''' ColorDesc and UMDesc are only written on save, from the combos' display text.
    ''' </summary>
    Private _colorDesc As String
    Public Property ColorDesc() As String
        Get
            Return _colorDesc
        End Get
        Set(ByVal value As String)
            _colorDesc = value
        End Set
    End Property

    Private _umDesc As String
    Public Property UMDesc() As String
        Get
            Return _umDesc
        End Get
        Set(ByVal value As String)
            _umDesc = value
        End Set
    End Property

    Private _Cantidad As String
    Public Property Cantidad() As String
        Get
            Return _Cantidad
        End Get
        Set(ByVal value As String)
            _Cantidad = value
        End Set
    End Property

    ''' <summary>
    ''' Amount already taken by other packages. The save check requires CantidadProducto minus this
    ''' value to be at least the entered quantity.
    ''' </summary>
    Private _CantidadAcumulada As String
    Public Property CantidadAcumulada() As String
        Get
            Return _CantidadAcumulada
        End Get
        Set(ByVal value As String)
            _CantidadAcumulada = value
        End Set
    End Property

    ''' <summary>
    ''' Total purchase quantity. It is the 100% base for the percentage conversions and the upper
    ''' bound for the save check.
    ''' </summary>
    Private _CantidadProducto As String
    Public Property CantidadProducto() As String
        Get
            Return _CantidadProducto
        End Get
        Set(ByVal value As String)
            _CantidadProducto = value
        End Set
    End Property


    Private _codigo_marca As String
    Public Property Codigo_Marca() As String
        Get
            Return _codigo_marca
        End Get
        Set(ByVal value As String)
            _codigo_marca = value
        End Set
    End Property

    Private _marca As String
    Public Property Marca() As String
        Get
            Return _marca
        End Get
        Set(ByVal value As String)
            _marca = value
        End Set
    End Property

    Private _id_solicitante As String
    Public Property Id_Solicitante() As String
        Get
            Return _id_solicitante
        End Get
        Set(ByVal value As String)
            _id_solicitante = value
        End Set
    End Property

    Private _solicitante As String
    Public Property Solicitante() As String
        Get
            Return _solicitante
        End Get
        Set(ByVal value As String)
            _solicitante = value
        End Set
    End Property

    Private _porcentaje As String
    Public Property Porcentaje() As String
        Get
            Return _porcentaje
        End Get
        Set(ByVal value As String)
            _porcentaje = value
        End Set
    End Property


#End Region

#Region "Funciones"

    Sub inicio()

        ' Lists are bound before any EditValue is assigned below, so the lookups can match the
        ' incoming codes to rows.
        cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB()
        TBMarcas = Marca_BL.Lista_CB(False, False)

        cbMarca.Properties.DataSource = TBMarcas

        TBSolicitante = Aprobaciones_BL.traerDisenadores("")
        cbSolicitante.Properties.DataSource = TBSolicitante
        cbColor.Properties.DataSource = BLCaracteristicas.traerItemsPorCaracteristica(9)

        ' Pushes the caller-supplied properties into the editors. UM goes into the unit combo, but
        ' save writes back only UMDesc, not UM.
        txtOC.EditValue = NroOC
        txtBulto.EditValue = Bulto
        txtCantidad.EditValue = Cantidad
        txtcodigo.EditValue = Codigo
        txtNroRollo.EditValue = NroRollo
        cbColor.EditValue = Color
        cbUnidadMedida.EditValue = UM
    End Sub


    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick

        ' Validation runs in a fixed order. The first failure shows an alert, focuses that editor
        ' and leaves the form open with nothing written back.
        If cbSolicitante.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un solicitante", "", My.Resources.problema)
            cbSolicitante.Focus()
            Exit Sub
        End If

        If cbMarca.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una marca", "", My.Resources.problema)
            cbMarca.Focus()
            Exit Sub
        End If

        If txtBulto.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un bulto", "", My.Resources.problema)
            txtBulto.Focus()
            Exit Sub
        End If

        If txtNroRollo.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Nro de Rollo mayor a cero", "", My.Resources.problema)
            txtNroRollo.Focus()
            Exit Sub
        End If

        If cbColor.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Color", "", My.Resources.problema)
            cbColor.Focus()
            Exit Sub
        End If

        ' Derives the inactive field from the active one before validating. With CantidadProducto
        ' 200 and quantity 50, the percentage becomes 25.00.
        If rbCantidad.Checked = True Then
            CalcularPorcentaje()
            If Val(txtCantidad.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Cantidad.", "", My.Resources.problema)
                txtCantidad.Focus()
                Exit Sub
            End If
        End If

        If rbPorcentaje.Checked = True Then
            CalcularCantidad()
            If Val(txtPorcentaje.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese POrcentaje.", "", My.Resources.warning)
                txtPorcentaje.Focus()
                Exit Sub
            End If
        End If

        ' Empty totals are treated as zero so the CDec calls below can convert them.
        If CantidadAcumulada = "" Then
            CantidadAcumulada = "0"
        End If

        If CantidadProducto = "" Then
            CantidadProducto = "0"
        End If

        ' Remaining capacity check. For example, with a product total of 200 and 150 already
        ' accumulated, 50 remain, so 60 is rejected while 50 passes. The alert names quantity or
        ' percentage depending on the active mode.
        If (CDec(CantidadProducto) - CDec(CantidadAcumulada)) < CDec(txtCantidad.EditValue) Then
            If rbCantidad.Checked = True Then
                AlertControl1.Show(Me, "Denegado", "Ingrese una cantidad menor, para que la cantidad total no exceda a la cantidad de Compra.", "", My.Resources.warning)
                txtCantidad.Focus()
                Exit Sub
            Else
                AlertControl1.Show(Me, "Denegado", "Ingrese un porcentaje menor, para que la cantidad total no exceda a la cantidad de Compra.", "", My.Resources.warning)
                txtPorcentaje.Focus()
                Exit Sub
            End If

        End If

        ' Reached only after all checks pass. The entered values become the form's result
        ' properties.
        Bulto = txtBulto.EditValue
        Cantidad = txtCantidad.EditValue
        Color = cbColor.EditValue
        NroRollo = txtNroRollo.EditValue
        ColorDesc = cbColor.Text
        UMDesc = cbUnidadMedida.Text
        Codigo_Marca = cbMarca.EditValue
        Marca = cbMarca.Text
        Id_Solicitante = cbSolicitante.EditValue
        Solicitante = cbSolicitante.Text
        Porcentaje = txtPorcentaje.EditValue

        ' Tag 1 marks an accepted entry; the exit button closes without setting it.
        Me.Tag = 1
        Me.Close()

    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub LugarEntregaEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub


    ''' <summary>
    ''' The two radio handlers mirror each other, so exactly one of quantity or percentage stays
    ''' editable. The disabled field is cleared because save recomputes it from the active one.
    ''' </summary>
    Private Sub rbPorcentaje_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbPorcentaje.CheckedChanged
        If rbPorcentaje.Checked = True Then
            txtCantidad.Enabled = False
            txtCantidad.EditValue = ""
            rbCantidad.Checked = False
        Else
            txtCantidad.Enabled = True
            rbCantidad.Checked = True
        End If
    End Sub


    Private Sub rbCantidad_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCantidad.CheckedChanged
        If rbCantidad.Checked = True Then
            txtPorcentaje.Enabled = False
            txtPorcentaje.EditValue = ""
            rbPorcentaje.Checked = False
        Else
            rbPorcentaje.Checked = True
            txtPorcentaje.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Converts the entered quantity into a percentage of CantidadProducto, each rounded to two
    ''' decimals. A zero base is replaced by 1 to avoid dividing by zero, and this replacement is
    ''' stored back into the property. An empty quantity is treated as 0.
    ''' </summary>
    Private Sub CalcularPorcentaje()

        If CantidadProducto = 0 Then
            CantidadProducto = 1
        End If

        If Len(txtCantidad.EditValue) = 0 Then
            txtCantidad.EditValue = "0"
        End If


        ' The percentage is computed from the unformatted quantity before that quantity is
        ' reformatted on the next line.
        txtPorcentaje.EditValue = FormatNumber(((txtCantidad.EditValue / CantidadProducto) * 100), 2).ToString
        txtCantidad.EditValue = FormatNumber(txtCantidad.EditValue, 2).ToString

    End Sub

    ''' <summary>
    ''' Inverse of CalcularPorcentaje: quantity = percentage × CantidadProducto / 100. For example,
    ''' 10% of 200 gives 20.00. It applies the same zero-base and empty-input defaults.
    ''' </summary>
    Private Sub CalcularCantidad()

        If CantidadProducto = 0 Then
            CantidadProducto = 1
        End If

        If Len(txtPorcentaje.EditValue) = 0 Then
            txtPorcentaje.EditValue = "0"
        End If

        txtCantidad.EditValue = FormatNumber(((txtPorcentaje.EditValue * CantidadProducto) / 100), 2).ToString
        txtPorcentaje.EditValue = FormatNumber(txtPorcentaje.EditValue, 2).ToString

    End Sub

#End Region
End Class
