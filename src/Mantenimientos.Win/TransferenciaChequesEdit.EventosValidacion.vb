' Edit form for a bank transfer record. The caller sets the record id, year, month and parent
' transfer, which are kept in private fields, and the toolbar buttons hand off to Inicio, Grabar,
' Imprimir and Ver_Asiento. Access rights decide which toolbar buttons are shown: insert rights
' when the record id is zero, update rights otherwise. While the id is zero, changing the date
' fetches the selling exchange rate again. Validar checks the destination account, the rate and
' the amount, and stops at the first failure.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars

Partial Public Class TransferenciaChequesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    ''' <summary>
    ''' Identificador del Registro
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
#Region ""

    Public Property Anio As Integer
        Get
            Return _Anio
        End Get
        Set(ByVal value As Integer)
            _Anio = value
        End Set
    End Property

    Public Property Mes As Integer
        Get
            Return _Mes
        End Get
        Set(ByVal value As Integer)
            _Mes = value
        End Set
    End Property

    Public Property Padre As Tran_Transferencia_Banco
        Get
            Return _Padre
        End Get
        Set(ByVal value As Tran_Transferencia_Banco)
            _Padre = value
        End Set
    End Property

#End Region


#Region "Eventos Form"

    ''' <summary>
    ''' The handler is bound through Handles MyBase.Load, so its name does not matter. All start-up
    ''' work happens in Inicio.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub

    ''' <summary>
    ''' This toolbar button and cmdSalir below do the same thing: both just close the form.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

    Private Sub deFechaEmision_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deFecha.EditValueChanged
        ' Comparing against OldEditValue skips events where the date did not really change.
        ' Because the id must be zero, existing records keep their stored rate.
        If deFecha.EditValue <> deFecha.OldEditValue And _Id_Registro = 0 Then
            Call Tipo_Cambio("02", deFecha.EditValue)
        End If
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Call Imprimir()
    End Sub

    Private Sub btnVerAsiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Call Ver_Asiento()
    End Sub

#End Region

#Region "Funciones"

    Sub Valida_Usuario()
        Try
            If _Id_Registro = 0 Then
                ' The button is shown only when the right is granted. For example, with id 0 and
                ' only update rights, Grabar stays hidden.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Transferencia_Banco, eTipoAcceso.Insertar), BarItemVisibility.Always, BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Transferencia_Banco, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)
            End If

            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Transferencia_Banco, eTipoAcceso.Imprimir), BarItemVisibility.Always, BarItemVisibility.Never)

            'Programa de Asientos contables
            btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Tran_Asientos_Contables, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)

        Catch ex As Exception
            ' An exception in any access check skips the assignments after it, so those buttons
            ' keep their current visibility.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Puts into the exchange-rate box the selling rate that Tipo_Cambio_BL returns for the given
    ''' currency code and date.
    ''' </summary>
    Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            ' If the lookup throws, the box is cleared and the alert is shown, so Validar asks
            ' for a rate before saving.
            txtTipoCambio.EditValue = (Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha))
        Catch ex As Exception
            txtTipoCambio.EditValue = Nothing
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Function Validar() As Boolean
        ' Checks run in this order. The first failure shows an alert, moves focus to that control
        ' and returns False, so later checks are skipped.
        If cbBancoCuenta_Destino.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Error", "Falta elegir la Cuenta Banco de Destino", "error", My.Resources.problema)
            cbBancoCuenta_Destino.Focus()
            Return False
        End If

        ' The destination is already required above, so this check only fires when both accounts
        ' hold the same selected value.
        If cbBancoCuenta_Origen.EditValue = cbBancoCuenta_Destino.EditValue Then
            Me.AlertControl1.Show(Me, "Error", "La Cuenta/Banco Destino a Transferir no pueder ser igual a la Cuenta/Banco Origen", "error", My.Resources.problema)
            cbBancoCuenta_Destino.Focus()
            Return False
        End If

        If txtTipoCambio.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        End If

        ' Only an amount exactly equal to zero is stopped here.
        If txtImporte.EditValue = 0.0 Then
            Me.AlertControl1.Show(Me, "Error", "El Importe a Transferir debe ser mayor a cero", "error", My.Resources.problema)
            txtImporte.Focus()
            Return False
        End If

        ' Reaching this line means every check passed.
        Return True

    End Function

#End Region

End Class
