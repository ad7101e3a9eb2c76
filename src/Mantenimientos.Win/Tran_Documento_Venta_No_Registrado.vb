' Edits one line of a sales document: the user picks an account, expense item, concept or product
' in the busGeneral search control, then enters quantity, unit price and discount percentage, and
' the form derives subtotal, discount, tax and total. The public properties are read when the form
' loads. Load runs Inicio, which chooses the visible search kinds, refills the fields from BE when
' it already holds a code, and applies the per-credential layout. Edits to price, quantity,
' discount or the exempt flag rerun Actualizar. Grabar validates, writes everything into BE, sets
' Tag to "1" and closes; the exit buttons set Tag to "0". Under the Panama credential, quantity is
' entered as boxes and bottles and converted through the unit-of-measure presentations.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraEditors.Controls
Imports System.Configuration

Public Class Tran_Documento_Venta_No_Registrado
    ''' <summary>
    ''' Tax rate as a percentage; Actualizar divides it by 100, so 18 becomes a factor of 1.18.
    ''' </summary>
    Private _IGV As Decimal
    Private _agregarVarios As Boolean
    ''' <summary>
    ''' Presentations of the selected product's unit of measure. Actualizar, recuperaCajasBotellas
    ''' and calculaCantidadXCajasBotellas each reload it. A row whose flag_predeterminado is "S" is
    ''' the base unit; any other row carries factor_alm_multiplica_por, the number of base units in
    ''' one box.
    ''' </summary>
    Dim TBPresentaciones As New DataTable
    Private _idlista As Integer
    Private _idprecio As Integer
    ''' <summary>
    ''' Year inserted into the account search filter in Validar.
    ''' </summary>
    Private _Anio As Integer
    ''' <summary>
    ''' "S" means the unit price already includes tax, so Actualizar takes the tax out of the
    ''' subtotal instead of adding it on top.
    ''' </summary>
    Private _Incluye As String
    Private _Glosa As String
    ''' <summary>
    ''' The detail line is both input and output. Inicio refills the fields from it when it already
    ''' has a code, and Grabar overwrites it.
    ''' </summary>
    Private _BE As New Documento_Transaccion_BE.DetalleBE
    ''' <summary>
    ''' When "S", busGeneral_Load forces the line to exempt.
    ''' </summary>
    Private _flagVentaInafecta As String
    Dim _flagTransferenciaGratuita As String
    ''' <summary>
    ''' Only checked under Panama: with "003", a zero unit price is accepted.
    ''' </summary>
    Private _FormaPago As String
    Public Property idalmacen As Int32
    Public Property codigo_padre As String
    ''' <summary>
    ''' True skips the stock check in Validar_Cabecera.
    ''' </summary>
    Private _noValidaStock As Boolean
    Public Property NoValidaStock() As Boolean
        Get
            Return _noValidaStock
        End Get
        Set(ByVal value As Boolean)
            _noValidaStock = value
        End Set
    End Property

    Public Property FormaPago() As String
        Get
            Return _FormaPago
        End Get
        Set(ByVal value As String)
            _FormaPago = value
        End Set
    End Property
    Public Property FlagTransferenciaGratuita() As String
        Get
            Return _flagTransferenciaGratuita
        End Get
        Set(ByVal value As String)
            _flagTransferenciaGratuita = value
        End Set
    End Property
    Public Property AgregarVarios() As Boolean
        Get
            Return _agregarVarios
        End Get
        Set(ByVal value As Boolean)
            _agregarVarios = value
        End Set
    End Property
    Public Property FlagVentaInafecta() As String
        Get
            Return _flagVentaInafecta
        End Get
        Set(ByVal value As String)
            _flagVentaInafecta = value
        End Set
    End Property
    Public Property Idlista() As Integer
        Get
            Return _idlista
        End Get
        Set(ByVal value As Integer)
            _idlista = value
        End Set
    End Property
    Public Property Idprecio() As Integer
        Get
            Return _idprecio
        End Get
        Set(ByVal value As Integer)
            _idprecio = value
        End Set
    End Property
    Public Property IGV() As Decimal
        Get
            Return _IGV
        End Get
        Set(ByVal value As Decimal)
            _IGV = value
        End Set
    End Property
    Public Property Anio() As Integer
        Get
            Return _Anio
        End Get
        Set(ByVal value As Integer)
            _Anio = value
        End Set
    End Property
    Public Property Incluye() As String
        Get
            Return _Incluye
        End Get
        Set(ByVal value As String)
            _Incluye = value
        End Set
    End Property
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal value As String)
            _Glosa = value
        End Set
    End Property
    Public Property BE() As Documento_Transaccion_BE.DetalleBE
        Get
            Return _BE
        End Get
        Set(ByVal value As Documento_Transaccion_BE.DetalleBE)
            _BE = value
        End Set
    End Property
    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" marks the line as discarded; Grabar sets "1" instead.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Each toggle reruns Validar, which takes the first checked button in the order partida,
    ''' concepto, cuenta, producto.
    ''' </summary>
    Private Sub btnPartida_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartida.CheckedChanged
        Validar()
    End Sub

    Private Sub btnConcepto_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConcepto.CheckedChanged
        Validar()
    End Sub

    Private Sub btnCuenta_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuenta.CheckedChanged
        Validar()
    End Sub
    Private Sub btnProducto_CheckedChanged(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProducto.CheckedChanged
        Validar()
    End Sub
    Private Sub txtPU_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPU.EditValueChanged
        ' The handler recomputes only on a real change to an enabled editor, so a disabled field
        ' does not trigger the totals.
        If txtPU.EditValue <> txtPU.OldEditValue And txtPU.Enabled = True Then
            Actualizar()
        End If
    End Sub
    Private Sub txtCantidad_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCantidad.EditValueChanged
        If txtCantidad.EditValue <> txtCantidad.OldEditValue And txtCantidad.Enabled = True Then
            Actualizar()
        End If
    End Sub
    Private Sub txtPorcDscto_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPorcDscto.EditValueChanged
        If txtPorcDscto.EditValue <> txtPorcDscto.OldEditValue And txtPorcDscto.Enabled = True Then
            Actualizar()
        End If
    End Sub

    ''' <summary>
    ''' Switching exempt on or off recomputes tax and total.
    ''' </summary>
    Private Sub chInafecto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chInafecto.CheckedChanged
        Actualizar()
    End Sub
    ''' <summary>
    ''' Runs when the search selection changes. Stock, price and exempt flag come from the first row
    ''' of busGeneral.Tabla.
    ''' </summary>
    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        ' This branch needs BE to hold an account, partida, concept and product code all at once.
        ' In that case only stock, price and the exempt flag are refreshed: the discount is left
        ' alone and nothing is saved.
        If busGeneral.Codigo <> "" And _BE.Cuenta <> "" And _BE.Partida <> "" And _BE.Codigo_Concepto <> 0 And _BE.Codigo_Producto <> "" And busGeneral.TipoBusqueda = eBusqueda_Nuevo.Producto Then
            txtStock.EditValue = busGeneral.Tabla.Rows(0)("Stock")
            txtPU.EditValue = Val(busGeneral.Tabla.Rows(0)("precio"))
            chInafecto.EditValue = busGeneral.Tabla.Rows(0)("flag_inafecto")
        Else
            If busGeneral.Codigo <> Nothing Then
                txtStock.EditValue = busGeneral.Tabla.Rows(0)("Stock")
                txtPU.EditValue = Val(busGeneral.Tabla.Rows(0)("precio"))
                ' The product's default discount is applied only while the user has not typed one.
                If txtPorcDscto.EditValue = 0 Then
                    txtPorcDscto.EditValue = busGeneral.Tabla.Rows(0)("Dscto")
                End If

                chInafecto.EditValue = busGeneral.Tabla.Rows(0)("flag_inafecto")
                ' In AgregarVarios mode, picking a product saves and closes at once. Inicio
                ' presets the quantity to 1 for this.
                If AgregarVarios = True Then
                    Grabar()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the label, search kind and SQL filter for the checked button, then clears the current
    ''' pick. Switching kind therefore always drops the previous selection. Producto leaves
    ''' chInafecto untouched.
    ''' </summary>
    Sub Validar()
        If btnPartida.Checked = True Then
            lbGeneral.Text = "Partida: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Egreso
            ' Keeps only expense items ('E') that no other partida names as parent, i.e. leaf
            ' items.
            busGeneral.Filtro = "a.ingreso_egreso='E' AND (SELECT COUNT(partida_padre) FROM m_partidas WHERE partida_padre=a.partida)=0"
            chInafecto.Enabled = True
            chInafecto.Checked = False
        ElseIf btnConcepto.Checked = True Then
            lbGeneral.Text = "Concepto: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Producto_Concepto
            busGeneral.Filtro = ""
            chInafecto.Enabled = True
            chInafecto.Checked = False
        ElseIf btnCuenta.Checked = True Then
            lbGeneral.Text = "Cuenta: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta
            ' Accounts are limited to _Anio, non-automatic ones, and the last level only.
            busGeneral.Filtro = "a.anio='" & _Anio & "' AND ISNULL(flag_automatico,'N')<>'S' AND b.flag_ultimonivel='S'"
            chInafecto.Enabled = True
            chInafecto.Checked = False
        ElseIf btnProducto.Checked = True Then
            lbGeneral.Text = "Producto: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Producto
            busGeneral.Filtro = ""
        End If
        busGeneral.Codigo = ""
        busGeneral.popTexto.EditValue = ""
        busGeneral.Focus()
    End Sub
    Sub Inicio()
        Try

            ConfigurationManager.AppSettings.Set("idalmacen", idalmacen)
            ' Partida and cuenta appear only when their setting is "S"; concepto is always hidden.
            If ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            btnConcepto.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            If ConfigurationManager.AppSettings("flag_utilizar_cuenta") = "S" Then
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ' When the value changes, chkTitulo_CheckedChanged runs and zeroes the price. The
            ' saved price is assigned further down, so it survives.
            If FlagTransferenciaGratuita = "S" Then
                chkTitulo.EditValue = True
            Else
                chkTitulo.EditValue = False
            End If
            ' Validar runs first so a search kind is set even for a new line.
            Validar()
            If AgregarVarios = True Then
                txtCantidad.EditValue = 1
                busGeneral.Focus()
            End If
            ' For a saved line, the first non-empty code decides the kind, checked in order
            ' cuenta, partida, concepto, producto. Checking the button reruns Validar, which
            ' clears Codigo, so the code is assigned right after.
            If _BE.Cuenta <> "" Or _BE.Partida <> "" Or _BE.Codigo_Concepto <> 0 Or _BE.Codigo_Producto <> "" Then
                If _BE.Cuenta <> "" Then
                    btnCuenta.Checked = True
                    busGeneral.Codigo = _BE.Cuenta
                ElseIf _BE.Partida <> "" Then
                    btnPartida.Checked = True
                    busGeneral.Codigo = _BE.Partida
                ElseIf _BE.Codigo_Concepto <> 0 Then
                    btnConcepto.Checked = True
                    busGeneral.Codigo = _BE.Codigo_Concepto
                ElseIf _BE.Codigo_Producto <> "" Then
                    btnProducto.Checked = True
                    busGeneral.Codigo = _BE.Codigo_Producto
                End If

                ' The stored amounts are restored, then Actualizar recomputes the derived ones
                ' from quantity, price and discount.
                txtCantidad.EditValue = _BE.Cantidad
                txtPU.EditValue = _BE.Precio_Unitario
                txtPorcDscto.EditValue = _BE.Porc_Descuento
                txtImpuesto.EditValue = _BE.Importe_Impuesto
                chInafecto.EditValue = _BE.Flag_Inafecto
                txtGlosa.EditValue = _BE.Glosa
                ' Boxes and bottles are restored, then recalculated from the restored quantity.
                If CredencialSistema = eCredencial.Panama Then
                    txtCajas.EditValue = _BE.Cajas
                    txtBotellas.EditValue = _BE.Botellas
                    recuperaCajasBotellas()
                End If

                Actualizar()
            Else
                ' A new line starts with the glosa passed in by the caller.
                txtGlosa.EditValue = _Glosa
            End If
            ' Runs after the saved line is loaded, so for GalraTia an exempt flag from the saved
            ' line is cleared again.
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Panama swaps the quantity field for boxes and bottles. GalraTia locks the line as
    ''' non-exempt.
    ''' </summary>
    Sub personaliza()
        Select Case CredencialSistema
            Case eCredencial.Panama
                lblcantidad.Visible = False
                txtCantidad.Visible = False
                lblCajas.Visible = True
                txtCajas.Visible = True
                lblBotellas.Visible = True
                txtBotellas.Visible = True
                chInafecto.Enabled = True
            Case eCredencial.GalraTia
                chInafecto.Enabled = False
                chInafecto.Checked = False
        End Select
    End Sub
    ''' <summary>
    ''' Outside Panama, for example, qty 2, price 100, discount 10% gives subtotal 2*(100-10)=180
    ''' and discount 20. With IGV 18 and Incluye "N", tax is 180*1.18-180=32.4 and total 212.4. With
    ''' Incluye "S", tax is 180-180/1.18≈27.46 and the total stays 180.
    ''' </summary>
    Sub Actualizar()

        Select Case CredencialSistema
            Case eCredencial.Panama
                ' Panama recomputes only once the search holds a row.
                If IsNothing(busGeneral.Tabla) = False Then
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(busGeneral.Tabla.Rows(0)("codigo_unimed"))
                    Dim valor As Integer = 0
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each w As DataRow In TBPresentaciones.Rows
                            ' Only the last row decides valor: a base-unit row gives 1, any other
                            ' row gives its factor.
                            If w("flag_predeterminado") <> "S" Then
                                valor = w("factor_alm_multiplica_por")
                            Else
                                valor = 1
                            End If
                        Next
                    End If

                    If valor <> 0 Then
                        ' Price is per box: for price 24, factor 12 and quantity 36 bottles, the
                        ' subtotal is 24/12*36=72. With valor 0 (no presentations), the previous
                        ' subtotal stays.
                        txtSubTotal.EditValue = (txtPU.EditValue / valor) * txtCantidad.EditValue
                    End If
                    txtDscto.EditValue = Val(txtSubTotal.EditValue) * (Val(txtPorcDscto.EditValue) / 100)
                End If
            Case Else
                txtSubTotal.EditValue = txtCantidad.EditValue * (txtPU.EditValue - ((txtPorcDscto.EditValue / 100) * txtPU.EditValue))
                txtDscto.EditValue = txtCantidad.EditValue * ((txtPorcDscto.EditValue / 100) * txtPU.EditValue)
        End Select
        ' Panama's subtotal is before the discount; the others' already has it off.
        Dim dscto As Decimal = IIf(CredencialSistema = eCredencial.Panama, Val(txtDscto.EditValue), 0)
        ' An exempt line carries no tax, and its total is just the subtotal less dscto.
        If chInafecto.EditValue = "S" Then
            txtImpuesto.EditValue = 0.0
            txtTotal.EditValue = txtSubTotal.EditValue - dscto
        Else
            If _Incluye = "S" Then
                txtImpuesto.EditValue = txtSubTotal.EditValue - (txtSubTotal.EditValue / (1 + (IGV / 100)))
                txtTotal.EditValue = txtSubTotal.EditValue - dscto
            Else
                txtImpuesto.EditValue = (txtSubTotal.EditValue * (1 + (IGV / 100))) - txtSubTotal.EditValue
                txtTotal.EditValue = (txtSubTotal.EditValue - dscto) + txtImpuesto.EditValue
            End If
        End If

    End Sub
    ''' <summary>
    ''' Splits the quantity into whole boxes and leftover bottles. For quantity 30 and factor 12:
    ''' boxes Fix(2.5)=2, bottles 30 Mod 12=6. With several non-base rows, boxes are summed, and the
    ''' remainder comes from the last row.
    ''' </summary>
    Sub recuperaCajasBotellas()
        Dim valor As Integer = 0
        Dim resto As Integer = 0
        ' Reads the first row of busGeneral.Tabla, so a product must already be loaded in the
        ' search.
        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(Val(busGeneral.Tabla.Rows(0)("codigo_unimed")))
        If TBPresentaciones.Rows.Count > 0 Then
            For Each w As DataRow In TBPresentaciones.Rows
                If w("flag_predeterminado") <> "S" Then
                    valor = valor + Fix(txtCantidad.EditValue / w("factor_alm_multiplica_por"))
                    resto = txtCantidad.EditValue Mod w("factor_alm_multiplica_por")
                End If
            Next
            ' Both assignments fire their change handlers, which rebuild the quantity: 2 boxes and
            ' 6 bottles give back 30.
            txtCajas.EditValue = Fix(valor)
            txtBotellas.EditValue = resto
        End If
    End Sub
    ''' <summary>
    ''' The inverse of recuperaCajasBotellas. Bottles are added once per base-unit row, and boxes
    ''' times the factor once per other row. For example, 2 boxes, 6 bottles and factor 12 give 30.
    ''' </summary>
    Sub calculaCantidadXCajasBotellas()
        If busGeneral.Codigo <> Nothing Then
            Dim valor As Integer = 0
            TBPresentaciones = Unidad_Medida_BL.ListaDetalles(busGeneral.Tabla.Rows(0)("codigo_unimed"))
            If TBPresentaciones.Rows.Count > 0 Then
                For Each w As DataRow In TBPresentaciones.Rows
                    If w("flag_predeterminado") = "S" Then
                        valor = valor + Val(txtBotellas.EditValue)
                    Else
                        valor = valor + Format(Val(txtCajas.EditValue) * w("factor_alm_multiplica_por"), 0)
                    End If

                Next
            End If
            ' Setting the quantity recomputes totals through its change handler when txtCantidad
            ' is enabled.
            txtCantidad.EditValue = valor
        End If

    End Sub
    ''' <summary>
    ''' Checks in order: a selection exists; the price is non-zero unless this is a free transfer
    ''' (under Panama, also when FormaPago is "003"); stock is positive when NoValidaStock is False,
    ''' the credential is not Panama and flag_permite_salidas_sin_stock_pos is "N"; and, outside
    ''' Panama, the quantity is non-zero. The first failure alerts the user, focuses the field and
    ''' returns False.
    ''' </summary>
    Function Validar_Cabecera() As Boolean
        If busGeneral.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Producto o la Cuenta o la Partida o el Concepto", "error", My.Resources.problema)
            busGeneral.Focus()
            Return False
        Else
            If FlagTransferenciaGratuita <> "S" Then
                If CredencialSistema = eCredencial.Panama Then
                    If FormaPago <> "003" Then
                        If txtPU.EditValue = 0.0 Then
                            AlertControl1.Show(Me, "Error", "Ingrese el Precio Unotario", "error", My.Resources.problema)
                            txtPU.Focus()
                            Return False
                        End If
                    End If

                Else
                    If txtPU.EditValue = 0.0 Then
                        AlertControl1.Show(Me, "Error", "Ingrese el Precio Unotario", "error", My.Resources.problema)
                        txtPU.Focus()
                        Return False
                    End If

                End If

            End If
            If NoValidaStock = False Then
                If CredencialSistema <> eCredencial.Panama Then
                    Dim flagStock As Boolean
                    flagStock = False
                    If ConfigurationManager.AppSettings("flag_permite_salidas_sin_stock_pos") = "N" Then
                        If txtStock.EditValue <= 0 Then
                            AlertControl1.Show(Me, "Proceso denegado", "El código " & busGeneral.Codigo & " no tiene Stock y no puede ser seleccionado.", "", My.Resources.problema)
                            Return False
                        End If
                    End If
                End If
            End If
            ' Panama skips the quantity check because its quantity comes from boxes and bottles.
            If CredencialSistema = eCredencial.Panama Then
            Else
                If txtCantidad.EditValue = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    txtCantidad.Focus()
                    Return False
                End If
            End If
            Return True
        End If

    End Function
    ''' <summary>
    ''' For the chosen kind, the selected code goes in and the other three are cleared, so BE ends
    ''' with at most one code set; Inicio relies on this. Amounts are copied as Actualizar last left
    ''' them, with no recalculation here.
    ''' </summary>
    Public Sub Grabar()
        If Validar_Cabecera() = False Then
            Exit Sub
        End If
        If busGeneral.Codigo = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "No se ha seleccionado ningun producto", "", My.Resources.problema)
            busGeneral.Focus()
            Exit Sub
        End If
        If busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta Then
            _BE.Cuenta = busGeneral.Codigo
            _BE.Partida = ""
            _BE.Codigo_Concepto = 0
            _BE.Codigo_Producto = ""
            _BE.Codigo_UniMed = ""

            _BE.Cuenta_Nombre = busGeneral.Descripcion
            _BE.Partida_Nombre = ""
            _BE.Concepto_Nombre = ""
            _BE.Producto = ""

        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Egreso Then
            _BE.Cuenta = ""
            _BE.Partida = busGeneral.Codigo
            _BE.Codigo_Concepto = 0
            _BE.Codigo_Producto = ""
            _BE.Codigo_UniMed = ""

            _BE.Cuenta_Nombre = ""
            _BE.Partida_Nombre = busGeneral.Descripcion
            _BE.Concepto_Nombre = ""
            _BE.Producto = ""

        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Producto_Concepto Then
            _BE.Cuenta = ""
            _BE.Partida = ""
            _BE.Codigo_Concepto = busGeneral.Codigo
            _BE.Codigo_Producto = ""
            _BE.Codigo_UniMed = ""

            _BE.Cuenta_Nombre = ""
            _BE.Partida_Nombre = ""
            _BE.Concepto_Nombre = busGeneral.Descripcion
            _BE.Producto = ""
        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Producto Then
            If busGeneral.Codigo <> "" Then
                _BE.Cuenta = ""
                _BE.Partida = ""
                _BE.Codigo_Concepto = 0
                _BE.Codigo_Producto = busGeneral.Codigo
                ' Unit-of-measure fields are filled only for products. The other kinds clear
                ' Codigo_UniMed but leave unidad_medida as it was.
                _BE.Codigo_UniMed = busGeneral.Tabla.Rows(0)("codigo_unimed")
                _BE.unidad_medida = busGeneral.Tabla.Rows(0)("UND")
                _BE.Unidad_medida_SUNAT = busGeneral.Tabla.Rows(0)("codigo_unimed_sunat")

                _BE.Cuenta_Nombre = ""
                _BE.Partida_Nombre = ""
                _BE.Concepto_Nombre = ""
                _BE.Producto = busGeneral.Descripcion
            End If

        End If

        _BE.Cantidad = txtCantidad.EditValue
        _BE.Precio_Unitario = txtPU.EditValue
        _BE.Porc_Descuento = txtPorcDscto.EditValue
        _BE.Descuento = txtDscto.EditValue
        _BE.Importe_SubTotal = txtSubTotal.EditValue
        _BE.Importe_Impuesto = txtImpuesto.EditValue
        _BE.Importe_Total = txtTotal.EditValue
        _BE.Flag_Inafecto = chInafecto.EditValue
        _BE.Glosa = txtGlosa.EditValue
        _BE.Flag_Titulo = FlagTransferenciaGratuita
        ' These two columns are read from the search row for every kind, so the row must contain
        ' them whichever search ran.
        _BE.codigo_padre = busGeneral.Tabla.Rows(0)("codigo_padre")
        _BE.Producto2 = busGeneral.Tabla.Rows(0)("producto2")
        If CredencialSistema = eCredencial.Panama Then
            _BE.Cajas = Val(txtCajas.EditValue)
            _BE.Botellas = Val(txtBotellas.EditValue)
        End If

        ' Tag "1" marks BE as holding the saved line.
        Me.Tag = "1"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Editing boxes or bottles rebuilds the quantity.
    ''' </summary>
    Private Sub txtCajas_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCajas.EditValueChanged
        calculaCantidadXCajasBotellas()
    End Sub

    Private Sub txtBotellas_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtBotellas.EditValueChanged
        calculaCantidadXCajasBotellas()
    End Sub

    Private Sub chInafecto_EditValueChanging(sender As System.Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles chInafecto.EditValueChanging

    End Sub

    Private Sub busGeneral_Load(sender As System.Object, e As System.EventArgs) Handles busGeneral.Load
        ' Forces exempt when the search control loads, for sales marked exempt.
        If FlagVentaInafecta = "S" Then
            chInafecto.EditValue = "S"
        End If
    End Sub

    ''' <summary>
    ''' Checking it locks price and discount at zero; unchecking also zeroes them but unlocks them.
    ''' FlagTransferenciaGratuita stays in step with the box, and Grabar copies it into Flag_Titulo.
    ''' </summary>
    Private Sub chkTitulo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkTitulo.CheckedChanged
        If chkTitulo.EditValue Then
            txtPU.EditValue = 0
            txtPU.Properties.ReadOnly = True
            txtDscto.EditValue = 0
            txtDscto.Properties.ReadOnly = True
            FlagTransferenciaGratuita = "S"
        Else
            txtPU.EditValue = 0
            txtPU.Properties.ReadOnly = False
            txtDscto.EditValue = 0
            txtDscto.Properties.ReadOnly = False
            FlagTransferenciaGratuita = "N"
        End If
    End Sub
End Class
