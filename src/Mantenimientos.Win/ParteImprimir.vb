''' <summary>
''' Modal choice of a yes/no print option. Callers set Costos before showing the form, and Load
''' copies it into rgImpresion. Grabar writes the selection back and closes with Tag "1"; either
''' exit button closes with Tag "0" and leaves Costos untouched.
''' </summary>
Public Class ParteImprimir

#Region "Eventos"
    Private _Costos As Boolean

    Public Property Costos() As Boolean
        Get
            Return Me._Costos
        End Get
        Set(ByVal value As Boolean)
            Me._Costos = value
        End Set
    End Property

#End Region

#Region "Metodos"
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Public Sub Inicio()
        rgImpresion.EditValue = _Costos
    End Sub

    Public Sub Grabar()
        ' CBool requires the radio group's EditValue to hold a Boolean-convertible value; an empty
        ' selection (Nothing) becomes False.
        _Costos = CBool(rgImpresion.EditValue)
        Me.Tag = "1"
        Me.Close()
    End Sub

#End Region
End Class
