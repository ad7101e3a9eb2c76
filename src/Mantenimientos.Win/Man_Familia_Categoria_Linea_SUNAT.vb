''' <summary>
''' A modal picker that returns one of three codes, "S", "F" or "C", to whoever opens it. The caller
''' sets nivel before showing the form, and Load disables the buttons that level does not allow. A
''' button click or matching key stores the code in Id_Registro, sets Tag to "1" and closes. Exiting
''' sets Tag to "0" instead.
''' </summary>
Public Class Man_Familia_Categoria_Linea_SUNAT
    Dim _Id_Registro As String
    Private _nivel As Integer
    Public Property nivel() As Integer
        Get
            Return _nivel
        End Get
        Set(ByVal value As Integer)
            _nivel = value
        End Set
    End Property
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Valor As String)
            _Id_Registro = Valor
        End Set
    End Property
    Private Sub btnCategoria_Click(sender As Object, e As EventArgs) Handles btnSegmento.Click
        Aceptar("S")
    End Sub

    Private Sub btnLinea_Click(sender As Object, e As EventArgs) Handles btnFamilia.Click
        Aceptar("F")
    End Sub

    Private Sub btnSubLinea_Click(sender As Object, e As EventArgs) Handles btnClase.Click
        Aceptar("C")
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    ''' <summary>
    ''' A key only acts when its button is enabled, so nivel limits the keyboard as well. KeyData
    ''' includes modifiers, so Shift+S does not match Keys.S.
    ''' </summary>
    Private Sub Tran_VentaRapida_Documento_A_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.S
                If btnSegmento.Enabled Then Aceptar("S")
            Case Keys.F
                If btnFamilia.Enabled Then Aceptar("F")
            Case Keys.C
                If btnClase.Enabled Then Aceptar("C")
        End Select

    End Sub

    ''' <summary>
    ''' Tag "1" lets the caller tell a real choice from Salir, which leaves Id_Registro unchanged.
    ''' </summary>
    Sub Aceptar(ByVal Id As String)
        _Id_Registro = Id
        Me.Tag = "1"
        Me.Close()
    End Sub
    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' This runs on Load, so nivel must be set before Show. Level 1 allows S or F, level 2 only C,
    ''' and level 3 nothing. Any other value leaves all three buttons enabled.
    ''' </summary>
    Private Sub Man_Familia_Categoria_Linea_SUNAT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case nivel
            Case 1
                btnClase.Enabled = False
            Case 2
                btnSegmento.Enabled = False
                btnFamilia.Enabled = False
            Case 3
                btnSegmento.Enabled = False
                btnFamilia.Enabled = False
                btnClase.Enabled = False
        End Select

    End Sub
End Class
