' Shows the cheque payment forms from the business layer as cards and hands back the one the user
' picks. A double-click or Enter on a card with a code runs Aceptar, which copies that row's code,
' name and abbreviation into the backing fields and closes the form with Tag "1". Either exit
' button runs Salir, which closes it with Tag "0".
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors

Public Class Cheques
    ''' <summary>
    ''' Starts empty and is replaced by the business-layer table on load, which then becomes the
    ''' grid's data source.
    ''' </summary>
    Dim TB As New DataTable
    Private BLFormaPagoComercial As New FormaPagoComercial_BL
    Dim _Codigo_Forma_PagoVenta, _Forma_PagoVenta, _Forma_PagoVenta_Abreviado As String

    ''' <summary>
    ''' The three properties hold values only after Aceptar has run; after Salir they keep whatever
    ''' was set before.
    ''' </summary>
    Property Codigo_Forma_PagoVenta() As String
        Get
            Codigo_Forma_PagoVenta = _Codigo_Forma_PagoVenta
        End Get
        Set(ByVal value As String)
            _Codigo_Forma_PagoVenta = value
        End Set
    End Property

    Property Forma_PagoVenta() As String
        Get
            Forma_PagoVenta = _Forma_PagoVenta
        End Get
        Set(ByVal value As String)
            _Forma_PagoVenta = value
        End Set
    End Property

    Property Forma_PagoVenta_Abreviado() As String
        Get
            Forma_PagoVenta_Abreviado = _Forma_PagoVenta_Abreviado
        End Get
        Set(ByVal value As String)
            _Forma_PagoVenta_Abreviado = value
        End Set
    End Property

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub Tran_VentaRapida_TarjetaCredito_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Call CargarDatos()
    End Sub

    Private Sub CardView2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CardView2.DoubleClick
        If Me.CardView2.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then
            Call Aceptar()
        End If
    End Sub

    Private Sub CardView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CardView2.KeyDown
        ' Enter goes through the same guard and Aceptar as a double-click.
        If e.KeyData = Keys.Enter Then
            If Me.CardView2.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then
                Call Aceptar()
            End If
        End If
    End Sub

    Sub CargarDatos()
        Try
            TB = BLFormaPagoComercial.Listar_Todos_Cheques()
            For Each dr As DataRow In TB.Rows
            Next
            Me.GridControl3.DataSource = TB
        Catch ex As Exception
            ' A load failure shows an alert instead of throwing, so the form stays open with no
            ' cards.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Sub Aceptar()
        peTarjeta.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        ' Values are read by field name, so these names must exist in the table returned by
        ' Listar_Todos_Cheques.
        _Codigo_Forma_PagoVenta = Me.CardView2.GetFocusedRowCellValue("codigo_forma_pagoventa")
        _Forma_PagoVenta = Me.CardView2.GetFocusedRowCellValue("forma_pagoventa")
        _Forma_PagoVenta_Abreviado = Me.CardView2.GetFocusedRowCellValue("abreviado")
        ' Tag "1" marks an accepted pick, as opposed to Salir's "0".
        Me.Tag = "1"
        Me.Close()
    End Sub

    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

End Class
