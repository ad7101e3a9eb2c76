' Switches the order form between a client side and a provider side, driven by the rgCliente radio
' group and, when ClienteP is 0, by the order type held in cbPedidoTipo. OrdenaCampos does the
' switching: it enables and clears fields, binds the warehouse list cbAlmacen to a client,
' provider or warehouse table, and sets the person filter and seller search type. Choosing an
' agency string splits it into sequence, location code and agency code, which feed cboUbigeo and
' cboAgencia. Grid editing is blocked once Idorder is nonzero.
Imports System.ComponentModel
Partial Public Class PedidosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Valor True means client mode; fields behind ClienteP = 0 change only when ClienteP is 0, so
    ''' with ClienteP 1 only order type, transfer and letter exchange get toggled.
    ''' </summary>
    Public Sub OrdenaCampos(ByVal Valor As Boolean)
        cbPedidoTipo.Enabled = Valor
        If ClienteP = 0 Then cboAgencia3.Enabled = Valor
        If ClienteP = 0 Then cboAgencia.Enabled = Valor
        ' The warehouse is cleared below, and with it the transfer that set it, so that choosing it again sets the warehouse.
        If Valor And ClienteP = 0 Then cboTRF.EditValue = Nothing
        cboTRF.Enabled = Valor
        chCanjeLetras.Enabled = Valor

        If (Valor And ClienteP = 0) Then
            cboAuxiliar.Filtro = "a.tipo_persona=1"
            cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor_Cliente
            rgComprador.SelectedIndex = 0
            cbAlmacen.Enabled = False
            cbAlmacen.EditValue = Nothing
            cbAlmacen.Properties.DataSource = Nothing
            ' Order type picks the warehouse source: 6 uses TBCliente, 4 uses
            ' TBClienteConsignacion, and any other value, including none, uses TBAlmacenesArrow.
            If cbPedidoTipo.EditValue = 6 Then
                cbAlmacen.Properties.DataSource = TBCliente
            ElseIf cbPedidoTipo.EditValue = 4 Then
                cbAlmacen.Properties.DataSource = TBClienteConsignacion
            Else
                cbAlmacen.Properties.DataSource = TBAlmacenesArrow
            End If

        End If
        ' In provider mode type 6 stays 6 with TBProveedor, type 7 keeps client filters and sets
        ' rgCliente back to 0, and any other type is forced to 4 with provider consignment data.
        If (Valor = False And ClienteP = 0) Then
            rgComprador.SelectedIndex = 1
            cbAlmacen.Properties.DataSource = Nothing
            If cbPedidoTipo.EditValue = 6 Then
                cbPedidoTipo.EditValue = 6
                cbAlmacen.Properties.DataSource = TBProveedor
            ElseIf cbPedidoTipo.EditValue = 7 Then
                cbPedidoTipo.EditValue = 7
                cbAlmacen.Properties.DataSource = TBAlmacenesArrow
                cboAuxiliar.Filtro = "a.tipo_persona=1"
                cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor_Cliente
                rgCliente.SelectedIndex = 0
                rgComprador.SelectedIndex = 0
                cboAgencia.Enabled = True
                cboAgencia3.Enabled = True
                cboUbigeo.Enabled = True
            Else
                cbPedidoTipo.EditValue = 4
                cbAlmacen.Properties.DataSource = TBProveedorConsignacion
                cboAuxiliar.Filtro = "a.tipo_persona=2"
                cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor_Proveedor
                rgCliente.SelectedIndex = 1
                rgComprador.SelectedIndex = 1
            End If
            ' The field lists are reset after the data source is chosen, so no earlier client
            ' choice stays selected against provider data.
            cbAlmacen.Enabled = True
            cbPedidoTipo.Enabled = True
            cbAlmacen.EditValue = Nothing
            cboTRF.EditValue = Nothing
            cboAgencia3.EditValue = Nothing
            chIncluyeIGV.Enabled = True
            cboAgencia.Limpiar()
            cboUbigeo.Limpiar()
            cboAuxiliar.Limpiar()
        End If
    End Sub

    ''' <summary>
    ''' Locks the warehouse once a value is set, so only OrdenaCampos can unlock it again.
    ''' </summary>
    Private Sub cbAlmacen_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbAlmacen.EditValueChanged
        cbAlmacen.Enabled = False
    End Sub

    ''' <summary>
    ''' Splits the value at its first two hyphens, so "12-150101-3" gives Secuencia "12", Ubigeo
    ''' "150101" and Agencia "3"; with fewer than two hyphens Ubigeo and Agencia keep their previous
    ''' values.
    ''' </summary>
    Public Sub BuscarValores(ByVal valor As String)
        Dim contCarac As Integer = 0
        Dim posicionPrimerGuion As Integer = 0

        For j As Integer = 0 To valor.Length - 1

            If valor.Substring(j, 1) = "-" Then
                contCarac += 1
                If contCarac = 1 Then
                    Secuencia = valor.Substring(0, j)
                    posicionPrimerGuion = j
                ElseIf contCarac = 2 Then
                    Ubigeo = valor.Substring(posicionPrimerGuion + 1, j - posicionPrimerGuion - 1)
                    ' Everything after the second hyphen goes to Agencia, so "1-2-3-4" yields
                    ' Agencia "3-4".
                    Agencia = valor.Substring(j + 1, valor.Length - j - 1)
                    Exit For
                End If
            End If
        Next
    End Sub

    Private Sub cboAgencia3_EditValueChanged(sender As Object, e As System.EventArgs) Handles cboAgencia3.EditValueChanged
        ' Codes are pushed only in client mode and for types other than consignment (4).
        If (rgCliente.SelectedIndex = 0 And cbPedidoTipo.EditValue <> 4) AndAlso cboAgencia3.EditValue IsNot Nothing Then
            BuscarValores(cboAgencia3.EditValue)
            cboUbigeo.Codigo = Ubigeo
            cboAgencia.Codigo = Agencia
        End If
    End Sub

    Private Sub rgCliente_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgCliente.SelectedIndexChanged
        If rgCliente.SelectedIndex = 0 And ClienteP = 0 Then
            OrdenaCampos(True)
            ' Type 7 survives a switch to client mode; any other type must be chosen again.
            If cbPedidoTipo.EditValue <> 7 Then cbPedidoTipo.EditValue = Nothing
            cboUbigeo.Enabled = True
        Else
            OrdenaCampos(False)
            cboUbigeo.Enabled = False
        End If
        ' With ClienteP 1 the filter still follows the radio choice, since OrdenaCampos skips it
        ' then.
        If ClienteP = 1 Then
            If rgCliente.SelectedIndex = 1 Then
                cboAuxiliar.Filtro = "a.tipo_persona=2"
            Else
                cboAuxiliar.Filtro = "a.tipo_persona=1"
            End If
        End If
    End Sub

    Private Sub rgComprador_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgComprador.SelectedIndexChanged
        ' Only indices 0 and 1 change the seller search; any other index leaves it as it was.
        If rgComprador.SelectedIndex = 1 Then cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor_Proveedor
        If rgComprador.SelectedIndex = 0 Then cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor_Cliente
    End Sub

    Private Sub gvPedido_ShowingEditor(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles gvPedido.ShowingEditor
        ' A nonzero Idorder makes every cell of gvPedido read-only.
        If Idorder <> 0 Then
            e.Cancel = True
        End If
    End Sub

End Class
