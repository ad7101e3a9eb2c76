' Lists the separation documents for one auxiliary code in a grid and lets the user pick one or
' leave. The load handler fills the grid from Codigo_Auxiliar, so a caller sets that property
' before showing the form. Picking a row, by button or double-click, stores its
' codigo_movimiento_sep in IdRegistro and closes the form with Tag "1". Either exit control closes
' it with Tag "0", so the caller checks Tag before reading IdRegistro.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Public Class SeparacionListar
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    Public Property Codigo_Auxiliar() As Integer
        Get
            Return _Codigo_Auxiliar
        End Get
        Set(ByVal value As Integer)
            _Codigo_Auxiliar = value
        End Set
    End Property

    Public Property IdRegistro() As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As Integer)
            _IdRegistro = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub Tran_VentaRapida_RecuperarDetalle_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnRecuperar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecuperar.ItemClick
        Recuperar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        Recuperar()
    End Sub

    ''' <summary>
    ''' If the listing call fails, the error is shown as an alert and the grid keeps its previous
    ''' data source.
    ''' </summary>
    Public Sub CargarDatos()
        Try
            GridControl1.DataSource = Documento_Separacion_BL.ListarTodos(_Codigo_Auxiliar)

            GridView2.BestFitColumns()

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Recuperar()
        ' Val turns a non-numeric cell into 0, so such a row counts as no selection, like any
        ' value at or below 0.
        If Val(GridView2.GetFocusedRowCellValue("codigo_movimiento_sep")) > 0 Then
            _IdRegistro = CInt(Val(GridView2.GetFocusedRowCellValue("codigo_movimiento_sep")))
            Me.Tag = "1"
            Me.Close()
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Public Sub Salir()
        ' "0" marks leaving without a selection, and IdRegistro keeps whatever value it already
        ' had.
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
