' A form for creating or editing one product's opening stock balance for a warehouse and year,
' with quantity, date and unit costs in two currencies. Setting Codigo_Producto triggers
' CargarDatos: an empty code opens a blank entry, and any other code loads the stored record and
' locks its key fields. Under the Nordelor credential, quantity is entered as boxes plus bottles
' and converted through the unit's presentation factors, both when loading and when saving. Grabar
' copies the controls into the shared BE entity and either inserts or updates it, closing the form
' on success.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class SaldosInicialesEdit
    ''' <summary>
    ''' Holds the record being edited; in edit mode CargarDatos replaces it with the loaded entity,
    ''' and Grabar fills this same instance before saving.
    ''' </summary>
    Dim BE As New SaldosIniciales_BE
    Dim TBPresentaciones As New DataTable
    ''' <summary>
    ''' Form-level scratch values shared by loading, saving and cost recalculation; cantidad is
    ''' reset to Nothing (zero) after use so sums don't carry over between calls.
    ''' </summary>
    Dim cantidad, residuo, PU As Decimal

    Public Property Codigo_Almacen As String
        Get
            Return _Codigo_Almacen
        End Get
        Set(ByVal value As String)
            _Codigo_Almacen = value
        End Set
    End Property
    Private _Codigo_Almacen As Integer

    Public Property Anio As Integer
        Get
            Return _Anio
        End Get
        Set(ByVal value As Integer)
            _Anio = value
        End Set
    End Property
    Private _Anio As Integer

    ''' <summary>
    ''' Anio and Codigo_Almacen must be assigned before this property, because the setter
    ''' immediately calls CargarDatos, which reads both.
    ''' </summary>
    Public Property Codigo_Producto As String
        Get
            Return _Codigo_Producto
        End Get
        Set(ByVal value As String)
            _Codigo_Producto = value
            CargarDatos()
        End Set
    End Property
    Private _Codigo_Producto As String


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Public Sub Salir()
        Close()
    End Sub

    ''' <summary>
    ''' An empty product code means new-entry mode, with the key fields editable; otherwise the
    ''' record is fetched by warehouse, year and product, and those fields are locked so the key
    ''' can't change.
    ''' </summary>
    Public Sub CargarDatos()
        spAnio.EditValue = _Anio
        cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
        cbAlmacen.EditValue = _Codigo_Almacen

        If Codigo_Producto = "" Then
            spAnio.Enabled = True
            cbAlmacen.Enabled = True
            busGeneral.Enabled = True
            ' Defaults the start date to January 1 of the current year, built as a text date.
            deFecha.EditValue = "01/01/" & Now.Year
        Else
            spAnio.Enabled = False
            cbAlmacen.Enabled = False
            busGeneral.Enabled = False

            BE = SaldosIniciales_BL.Obetener(_Codigo_Almacen, _Anio, _Codigo_Producto)
            busGeneral.Codigo = BE.Codigo_Producto
            deFecha.EditValue = BE.Fecha_Inicial
            txtCantidad.EditValue = BE.Cantidad

            If General.CredencialSistema = General.eCredencial.Nordelor Then

                ' Units with code "04" have no box/bottle split, so the whole quantity goes into
                ' the boxes field.
                If busGeneral.Tabla.Rows(0).Item("codigo_unimed") <> "04" Then
                    TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(busGeneral.Tabla.Rows(0).Item("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then
                        ' For each non-default presentation, the box count is the quantity divided
                        ' by its factor and the bottles are the remainder; e.g. quantity 30 with
                        ' factor 12 gives 2.5, shown as Fix(2.5) = 2 boxes and 30 Mod 12 = 6
                        ' bottles.
                        For Each fila As DataRow In TBPresentaciones.Rows
                            If fila.Item("flag_predeterminado") <> "S" Then
                                cantidad += (txtCantidad.EditValue / fila.Item("factor_alm_multiplica_por"))
                                residuo = (txtCantidad.EditValue Mod fila.Item("factor_alm_multiplica_por"))
                            End If
                        Next
                        txtCajas.EditValue = Fix(cantidad)
                        txtBotellas.EditValue = residuo
                        cantidad = Nothing
                    End If
                Else
                    txtCajas.EditValue = txtCantidad.EditValue
                End If

            End If

            txtCostoUnitarioSoles.EditValue = BE.Precio_MN
            txtCostoUnitarioDolares.EditValue = BE.Precio_ME

        End If

    End Sub

    ''' <summary>
    ''' Disables saving while Util.validaPeriodoDia reports the chosen date's period as blocked, and
    ''' re-enables it otherwise.
    ''' </summary>
    Public Sub ValidaPeriodo()
        If Util.validaPeriodoDia(deFecha.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            btnGrabar.Enabled = False
        Else
            btnGrabar.Enabled = True
        End If

    End Sub

    Public Sub Grabar()
        ' All four key inputs are tested with Or, so every comparison is evaluated; if any is
        ' empty nothing is saved.
        If deFecha.EditValue = Nothing Or busGeneral.Codigo = Nothing Or cbAlmacen.EditValue = Nothing Or spAnio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Faltan datos por ingresar aun", "", My.Resources.problema)
        Else
            BE.Codigo_Almacen = cbAlmacen.EditValue
            BE.Codigo_Producto = busGeneral.Codigo
            BE.Anio = spAnio.EditValue
            BE.Fecha_Inicial = deFecha.EditValue
            BE.Cantidad = txtCantidad.EditValue
            ' Val turns blank or non-numeric unit costs into 0 instead of throwing.
            BE.Precio_MN = Val(txtCostoUnitarioSoles.EditValue)
            BE.Precio_ME = Val(txtCostoUnitarioDolares.EditValue)
            BE.Costo_MN = txtCostoTotalSoles.EditValue
            BE.Costo_ME = txtCostoTotalDolares.EditValue

            If General.CredencialSistema = General.eCredencial.Nordelor Then
                cantidad = Nothing
                ' With the box/bottle layout, zero in both fields is rejected before the quantity
                ' is rebuilt.
                If txtCajas.EditValue = 0 And txtBotellas.EditValue = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar una cantidad de Cajas y/o Botellas.", "", My.Resources.problema)
                    txtCajas.Focus()
                    Exit Sub
                Else
                    If busGeneral.Tabla.Rows(0).Item("codigo_unimed") <> "04" Then
                        TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(busGeneral.Tabla.Rows(0).Item("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then
                            ' Reverses the split done on load: boxes times each non-default
                            ' factor, rounded to a whole number via Format, plus the bottles for
                            ' the default row; e.g. 2 boxes with factor 12 and 6 bottles give 24 +
                            ' 6 = 30.
                            For Each fila As DataRow In TBPresentaciones.Rows
                                If fila.Item("flag_predeterminado") = "S" Then
                                    cantidad += txtBotellas.EditValue
                                Else
                                    cantidad += Format((txtCajas.EditValue * fila.Item("factor_alm_multiplica_por")), 0)
                                End If
                            Next
                        End If
                        ' This overrides the value copied from the hidden txtCantidad field.
                        BE.Cantidad = cantidad
                    Else
                        BE.Cantidad = txtCajas.EditValue
                    End If
                End If
            End If

            ' Only new entries are checked for duplicates; an existing warehouse, year and product
            ' combination is refused before inserting.
            If Codigo_Producto = "" Then
                If SaldosIniciales_BL.ContarRegistro(cbAlmacen.EditValue, spAnio.EditValue, busGeneral.Codigo) > 0 Then
                    AlertControl1.Show(Me, "Error", "El Producto ya existe en Saldos Iniciales", "error", My.Resources.problema)
                    Exit Sub
                End If
                ' The form closes only when the business layer reports success; on failure it
                ' stays open with the entered data.
                If SaldosIniciales_BL.Nuevo(BE) = True Then
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If SaldosIniciales_BL.Actualiza(BE) = True Then
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        End If
    End Sub


    Private Sub SaldosInicialesEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        personaliza()
    End Sub

    ''' <summary>
    ''' Totals are recomputed when a unit cost or the quantity changes. Changing the boxes or bottles
    ''' alone does not refresh them.
    ''' </summary>
    Private Sub txtCostoUnitarioSoles_EditValueChanged(sender As Object, e As EventArgs) Handles txtCostoUnitarioSoles.EditValueChanged, txtCantidad.EditValueChanged
        ' Under Nordelor, the unit price is the unit cost divided by a non-default factor, and the
        ' total is that price times boxes and bottles rebuilt as in Grabar; e.g. 120 per box with
        ' factor 12 gives 10, and 2 boxes plus 6 bottles give 30 units, so 300.
        Select Case General.CredencialSistema
            Case General.eCredencial.Nordelor
                If busGeneral.Codigo <> Nothing Then
                    TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(busGeneral.Tabla.Rows(0).Item("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each fila As DataRow In TBPresentaciones.Rows
                            If fila.Item("flag_predeterminado") = "S" Then
                                cantidad += txtBotellas.EditValue
                            Else
                                cantidad += Format((txtCajas.EditValue * fila.Item("factor_alm_multiplica_por")), 0)
                                ' PU is a form field, so without a non-default presentation row
                                ' the total uses whatever PU was computed last.
                                PU = (txtCostoUnitarioSoles.EditValue / fila.Item("factor_alm_multiplica_por"))
                            End If
                        Next
                    End If
                    txtCostoTotalSoles.EditValue = PU * cantidad
                End If
                cantidad = Nothing
            Case Else
                ' Other credentials simply multiply the quantity by the unit cost.
                txtCostoTotalSoles.EditValue = txtCantidad.EditValue * Val(txtCostoUnitarioSoles.EditValue)
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors the soles handler for the dollar cost and total; both handlers also run when
    ''' txtCantidad changes, so both totals refresh.
    ''' </summary>
    Private Sub txtCostoUnitarioDolares_EditValueChanged(sender As Object, e As EventArgs) Handles txtCostoUnitarioDolares.EditValueChanged, txtCantidad.EditValueChanged
        Select Case General.CredencialSistema
            Case General.eCredencial.Nordelor
                If busGeneral.Codigo <> Nothing Then
                    TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(busGeneral.Tabla.Rows(0).Item("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each fila As DataRow In TBPresentaciones.Rows
                            If fila.Item("flag_predeterminado") = "S" Then
                                cantidad += txtBotellas.EditValue
                            Else
                                cantidad += Format((txtCajas.EditValue * fila.Item("factor_alm_multiplica_por")), 0)
                                PU = (txtCostoUnitarioDolares.EditValue / fila.Item("factor_alm_multiplica_por"))
                            End If
                        Next
                    End If
                    txtCostoTotalDolares.EditValue = PU * cantidad
                End If
                cantidad = Nothing
            Case Else
                txtCostoTotalDolares.EditValue = txtCantidad.EditValue * Val(txtCostoUnitarioDolares.EditValue)
        End Select

    End Sub

    ''' <summary>
    ''' Under Nordelor, hides the single quantity field and shows the box and bottle inputs; other
    ''' credentials keep the default layout.
    ''' </summary>
    Public Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.Nordelor
                lblStockInicial.Visible = False
                txtCantidad.Visible = False
                txtCajas.Visible = True
                lblCajas.Visible = True
                txtBotellas.Visible = True
                lblBotellas.Visible = True
            Case Else

        End Select
    End Sub

    Private Sub busGeneral_Actualizado(Valor As String) Handles busGeneral.Actualizado
        ' Shows the unit of measure taken from the first row of the lookup's result table once a
        ' product is chosen.
        If busGeneral.Codigo <> Nothing Then
            lblUM.Text = busGeneral.Tabla.Rows(0).Item("U.M.")
        End If
    End Sub

    Private Sub busGeneral_Load(sender As Object, e As EventArgs) Handles busGeneral.Load
    End Sub

    Private Sub deFecha_EditValueChanged(sender As Object, e As EventArgs) Handles deFecha.EditValueChanged
        ' Skips the period check while the form is still initializing, so setting the date during
        ' setup doesn't raise the alert.
        If IsInitializing = False Then
            ValidaPeriodo()
        End If
    End Sub
End Class
