' Lets the user edit one line of an unregistered sales document, where the line points at either
' an account, a partida, a concept or a product, plus quantity, price, discount and tax amounts.
' Inicio sets which lookup buttons are visible from app settings, calls Validar to set up the
' lookup, and loads the fields from _BE when it already holds a reference. Actualizar recalculates
' the amounts from quantity, price, discount, IGV and _Incluye. Grabar runs Validar_Cabecera,
' writes the chosen reference and amounts back into _BE, sets Tag to "1" and closes the form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports System.Configuration

Partial Public Class Tran_Documento_Venta_No_Registrado_ecuador
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables Privadas"

#End Region

#Region "Mis Metodos"

    ''' <summary>
    ''' Sets up busGeneral for whichever toolbar button is checked, testing them in the order
    ''' partida, concepto, cuenta, producto. If no button is checked, the lookup type and filter
    ''' stay as they were, but the code and text are still cleared.
    ''' </summary>
    Public Sub Validar()

        If btnPartida.Checked = True Then

            lbGeneral.Text = "Partida: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.TodoPartida
            ' Only partidas with ingreso_egreso 'E' that are no other partida's partida_padre,
            ' that is, leaf partidas.
            busGeneral.Filtro = "a.ingreso_egreso='E' AND (SELECT COUNT(partida_padre) FROM m_partidas WHERE partida_padre=a.partida)=0"
            chInafecto.Enabled = True
            chInafecto.Checked = False
        ElseIf btnConcepto.Checked = True Then

            lbGeneral.Text = "Concepto: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.TodoConcepto
            busGeneral.Filtro = ""
            chInafecto.Enabled = True
            chInafecto.Checked = False
        ElseIf btnCuenta.Checked = True Then

            lbGeneral.Text = "Cuenta: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.TodoPlan_Contable
            ' _Anio is joined straight into the SQL text. A null flag_automatico counts as 'N',
            ' and only last-level accounts are listed.
            busGeneral.Filtro = "a.anio='" & _Anio & "' AND ISNULL(flag_automatico,'N')<>'S' AND b.flag_ultimonivel='S'"
            chInafecto.Enabled = True
            chInafecto.Checked = False
        ElseIf btnProducto.Checked = True Then

            lbGeneral.Text = "Producto: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.TodoProductos_Flag4
            busGeneral.Filtro = ""
            chInafecto.Enabled = True
            chInafecto.Checked = False

        End If
        ' Clears the earlier pick so a code of one type is never carried over into a lookup of
        ' another type.
        busGeneral.Codigo = ""
        busGeneral.popTexto.EditValue = ""
        busGeneral.Focus()

    End Sub

    Public Sub Inicio()

        Try

            ' Only the exact value "S" shows the button, so a missing setting hides it.
            If ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            ' The concepto button is always hidden, so concept mode is reached only when _BE
            ' already holds a Codigo_Concepto.
            btnConcepto.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            If ConfigurationManager.AppSettings("flag_utilizar_cuenta") = "S" Then
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            Validar()
            ' When the line already has a reference, the first non-empty one wins, in the order
            ' cuenta, partida, concepto, producto. A zero Codigo_Concepto counts as empty.
            If (_BE.Cuenta <> "" Or _BE.Partida <> "" Or _BE.Codigo_Concepto <> 0 Or _BE.Codigo_Producto <> "") = True Then

                If (_BE.Cuenta <> "") = True Then
                    Me.btnCuenta.Checked = True
                    busGeneral.Codigo = _BE.Cuenta
                ElseIf (_BE.Partida <> "") = True Then
                    Me.btnPartida.Checked = True
                    busGeneral.Codigo = _BE.Partida
                ElseIf (_BE.Codigo_Concepto <> 0) = True Then
                    Me.btnConcepto.Checked = True
                    busGeneral.Codigo = _BE.Codigo_Concepto
                ElseIf (_BE.Codigo_Producto <> "") = True Then
                    Me.btnProducto.Checked = True
                    busGeneral.Codigo = _BE.Codigo_Producto
                End If

                Me.txtCantidad.EditValue = _BE.Cantidad
                Me.txtPU.EditValue = _BE.Precio_Unitario
                Me.txtPorcDscto.EditValue = _BE.Porc_Descuento
                Me.txtDscto.EditValue = _BE.Descuento
                Me.txtSubTotal.EditValue = _BE.Importe_SubTotal
                Me.txtImpuesto.EditValue = _BE.Importe_Impuesto
                Me.txtTotal.EditValue = _BE.Importe_Total
                Me.chInafecto.EditValue = _BE.Flag_Inafecto
                Me.txtGlosa.EditValue = _BE.Glosa

            Else
                ' A new line starts with the default glosa instead of stored values.
                Me.txtGlosa.EditValue = _Glosa
            End If

            ' For concept and product lookups, the warehouse filter replaces the filter set by
            ' Validar. Partida and account lookups keep theirs.
            If busGeneral.TipoBusqueda <> eBusqueda_Nuevo.TodoPartida AndAlso busGeneral.TipoBusqueda <> eBusqueda_Nuevo.TodoPlan_Contable Then
                busGeneral.Filtro = Filtro_almacen
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Example: quantity 2, PU 50 and 10% discount give subtotal 2*(50-5)=90 and discount 10. With
    ''' IGV 12 and _Incluye "S", tax is 90-90/1.12≈9.64 and total stays 90. Otherwise tax is
    ''' 90*1.12-90=10.8 and total is 100.8.
    ''' </summary>
    Public Sub Actualizar()

        Me.txtSubTotal.EditValue = Me.txtCantidad.EditValue * (Me.txtPU.EditValue - ((Me.txtPorcDscto.EditValue / 100) * Me.txtPU.EditValue))
        Me.txtDscto.EditValue = Me.txtCantidad.EditValue * ((Me.txtPorcDscto.EditValue / 100) * Me.txtPU.EditValue)
        ' An inafecto line carries no tax, whatever IGV and _Incluye are.
        If Me.chInafecto.EditValue = "S" Then
            Me.txtImpuesto.EditValue = 0.0
            Me.txtTotal.EditValue = Me.txtSubTotal.EditValue
        Else
            If _Incluye = "S" Then
                Me.txtImpuesto.EditValue = Me.txtSubTotal.EditValue - (Me.txtSubTotal.EditValue / (1 + (Me.IGV / 100)))
                Me.txtTotal.EditValue = Me.txtSubTotal.EditValue
            Else
                Me.txtImpuesto.EditValue = ((Me.txtSubTotal.EditValue * (1 + (Me.IGV / 100))) - Me.txtSubTotal.EditValue)
                Me.txtTotal.EditValue = Me.txtSubTotal.EditValue + Me.txtImpuesto.EditValue
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stops at the first failed check and moves focus to that control. Only zero is rejected for
    ''' price and quantity, so negative values pass.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        '//SECCION DE VALIDACION
        If busGeneral.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Producto o la Cuenta o la Partida o el Concepto", "error", My.Resources.problema)
            Me.busGeneral.Focus()
            Return False
        ElseIf Me.txtPU.EditValue = 0.0 Then
            AlertControl1.Show(Me, "Error", "Ingrese el Precio Unotario", "error", My.Resources.problema)
            Me.txtPU.Focus()
            Return False
        ElseIf Me.txtCantidad.EditValue = 0.0 Then
            AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
            Me.txtCantidad.Focus()
            Return False
        Else
            Return True
        End If
        '//FIN DE SECCION DE VALIDACION
    End Function

    Public Sub Grabar()

        If Validar_Cabecera() = False Then
            Exit Sub
        End If

        ' Exactly one reference field and its name are filled and the others are blanked, so the
        ' saved line never holds two kinds of reference.
        If busGeneral.TipoBusqueda = eBusqueda_Nuevo.TodoPlan_Contable Then

            _BE.Cuenta = busGeneral.Codigo
            _BE.Partida = ""
            _BE.Codigo_Concepto = 0
            _BE.Codigo_Producto = ""
            _BE.Codigo_UniMed = ""

            _BE.Cuenta_Nombre = busGeneral.Descripcion
            _BE.Partida_Nombre = ""
            _BE.Concepto_Nombre = ""
            _BE.Producto = ""

        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.TodoPartida Then

            _BE.Cuenta = ""
            _BE.Partida = busGeneral.Codigo
            _BE.Codigo_Concepto = 0
            _BE.Codigo_Producto = ""
            _BE.Codigo_UniMed = ""

            _BE.Cuenta_Nombre = ""
            _BE.Partida_Nombre = busGeneral.Descripcion
            _BE.Concepto_Nombre = ""
            _BE.Producto = ""

        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.TodoConcepto Then

            _BE.Cuenta = ""
            _BE.Partida = ""
            _BE.Codigo_Concepto = busGeneral.Codigo
            _BE.Codigo_Producto = ""
            _BE.Codigo_UniMed = ""

            _BE.Cuenta_Nombre = ""
            _BE.Partida_Nombre = ""
            _BE.Concepto_Nombre = busGeneral.Descripcion
            _BE.Producto = ""

        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.TodoProductos_Flag4 Then

            _BE.Cuenta = ""
            _BE.Partida = ""
            _BE.Codigo_Concepto = 0
            _BE.Codigo_Producto = busGeneral.Codigo
            ' The unit of measure is read from row 0 of the lookup's Tabla. An empty table makes
            ' this throw, and there is no Try in Grabar to catch it.
            _BE.Codigo_UniMed = busGeneral.Tabla.Rows(0).Item("codigo_unimed")

            _BE.Cuenta_Nombre = ""
            _BE.Partida_Nombre = ""
            _BE.Concepto_Nombre = ""
            _BE.Producto = busGeneral.Descripcion

        End If

        ' The amounts are copied exactly as shown. Actualizar is not called here, so they reflect
        ' the last recalculation.
        _BE.Cantidad = Me.txtCantidad.EditValue
        _BE.Precio_Unitario = Me.txtPU.EditValue
        _BE.Porc_Descuento = Me.txtPorcDscto.EditValue
        _BE.Descuento = Me.txtDscto.EditValue
        _BE.Importe_SubTotal = Me.txtSubTotal.EditValue
        _BE.Importe_Impuesto = Me.txtImpuesto.EditValue
        _BE.Importe_Total = Me.txtTotal.EditValue
        _BE.Flag_Inafecto = Me.chInafecto.EditValue
        _BE.Glosa = Me.txtGlosa.EditValue

        ' Tag is set to "1" only on this successful path, so a closed form with Tag "1" means the
        ' line was accepted.
        Me.Tag = "1"
        Me.Close()

    End Sub

#End Region

#Region "Mis Eventos"

    Private Sub busGeneral_Load(sender As Object, e As EventArgs) Handles busGeneral.Load

    End Sub

#End Region

End Class
