' Provides an on-screen keyboard for a DevExpress popup editor, popTexto. Each key button appends
' its character through Concatenar, which respects the editor's MaxLength. Other buttons delete
' the last character or clear the text. Opening the popup saves the current value in OldValue. Esc
' restores that value, closes the popup and raises Salir, while Enter keeps the edited text,
' closes the popup and raises OK, so the host reads the result from the event argument or from
' EditValue.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class UC_Letras
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Single text holder for the keyboard: every key, the properties below and both events read or
    ''' write this editor's EditValue.
    ''' </summary>
    Public WithEvents popTexto As DevExpress.XtraEditors.PopupContainerEdit

#Region " Miembros "
    ''' <summary>
    ''' Signature for OK; the string passed is the editor's value at the moment Enter is pressed.
    ''' </summary>
    Public Delegate Sub OKEventHandler(ByVal Valor As String)
    ''' <summary>
    ''' Signature for Salir; the string passed is the value after Esc has restored OldValue, not the
    ''' text typed before cancelling.
    ''' </summary>
    Public Delegate Sub SalirEventHandler(ByVal Valor As String)
    Public Event OK As OKEventHandler
    Public Event Salir As SalirEventHandler
#End Region

#Region "ENCAPSULAR"

    <Description("Fuente del popTexto")> _
    Public Property Fuente() As System.Drawing.Font
        Get
            Return popTexto.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            popTexto.Font = value
        End Set
    End Property

    ''' <summary>
    ''' A value of 0 is treated by Concatenar as no limit; any positive value caps how many
    ''' characters the keys can add.
    ''' </summary>
    <Description("MaxLength del popTexto")> _
    Public Property Largo() As Integer
        Get
            Return popTexto.Properties.MaxLength
        End Get
        Set(ByVal value As Integer)
            popTexto.Properties.MaxLength = value
        End Set
    End Property


    ''' <summary>
    ''' Reads the editor's EditValue object as String through implicit conversion, so the host works
    ''' with text only.
    ''' </summary>
    <Description("Valor inical popTexto")> _
Public Property EditValue() As String
        Get
            Return popTexto.EditValue
        End Get
        Set(ByVal value As String)
            popTexto.EditValue = value
        End Set
    End Property

    ''' <summary>
    ''' Backing flag kept separately because the getter returns this field rather than reading the
    ''' editor's PasswordChar back.
    ''' </summary>
    Private _Password As Boolean = False
    Public Property Password() As Boolean
        Get
            Password = _Password
        End Get
        Set(ByVal value As Boolean)
            _Password = value
            ' True masks every character with an asterisk, while False sets the null character,
            ' which leaves the text shown as typed.
            If (value = True) Then
                popTexto.Properties.PasswordChar = "*"
            Else
                popTexto.Properties.PasswordChar = vbNullChar
            End If
        End Set
    End Property

#End Region

#Region "Teclado"

    Private Sub btnEsc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEsc.Click
        Call Esc()
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Concatenar("1")
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Concatenar("2")
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Concatenar("3")
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Concatenar("4")
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Concatenar("5")
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Concatenar("6")
    End Sub


    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Concatenar("7")
    End Sub


    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Concatenar("8")
    End Sub


    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Concatenar("9")
    End Sub


    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        Concatenar("0")
    End Sub


    ''' <summary>
    ''' Backspace removes one character through Back, which does nothing when the editor is empty.
    ''' </summary>
    Private Sub btnBack_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Back()
    End Sub

    Private Sub btnQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQ.Click
        Concatenar("Q")

    End Sub


    Private Sub btnW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnW.Click
        Concatenar("W")
    End Sub


    Private Sub btnE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE.Click
        Concatenar("E")
    End Sub


    Private Sub btnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnR.Click
        Concatenar("R")
    End Sub


    Private Sub btnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnT.Click
        Concatenar("T")
    End Sub


    Private Sub btnY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnY.Click
        Concatenar("Y")
    End Sub


    Private Sub btnU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnU.Click
        Concatenar("U")
    End Sub


    Private Sub btnI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI.Click
        Concatenar("I")
    End Sub


    Private Sub btnO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO.Click
        Concatenar("O")
    End Sub


    Private Sub btnP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP.Click
        Concatenar("P")
    End Sub


    Private Sub btnEnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnt.Click
        Ent()
    End Sub

    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click
        Concatenar("A")
    End Sub


    Private Sub btnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnS.Click
        Concatenar("S")
    End Sub


    Private Sub btnD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD.Click
        Concatenar("D")
    End Sub


    Private Sub btnF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF.Click
        Concatenar("F")
    End Sub


    Private Sub btnG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG.Click
        Concatenar("G")
    End Sub


    Private Sub btnH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH.Click
        Concatenar("H")
    End Sub


    Private Sub btnJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJ.Click
        Concatenar("J")
    End Sub


    Private Sub btnK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnK.Click
        Concatenar("K")
    End Sub


    Private Sub btnL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnL.Click
        Concatenar("L")
    End Sub


    Private Sub btnÑ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnÑ.Click
        Concatenar("Ñ")
    End Sub

    Private Sub btnZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZ.Click
        Concatenar("Z")
    End Sub

    Private Sub btnX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnX.Click
        Concatenar("X")
    End Sub


    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        Concatenar("C")
    End Sub


    Private Sub btnV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnV.Click
        Concatenar("V")
    End Sub


    Private Sub btnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.Click
        Concatenar("B")
    End Sub


    Private Sub btnN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN.Click
        Concatenar("N")
    End Sub


    Private Sub btnM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM.Click
        Concatenar("M")
    End Sub

    Private Sub btnComa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnComa.Click
        Concatenar(",")
    End Sub

    Private Sub btnGuion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuion.Click
        Concatenar("-")
    End Sub

    Private Sub btnPunto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPunto.Click
        Concatenar(".")
    End Sub

    Private Sub btnArroba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArroba.Click
        Concatenar("@")
    End Sub


    ''' <summary>
    ''' Clears the whole value at once, and OldValue is left unchanged, so a following Esc still
    ''' restores what was there when the popup opened.
    ''' </summary>
    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click
        popTexto.EditValue = ""
    End Sub


    Private Sub btnEspace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEspace.Click
        Concatenar(" ")
    End Sub

#End Region

#Region "popTexto"
    ''' <summary>
    ''' Stores the value present when the popup opens; Esc later puts this value back, which is how
    ''' a cancel discards typed keys.
    ''' </summary>
    Private Sub popTexto_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles popTexto.Popup
        OldValue = popTexto.EditValue
    End Sub


    ''' <summary>
    ''' Keeps the user control the same size as the editor so the host layout follows the editor's
    ''' size.
    ''' </summary>
    Private Sub popTexto_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popTexto.SizeChanged
        Me.Size = popTexto.Size
    End Sub


    Private Sub popTexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popTexto.Click
        ' The popup is shown only when popContainer1 is not visible, so clicking the editor while
        ' it is already visible does nothing.
        If popContainer1.Visible = True Then

        Else
            popTexto.ShowPopup()
        End If
    End Sub

#End Region


    Public Sub New()
        ' Llamada requerida por el Diseñador.
        InitializeComponent()

    End Sub

#Region "Sub/Function Miembros"
    ''' <summary>
    ''' Appends one key's text to the editor and enforces the length limit before adding it.
    ''' </summary>
    Sub Concatenar(ByVal Valor As String)
        Dim Text As String = popTexto.Text
        Dim textLength As Integer = Text.Length

        ' MaxLength 0 means unlimited, so the character is always appended; VB's & treats a
        ' Nothing EditValue as empty, giving just the key's text.
        If popTexto.Properties.MaxLength = 0 Then
            popTexto.EditValue &= Valor
        Else
            ' The length check uses the current text, so with MaxLength 4 and text "AB12" (length
            ' 4) pressing "C" adds nothing, while "AB1" becomes "AB1C".
            If textLength < popTexto.Properties.MaxLength Then
                popTexto.EditValue &= Valor
            End If
        End If

    End Sub

    Sub Back()
        Dim Cadena As String = popTexto.EditValue
        Dim LencadenaInicial As Integer
        ' In VB a String compared with = to Nothing is also true for "", so both a null and an
        ' empty value give length 0 and an early exit.
        If Cadena = Nothing Then
            LencadenaInicial = 0
        Else
            LencadenaInicial = Cadena.Length
        End If

        If LencadenaInicial = 0 Then
            Exit Sub
        Else
            ' Drops the last character, for example "AB1" becomes "AB"; the length-0 guard above
            ' prevents Substring from being called with -1.
            Cadena = Cadena.Substring(0, LencadenaInicial - 1) 'Quita el último caracter
            popTexto.EditValue = Cadena 'Muestra la cadena
        End If
    End Sub

    ''' <summary>
    ''' Order matters here: the value is restored before the event fires, so Salir handlers receive
    ''' OldValue rather than the abandoned input.
    ''' </summary>
    Sub Esc()
        popTexto.EditValue = OldValue
        popTexto.ClosePopup()
        RaiseEvent Salir(EditValue)
    End Sub

    ''' <summary>
    ''' Unlike Esc, the typed text is kept; the popup is closed before OK is raised, so handlers run
    ''' with the popup already hidden.
    ''' </summary>
    Sub Ent()
        popTexto.ClosePopup()
        RaiseEvent OK(EditValue)

    End Sub

#End Region

End Class
