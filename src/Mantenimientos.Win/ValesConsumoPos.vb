' A dialog for choosing a consumption voucher for the person in idPersona, either by typing its
' number or through a search dialog. The chosen voucher is left in BEVale, and the form's Tag
' reports the outcome: "1" when a voucher was found or picked, "0" when the user cancelled or the
' lookup failed.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class ValesConsumoPos
    Dim BL As New TelviZo.BusinessLogic.ValesConsumo_BL
    Dim TB As New DataTable
    ''' <summary>
    ''' Set either by buscar_vale, from the lookup result, or by Buscar, from the search dialog's
    ''' fields. After a failed lookup it keeps whatever traerPorNumero returned.
    ''' </summary>
    Public Property BEVale As TelviZo.BusinessEntities.ValesConsumo_BE
    ''' <summary>
    ''' Must be set before any lookup, because both the search dialog and traerPorNumero filter by
    ''' it.
    ''' </summary>
    Public Property idPersona As Integer

    
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    Sub CargarDatos()
        Try
            ' Starts the box empty, so accepting without typing a number hits the "Denegado"
            ' branch of buscar_vale.
            txtNumero.EditValue = ""
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Aceptar()
        ' buscar_vale overwrites this Tag, setting "0" when the number is blank or not found. VB
        ' treats an empty string as equal to Nothing.
        Me.Tag = "1"
        buscar_vale()
        If Me.Tag = "1" Then Me.Close()
    End Sub

    Public Sub Salir()
        ' "0" marks a cancel whichever exit control was used.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Public Sub Buscar()
        Dim frm As New ValeConsumoPosBuscador
        frm.idPersona = idPersona
        frm.ShowDialog()
        ' Only idvale, importe and numero_vale are copied into the new BEVale, so acreedor stays
        ' unset on this path.
        If frm.Tag = "1" Then
            BEVale = New ValesConsumo_BE
            BEVale.idvale = frm.idvale
            BEVale.importe = frm.importe
            BEVale.numero_vale = frm.numero_vale
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub


    Private Sub ValesConsumoPos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub


    Private Sub txtNumero_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNumero.KeyDown
        ' Enter only previews the voucher and sets Tag; the form does not close.
        If (e.KeyCode = Keys.Enter) Then buscar_vale()
    End Sub
    Public Sub buscar_vale()
        If txtNumero.EditValue <> Nothing Then
            ' The filter string limits matches to rows whose flag_aplicado and flag_automatico are
            ' both 'N'.
            BEVale = BL.traerPorNumero(txtNumero.EditValue, idPersona, "flag_aplicado='N' and flag_automatico='N'")
            ' An idvale of 0 or less means no match, which shows the warning and sets Tag to "0".
            If BEVale.idvale > 0 Then
                lblAcreedor.Text = BEVale.acreedor
                ' For example, 1234.5 becomes "1,234.50", with separators depending on the current
                ' culture.
                lblImporte.Text = Format(BEVale.importe, "0,0.00")
                Me.Tag = "1"
            Else
                AlertControl1.Show(Me, "Vale No encontrado", "Verifique la fecha de Emisión ó Caducidad, intente nuevamente.", "", My.Resources.warning)
                Me.Tag = "0"
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe ingresar al menos un Nro Valido.", "", My.Resources.problema)
            Me.Tag = "0"
        End If
    End Sub
    Private Sub txtNumero_LostFocus(sender As Object, e As System.EventArgs) Handles txtNumero.LostFocus
    End Sub
End Class
