' Wires the form's load, exit and save events and exposes four settable values. Loading calls
' Inicio, both exit controls close the form, and the save toolbar item calls Grabar. Each property
' reads and writes an underscore-prefixed field of the same name.
Partial Public Class Tran_Documento_Recepcion_Honorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    ''' <summary>
    ''' The Handles clause, not the method name, binds this to the form's own Load event.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes exactly like the toolbar exit item, without calling Grabar.
    ''' </summary>
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
#Region "Propiedades"
    ''' <summary>
    ''' Accepts any Integer, including zero or negatives, with no check.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
    Public Property Codigo_Programacion() As Integer
        Get
            Return _Codigo_Programacion
        End Get
        Set(ByVal value As Integer)
            _Codigo_Programacion = value
        End Set
    End Property
    ''' <summary>
    ''' Booleans read False until a caller sets them.
    ''' </summary>
    Public Property Flag_Reenviar() As Boolean
        Get
            Return _Flag_Reenviar
        End Get
        Set(ByVal value As Boolean)
            _Flag_Reenviar = value
        End Set
    End Property
    Public Property Flag_Obra() As Boolean
        Get
            Return _Flag_Obra
        End Get
        Set(ByVal value As Boolean)
            _Flag_Obra = value
        End Set
    End Property
#End Region
End Class
