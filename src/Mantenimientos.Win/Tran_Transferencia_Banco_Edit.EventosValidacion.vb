' Runs the edit form for a bank-to-bank transfer. Toolbar and button events lead to saving,
' printing, closing and viewing the accounting entry. Access checks decide which toolbar items are
' shown, the selling exchange rate is looked up when a new record's date changes, and the fields
' are validated. Id_Registro drives the new-versus-edit behaviour: zero marks a new record, which
' selects the Nuevo access check and turns on the automatic rate lookup. Validar stops at the
' first failing check, shows an alert and focuses that control.
Imports TelviZo

Partial Public Class Tran_Transferencia_Banco_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

#Region "Atributos y Propiedades"

    ''' <summary>
    ''' Zero means a new transfer. Valida_Usuario then checks Nuevo instead of Modificacion access,
    ''' and only then does a date change reload the exchange rate.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return Me._Id_Registro
        End Get
        Set(value As Integer)
            Me._Id_Registro = value
        End Set
    End Property

    Public Property Anio() As Integer
        Get
            Return Me._Anio
        End Get
        Set(value As Integer)
            Me._Anio = value
        End Set
    End Property

    Public Property Mes() As Integer
        Get
            Return Me._Mes
        End Get
        Set(value As Integer)
            Me._Mes = value
        End Set
    End Property

    Public Property Padre() As Tran_Transferencia_Banco
        Get
            Return Me._Padre
        End Get
        Set(value As Tran_Transferencia_Banco)
            Me._Padre = value
        End Set
    End Property

#End Region

#Region "Eventos"

    Private Sub Tran_VentaRapida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click_1(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Me.Grabar()
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFecha.EditValueChanged
        ' Acts only when the date really changed and the record is new, so editing an existing
        ' transfer never replaces the rate already in txtTipoCambio with the day's rate.
        If deFecha.EditValue <> deFecha.OldEditValue And _Id_Registro = 0 Then
            Tipo_Cambio("02", CDate(deFecha.EditValue))
        End If
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnVerAsiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub

#End Region

#Region "Funciones"

    Sub Valida_Usuario()
        Try
            If _Id_Registro = 0 Then
                ' IIf returns 0 when access is granted and 1 when it is not. The bar item reads
                ' these as the DevExpress BarItemVisibility values Always and Never, so an
                ' unauthorised user does not see the button.
                Me.btnGrabar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Tesoreria_Transferencia_Banco, _
                                                                  BusinessEntities.Definiciones.eTipoAcceso.Nuevo) = True, 0, 1)
            Else
                Me.btnGrabar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Tesoreria_Transferencia_Banco, _
                                                                  BusinessEntities.Definiciones.eTipoAcceso.Modificacion) = True, 0, 1)
            End If

            Me.btnImprimir.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Tesoreria_Transferencia_Banco, _
                                                              BusinessEntities.Definiciones.eTipoAcceso.Impresion) = True, 0, 1)

            ' Viewing the entry depends on Modificacion access to the accounting-entries program,
            ' not to the transfer program.
            Me.btnVerAsiento.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Contabilidad_Asientos, _
                                                              BusinessEntities.Definiciones.eTipoAcceso.Modificacion) = True, 0, 1)
        Catch ex As Exception
            ' If a check throws partway through, buttons already set keep their new visibility and
            ' the rest stay as they were. Only an alert is raised.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Tipo_Cambio(Codigo_Moneda As String, Fecha As Date)
        Try
            ' This takes the selling rate for the chosen date. If the lookup throws, the field
            ' is cleared and an alert is shown, so Validar asks for a rate before saving.
            Me.txtTipoCambio.EditValue = BusinessLogic.Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            Me.txtTipoCambio.EditValue = Nothing
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Function Validar() As Boolean
        ' The checks run in this order, and the first failure returns False, so the user is sent
        ' to one field at a time.
        If Me.cbBancoCuenta_Origen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Cuenta Banco de Origen", "error", My.Resources.problema)
            Me.cbBancoCuenta_Origen.Focus()
            Return False
        End If

        If Me.cbBancoCuenta_Destino.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Cuenta Banco de Destino", "error", My.Resources.problema)
            Me.cbBancoCuenta_Destino.Focus()
            Return False
        End If

        ' Compares the selected values of the two account lookups. The same account on both sides
        ' is rejected, and focus goes to the destination.
        If Me.cbBancoCuenta_Origen.EditValue = Me.cbBancoCuenta_Destino.EditValue Then
            AlertControl1.Show(Me, "Error", "La Cuenta/Banco Destino a Transferir no pueder ser igual a la Cuenta/Banco Origen", "error", My.Resources.problema)
            Me.cbBancoCuenta_Destino.Focus()
            Return False
        End If

        ' Also catches a rate that Tipo_Cambio cleared after a failed lookup.
        If Me.txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
            Me.txtTipoCambio.Focus()
            Return False
        End If

        ' Rejects a zero amount and returns focus to the amount field.
        If Me.txtImporte.EditValue = 0.0 Then
            AlertControl1.Show(Me, "Error", "El Importe a Transferir debe ser mayor a cero", "error", My.Resources.problema)
            Me.txtImporte.Focus()
            Return False
        End If

        ' Reached only after every check above has passed.
        Return True
    End Function

#End Region

End Class
