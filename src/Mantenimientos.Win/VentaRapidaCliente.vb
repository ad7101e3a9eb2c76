''' <summary>
''' Collects an auxiliary value and a customer identity number, using either touch-panel or standard
''' editors depending on the flag_touch_panel app setting. CargarDatos runs on load: it shows one
''' pair of editors, hides the other and fills the visible auxiliary editor from Auxiliar, so the
''' caller must set Auxiliar before showing the form. Aceptar requires an identity number, copies
''' both editors into the properties and closes with Tag "1". Salir closes with Tag "0", so the
''' caller reads Tag and then the properties after the form closes.
''' </summary>
Public Class VentaRapidaCliente

    Dim _Auxiliar As String
    Property Auxiliar() As String
        Get
            Return _Auxiliar
        End Get
        Set(ByVal value As String)
            _Auxiliar = value
        End Set
    End Property

    Dim _Numero_Identidad As String
    Property Numero_Identidad() As String
        Get
            Return _Numero_Identidad
        End Get
        Set(ByVal value As String)
            _Numero_Identidad = value
        End Set
    End Property

#Region "Form"
    Private Sub Tran_VentaRapida_Documento_C_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub
#End Region

#Region "Botones de Menu"
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
#End Region

#Region "Botones de Pantalla"
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
#End Region

#Region "Mis Metodos"
    Private Sub btnAceptar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

    Sub CargarDatos()

        If CBool(Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then

            txtAuxiliar_TouchPanel.Visible = True
            txtNumero_TouchPanel.Visible = True
            txtAuxiliar.Visible = False
            txtNumero.Visible = False

            Me.txtAuxiliar_TouchPanel.EditValue = Auxiliar

        Else

            txtAuxiliar.Visible = True
            txtNumero.Visible = True
            txtAuxiliar_TouchPanel.Visible = False
            txtNumero_TouchPanel.Visible = False

            Me.txtAuxiliar.EditValue = Auxiliar

        End If
    End Sub

    Sub Aceptar()
        If CBool(Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then

            ' VB's = treats Nothing as equal to an empty string, so both an unset value and ""
            ' count as missing.
            If Me.txtNumero_TouchPanel.EditValue = Nothing Then
                Me.AlertControl1.Show(Me, "Error", "Ingrese el Nº de Identidad del Cliente", "error", My.Resources.problema)
                Me.txtNumero_TouchPanel.Focus()
                Exit Sub
            End If

        Else

            If Me.txtNumero.EditValue = Nothing Then
                Me.AlertControl1.Show(Me, "Error", "Ingrese el Nº de Identidad del Cliente", "error", My.Resources.problema)
                Me.txtNumero.Focus()
                Exit Sub
            End If

        End If

        ' The setting is read again here, so it picks the same editor pair that was validated
        ' above.
        If CBool(Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            Auxiliar = Me.txtAuxiliar_TouchPanel.EditValue
            Numero_Identidad = Me.txtNumero_TouchPanel.EditValue
        Else
            ' This writes the backing fields directly, which has the same effect as the property
            ' setters used in the touch-panel branch.
            Me._Auxiliar = Me.txtAuxiliar.EditValue
            Me._Numero_Identidad = Me.txtNumero.EditValue
        End If

        Me.Tag = "1"
        Me.Close()
    End Sub

    Sub Salir()
        ' Cancelling leaves Auxiliar and Numero_Identidad with whatever values they already held.
        Me.Tag = "0"
        Me.Close()
    End Sub

#End Region

End Class
