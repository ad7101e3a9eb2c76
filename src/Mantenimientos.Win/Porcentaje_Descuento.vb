' Edits one discount in a small dialog and reports whether it was accepted. The caller sets
' Flag_Dscto_Precio and Descuento first. On load, Inicio shows the touch-panel editor or the plain
' editor, as the flag_touch_panel setting chooses, and fills it with Descuento. Aceptar checks the
' value, copies it back into Descuento and closes with Tag "1"; Salir closes with Tag "0".
Imports DevExpress.XtraBars
Imports System.Configuration
Public Class Porcentaje_Descuento
    Dim _Flag_Dscto_Precio As String
    Dim _Descuento As Decimal


    ''' <summary>
    ''' "S" means Descuento is an amount, not a percentage; it changes the label and lifts the 100
    ''' cap in Aceptar.
    ''' </summary>
    Public Property Flag_Dscto_Precio() As String
        Get
            Return _Flag_Dscto_Precio

        End Get
        Set(ByVal value As String)
            _Flag_Dscto_Precio = value
        End Set
    End Property

    Public Property Descuento() As Decimal
        Get
            Return _Descuento

        End Get
        Set(ByVal value As Decimal)
            _Descuento = value

        End Set
    End Property

    Private Sub Tran_VentaRapida_PorcDescuento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()

    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()

    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()

    End Sub

    Private Sub btnAceptar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()

    End Sub

#Region "Funciones"

    Sub Inicio()
        'Valida si opera con Touch Panel
        If ConfigurationManager.AppSettings("flag_touch_panel") Then
            Me.txtDscto_TouchPanel.Visible = True
            Me.txtDscto.Visible = False
            ' The touch-panel editor gets the value as a Single; the plain editor gets the Decimal
            ' itself.
            txtDscto_TouchPanel.EditValue = Convert.ToSingle(_Descuento)
        Else
            Me.txtDscto.Visible = True
            Me.txtDscto_TouchPanel.Visible = False
            txtDscto.EditValue = _Descuento
        End If

        If _Flag_Dscto_Precio = "S" Then
            Me.lbGeneral.Text = "Importe Dscto :"
        Else
            Me.lbGeneral.Text = "% Dscto :"
        End If

    End Sub

    Sub Aceptar()

        'Valida si opera con Touch Panel
        If ConfigurationManager.AppSettings("flag_touch_panel") Then
            ' Only percentages are capped. With flag "N", 150 shows the alert, resets the editor
            ' to 100 and returns without closing, so the user must accept again. With "S", 150
            ' passes as an amount.
            If ((txtDscto_TouchPanel.EditValue > 100 And _Flag_Dscto_Precio <> "S")) Then
                AlertControl1.Show(Me, "Error", "El %Dscto. no puede ser mayor al 100 %", "error", My.Resources.problema)
                txtDscto_TouchPanel.EditValue = 100

                Exit Sub
            End If
        Else
            If txtDscto.EditValue > 100 And _Flag_Dscto_Precio <> "S" Then
                AlertControl1.Show(Me, "Error", "El %Dscto. no puede ser mayor al 100 %", "error", My.Resources.problema)
                txtDscto.EditValue = 100

                Exit Sub
            End If
        End If

        'Valida si opera con Touch Panel
        If ConfigurationManager.AppSettings("flag_touch_panel") Then
            _Descuento = txtDscto_TouchPanel.EditValue
        Else
            _Descuento = txtDscto.EditValue
        End If

        ' Tag "1" marks Descuento as accepted; Salir sets "0" and leaves Descuento unchanged.
        Me.Tag = "1"
        Me.Close()
    End Sub

    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub
#End Region

End Class
