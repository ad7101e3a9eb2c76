''' <summary>
''' Asks the user for a number of installments, using either a touch-panel editor or a standard
''' editor depending on the flag_touch_panel app setting. Only the editor the setting selects is
''' shown, and it starts at 0. Accepting rejects 0, copies the value into Nro_Cuotas and sets Tag to
''' "1" before closing. Both exit buttons set Tag to "0", so Tag tells whether the value was
''' confirmed.
''' </summary>
Public Class TarjetaCuotas
    Private _Nro_Cuotas As Integer

    Public Property Nro_Cuotas() As Integer
        Get
            Return _Nro_Cuotas
        End Get
        Set(ByVal value As Integer)
            _Nro_Cuotas = value
        End Set
    End Property
    ''' <summary>
    ''' Each load runs CargarDatos, so the visible editor always starts at 0, the value Aceptar
    ''' treats as nothing entered.
    ''' </summary>
    Private Sub Tran_VentaRapida_PorcDescuento_Load(sender As Object, e As EventArgs) Handles Me.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnAceptar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

    Sub CargarDatos()
        If CBool(System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            Me.txtCuotas_TouchPanel.Visible = True
            Me.txtCuotas.Visible = False
            Me.txtCuotas_TouchPanel.EditValue = 0
        Else
            Me.txtCuotas.Visible = True
            Me.txtCuotas_TouchPanel.Visible = False
            Me.txtCuotas.EditValue = 0
        End If
    End Sub


    Sub Aceptar()

        If CBool(System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            ' A zero value, including the untouched starting value, shows an alert and keeps the
            ' form open without storing anything.
            If Me.txtCuotas_TouchPanel.EditValue = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese el N° de cuotas", "error", My.Resources.problema)
                Exit Sub
            End If
        Else
            If Me.txtCuotas.EditValue = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese el N° de cuotas", "error", My.Resources.problema)
                Exit Sub
            End If
        End If

        ' The same setting selects the editor again, so the stored value comes from the editor
        ' that was validated above.
        If CBool(System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            Me._Nro_Cuotas = CType(Me.txtCuotas_TouchPanel.EditValue, Integer)
        Else
            Me._Nro_Cuotas = CType(Me.txtCuotas.EditValue, Integer)
        End If

        Me.Tag = "1"
        Me.Close()
    End Sub
    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

  
End Class
