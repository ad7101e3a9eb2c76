' A numeric keypad control: popTexto is a popup editor whose dropdown holds digit buttons and a
' display box, txt. Opening the popup saves the current value in OldValue and works out dec, the
' allowed decimal places, from the mask. Key clicks go to Concatenar, Uno and Back, which keep txt
' and popTexto.EditValue in step. Esc puts OldValue back and raises Salir, while Ent raises OK.
' The popup has to open before typing, because that is where OldValue and dec are set.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class UC_Numeros
    '- DEFINICION DE PROPIEDADES DEL CONTROL
    '--------------------------------------------
    <Description("Fuente del popTexto")>
    Public Property Fuente As Font
        Get
            Return popTexto.Font
        End Get
        Set(ByVal value As Font)
            popTexto.Font = value
        End Set
    End Property
    <Description("Valor inical popTexto")>
    Public Property EditValue As Single
        Get
            Return popTexto.EditValue
        End Get
        Set(ByVal Value As Single)
            popTexto.EditValue = Value
        End Set
    End Property
    <Description("MaxLength del popTexto")>
    Public Property Largo As Integer
        Get
            Return popTexto.Properties.MaxLength
        End Get
        Set(ByVal value As Integer)
            popTexto.Properties.MaxLength = value
        End Set
    End Property
    ''' <summary>
    ''' Whether decimals are allowed is kept as the point key's Enabled state, so setting this
    ''' property also turns that key on or off.
    ''' </summary>
    <Description("Si es no decimal")>
    Public Property NroDecimal As Boolean
        Get
            Return btnPunto.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnPunto.Enabled = value
        End Set
    End Property
    ''' <summary>
    ''' The popup handler reads this mask: "n" means two decimals, and any other mask gives the text
    ''' after its first character, so "n3" becomes "3".
    ''' </summary>
    <Description("Tipo de Mascara del popTexto")>
    Public Property Mascara As String
        Get
            Return popTexto.Properties.Mask.EditMask
        End Get
        Set(ByVal value As String)
            popTexto.Properties.Mask.EditMask = value
        End Set
    End Property
    ''' <summary>
    ''' OldValue is the value when the popup opened and is what Esc restores. dec holds the allowed
    ''' decimal count as text and is set only when NroDecimal is true. tmpStr holds the digits after
    ''' the point while Concatenar runs.
    ''' </summary>
    Dim OldValue As String, dec As String, tmpStr As String
    '- DEFINICION DE LOS EVENTOS DEL CONTROL
    '--------------------------------------------
    Public Event OK(ByVal Valor As String)
    ''' <summary>
    ''' Both events pass the EditValue property converted to a string.
    ''' </summary>
    Public Event Salir(ByVal Valor As String)
    '-------------------------------------------
    '-EVENTOS DEL CONTROL
    '-------------------------------------------
    Private Sub btn1_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click
        Call Concatenar("1")
    End Sub
    Private Sub btn2_Click(sender As System.Object, e As System.EventArgs) Handles btn2.Click
        Call Concatenar("2")
    End Sub
    Private Sub btn3_Click(sender As System.Object, e As System.EventArgs) Handles btn3.Click
        Call Concatenar("3")
    End Sub
    Private Sub btn4_Click(sender As System.Object, e As System.EventArgs) Handles btn4.Click
        Call Concatenar("4")
    End Sub
    Private Sub btn5_Click(sender As System.Object, e As System.EventArgs) Handles btn5.Click
        Call Concatenar("5")
    End Sub
    Private Sub btn6_Click(sender As System.Object, e As System.EventArgs) Handles btn6.Click
        Call Concatenar("6")
    End Sub

    Private Sub btn7_Click(sender As System.Object, e As System.EventArgs) Handles btn7.Click
        Call Concatenar("7")
    End Sub
    Private Sub btn8_Click(sender As System.Object, e As System.EventArgs) Handles btn8.Click
        Call Concatenar("8")
    End Sub
    Private Sub btn9_Click(sender As System.Object, e As System.EventArgs) Handles btn9.Click
        Call Concatenar("9")
    End Sub
    Private Sub btn0_Click(sender As System.Object, e As System.EventArgs) Handles btn0.Click
        Call Concatenar("0")
    End Sub
    Private Sub btnPunto_Click(sender As System.Object, e As System.EventArgs) Handles btnPunto.Click
        Call Concatenar(".")
    End Sub
    Private Sub btnEsc_Click(sender As System.Object, e As System.EventArgs) Handles btnEsc.Click
        Call Esc()
    End Sub
    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        Call Back()
    End Sub
    Private Sub btnEnter_Click(sender As System.Object, e As System.EventArgs) Handles btnEnter.Click
        Call Ent()
    End Sub
    Private Sub btnMasUno_Click(sender As System.Object, e As System.EventArgs) Handles btnMasUno.Click
        Call Uno("+")
    End Sub
    Private Sub btnMenosUno_Click(sender As System.Object, e As System.EventArgs) Handles btnMenosUno.Click
        Call Uno("-")
    End Sub
    ''' <summary>
    ''' A zero value shows an empty display, so the first digit typed replaces it instead of
    ''' following a zero.
    ''' </summary>
    Private Sub popTexto_Popup(sender As System.Object, e As System.EventArgs) Handles popTexto.Popup
        OldValue = popTexto.EditValue
        If Val(OldValue) = 0 Then txt.Text = "" Else txt.Text = OldValue
        If NroDecimal Then
            If Mascara = "n" Then dec = "2" Else dec = Mascara.Substring(1)
        End If
    End Sub
    Private Sub popTexto_SizeChanged(sender As System.Object, e As System.EventArgs) Handles popTexto.SizeChanged
        Me.Size = popTexto.Size
    End Sub
    ''' <summary>
    ''' A click while the popup is already showing does nothing; otherwise it opens the popup.
    ''' </summary>
    Private Sub popTexto_Click(sender As System.Object, e As System.EventArgs) Handles popTexto.Click
        If popContainer1.Visible Then
        Else
            popTexto.ShowPopup()
        End If
    End Sub
    ''' <summary>
    ''' The value is reset to a floating zero when decimals are allowed and to an integer zero
    ''' otherwise; the display is emptied in both cases.
    ''' </summary>
    Private Sub btnBorrar_Click(sender As System.Object, e As System.EventArgs) Handles btnBorrar.Click
        If NroDecimal Then
            popTexto.EditValue = 0.0
            txt.Text = ""
        Else
            popTexto.EditValue = 0
            txt.Text = ""
        End If
    End Sub
    '----------------------
    Public Sub Uno(valor As String)
        ' "+" on an empty or zero display jumps straight to 1. "-" acts only when the display is
        ' at least 1, so this key never takes it below zero: "2.5" becomes "1.5", but "0.5" stays
        ' as it is.
        If valor = "+" Then
            If Val(txt.Text) > 0 Then
                txt.Text = CDbl(txt.Text) + 1
                popTexto.EditValue += 1
            Else
                txt.Text = 1
                popTexto.EditValue = 1
            End If
        Else
            If Val(txt.Text) >= 1 Then
                txt.Text = CDbl(txt.Text) - 1
                popTexto.EditValue -= 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' A second point is ignored. On an empty display, "." becomes "0.", and "0" leaves the display
    ''' empty with a zero value, so no leading zero builds up. Otherwise the character is added when
    ''' the length limit allows. Once a point is present and dec is set, a digit is added only while
    ''' fewer than dec digits follow the point. For example, with dec "2" and "3.14", tmpStr is
    ''' "14", so a further "5" is dropped.
    ''' </summary>
    Public Sub Concatenar(Valor As String)
        Dim btnVCant As String, CantAct As Int32
        btnVCant = txt.Text
        If Valor = "." Then
            If btnVCant.Contains(".") Then Exit Sub
        End If
        CantAct = btnVCant.Length
        If CantAct = 0 Then
            If Valor = "." Then
                txt.Text = "0" & Valor
                popTexto.EditValue = "0" & Valor
            Else
                If Valor = "0" Or Valor = "" Then
                    popTexto.EditValue = 0
                Else
                    txt.Text = txt.Text & Valor
                    popTexto.EditValue &= Valor
                End If
            End If
        Else
            ' A MaxLength of 0 means no length cap. The other branch applies the same decimal
            ' rule, but only while the current length is below MaxLength.
            If popTexto.Properties.MaxLength = 0 Then
                If dec <> "" Then
                    If btnVCant.Contains(".") Then
                        tmpStr = btnVCant.Substring(btnVCant.LastIndexOf(".") + 1)
                        If tmpStr = "" Then
                            txt.Text = txt.Text & Valor
                            popTexto.EditValue &= Valor
                        Else
                            If tmpStr.Length < dec Then
                                txt.Text = txt.Text & Valor
                                popTexto.EditValue &= Valor
                            End If
                        End If
                    Else
                        txt.Text = txt.Text & Valor
                        popTexto.EditValue &= Valor
                    End If
                Else
                    txt.Text = txt.Text & Valor
                    popTexto.EditValue &= Valor
                End If
            Else
                If CantAct < popTexto.Properties.MaxLength Then
                    If dec <> "" Then
                        If btnVCant.Contains(".") Then
                            tmpStr = btnVCant.Substring(btnVCant.LastIndexOf(".") + 1)
                            If tmpStr = "" Then
                                txt.Text = txt.Text & Valor
                                popTexto.EditValue &= Valor
                            Else
                                If tmpStr.Length < dec Then
                                    txt.Text = txt.Text & Valor
                                    popTexto.EditValue &= Valor
                                End If
                            End If
                        Else
                            txt.Text = txt.Text & Valor
                            popTexto.EditValue &= Valor
                        End If
                    Else
                        txt.Text = txt.Text & Valor
                        popTexto.EditValue &= Valor
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Trims the last character of EditValue's text rather than of txt, then copies the result to
    ''' both. For example, "12.5" becomes "12.", and an empty value is left untouched.
    ''' </summary>
    Public Sub Back()
        Dim VBack As String, Largo As Int32
        VBack = popTexto.EditValue
        Largo = VBack.Length
        If Largo = 0 Then Exit Sub
        VBack = VBack.Substring(0, Largo - 1)
        popTexto.EditValue = VBack
        txt.Text = VBack
    End Sub
    ''' <summary>
    ''' Salir receives the restored value, not what was typed.
    ''' </summary>
    Public Sub Esc()
        popTexto.EditValue = OldValue
        popTexto.ClosePopup()
        RaiseEvent Salir(EditValue)
    End Sub
    ''' <summary>
    ''' An empty or "0" display forces the value to zero before the popup closes and OK is raised.
    ''' </summary>
    Public Sub Ent()
        If txt.Text = "" Or txt.Text = "0" Then popTexto.EditValue = 0
        popTexto.ClosePopup()
        RaiseEvent OK(EditValue)
    End Sub
End Class
