' Drives a dialog that edits one detail line of a purchase reception document. On load it fills
' the calculation-type list and limits the account search to leaf expense partidas. It then either
' restores an existing detail or applies the default glosa, code and calculation type. Any real
' edit to an enabled amount editor, or a new calculation type, reruns Actualizar, and the chosen
' partida decides whether a cost center is required. BE, and Anio for the account lookup, must be
' set before the form loads.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class Tran_Documento_Recepcion_Compra_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    Property IGV() As Decimal
        Get
            Return _IGV
        End Get
        Set(ByVal Value As Decimal)
            _IGV = Value
        End Set
    End Property

    Property Flag_No_IGV() As Boolean
        Get
            Return _Flag_No_IGV
        End Get
        Set(ByVal Value As Boolean)
            _Flag_No_IGV = Value
        End Set
    End Property

    ''' <summary>
    ''' Fiscal year passed to both the partida-to-account lookup and the plan variable lookup when a
    ''' partida is chosen.
    ''' </summary>
    Property Anio() As Integer
        Get
            Return _Anio
        End Get
        Set(ByVal Value As Integer)
            _Anio = Value
        End Set
    End Property

    ''' <summary>
    ''' Default glosa used only when BE carries no partida.
    ''' </summary>
    Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal Value As String)
            _Glosa = Value
        End Set
    End Property

    ''' <summary>
    ''' Default partida code used only when BE carries no partida.
    ''' </summary>
    Property Codigo() As String
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As String)
            _Codigo = Value
        End Set
    End Property

    ''' <summary>
    ''' A non-empty Partida here puts Inicio in edit mode. If BE is Nothing, Inicio throws and the
    ''' catch shows the error alert.
    ''' </summary>
    Property BE() As Documento_Recepcion_BE.DetalleBE
        Get
            Return _BE
        End Get
        Set(ByVal Value As Documento_Recepcion_BE.DetalleBE)
            _BE = Value
        End Set
    End Property

    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit paths set Tag to "0" before closing, so a caller reading Tag sees the same
        ' value either way.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub cbTipoCalculo_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbTipoCalculo.EditValueChanged
        Actualizar()
    End Sub

    Private Sub txtImporte_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtImporte.EditValueChanged
        ' Recalculates only when the value really differs from the previous one and the editor is
        ' enabled, so values written into a disabled editor never start another recalculation.
        If txtImporte.EditValue <> txtImporte.OldEditValue And txtImporte.Enabled = True Then
            Actualizar()
        End If
    End Sub

    Private Sub txtNoAfecto_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtNoAfecto.EditValueChanged
        If txtNoAfecto.EditValue <> txtNoAfecto.OldEditValue And txtNoAfecto.Enabled = True Then
            Actualizar()
        End If
    End Sub

    Private Sub txtImpuesto_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtImpuesto.EditValueChanged
        If txtImpuesto.EditValue <> txtImpuesto.OldEditValue And txtImpuesto.Enabled = True Then
            Actualizar()
        End If
    End Sub

    Private Sub txtTotal_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtTotal.EditValueChanged
        If txtTotal.EditValue <> txtTotal.OldEditValue And txtTotal.Enabled = True Then
            Actualizar()
        End If
    End Sub

    Private Sub txtPU_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPU.EditValueChanged
        If txtPU.EditValue <> txtPU.OldEditValue And txtPU.Enabled = True Then
            Actualizar()
        End If
    End Sub

    Private Sub txtCantidad_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtCantidad.EditValueChanged
        If txtCantidad.EditValue <> txtCantidad.OldEditValue And txtCantidad.Enabled = True Then
            Actualizar()
        End If
    End Sub

    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        ' An empty partida code leaves the cost-center editor as it is.
        If busGeneral.Codigo <> "" Then
            ' Maps the partida to its account for _Anio, then reads that account's
            ' "cc_obligatorio" flag. Only "S" makes a cost center required.
            Dim sCC As String = Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "cc_obligatorio")
            If sCC = "S" Then
                busCentroCostos.Enabled = True

            Else
                ' Disabling the editor also clears both its code and its displayed text, so a
                ' stale cost center is not kept.
                busCentroCostos.Enabled = False
                busCentroCostos.Codigo = ""
                busCentroCostos.popTexto.EditValue = ""
            End If
        End If
    End Sub

    Sub Inicio()
        Try

            cbTipoCalculo.Properties.DataSource = General_BL.Lista_CB_Tipos_Calculo

            lbGeneral.Text = "Partida: "
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Plan_Contable_Egreso
            ' Keeps expense partidas (ingreso_egreso 'E') that no other partida names as
            ' partida_padre, that is, partidas with no children.
            busGeneral.Filtro = "a.ingreso_egreso='E' AND (SELECT COUNT(partida_padre) FROM m_partidas WHERE partida_padre=a.partida)=0"
            If _BE.Partida <> "" Then
                busGeneral.Codigo = _BE.Partida
                txtGlosa.EditValue = _BE.Glosa
                busCentroCostos.Codigo = _BE.Centro_Costo
                rgDebeHaber.EditValue = _BE.DH
                cbTipoCalculo.EditValue = CInt(_BE.Tipo_Calculo)
                ' Editors receive magnitudes only. A stored amount of -150 shows as 150, and the
                ' debit/credit choice is restored separately through rgDebeHaber.
                txtImporte.EditValue = Math.Abs(_BE.Importe)
                txtNoAfecto.EditValue = Math.Abs(_BE.No_Afecto)
                txtCantidad.EditValue = Math.Abs(_BE.Cantidad)
                txtPU.EditValue = Math.Abs(_BE.PU)
                txtImpuesto.EditValue = Math.Abs(_BE.Impuesto)
                txtTotal.EditValue = Math.Abs(_BE.Total)

            Else
                ' In new mode the calculation type defaults to 2, and the caller's glosa and code
                ' prefill the form.
                cbTipoCalculo.EditValue = 2
                txtGlosa.EditValue = _Glosa
                busGeneral.Codigo = _Codigo

            End If
        Catch ex As Exception
            ' Any failure during setup, including a missing BE, is shown to the user with the
            ' exception message rather than being thrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
