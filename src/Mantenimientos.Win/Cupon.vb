' Dialog that checks a typed coupon number and hands the accepted coupon's id, percentage and
' number back to the caller through public properties. A lookup, started by Enter or the search
' button, decides validity and shows Accept only for an unused coupon. On close, Tag is "1" for an
' accepted valid coupon and "0" otherwise, so the caller should check Tag before reading the
' vale_prom properties.
Imports TelviZo

Public Class Cupon
    Dim BL As New BusinessLogic.ValesConsumo_BL
    Dim TB As New DataTable
    Public Property BEVale As BusinessEntities.ValesConsumo_BE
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

    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        buscar_cupon()
    End Sub

    ''' <summary>
    ''' Resets the dialog to its empty state; Accept stays hidden until buscar_cupon finds a usable
    ''' coupon.
    ''' </summary>
    Public Sub CargarDatos()
        Try
            txtNumero.EditValue = ""
            btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            lblMensaje.Text = "No se deben ingresar espacios en blanco"
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The coupon is copied only when the last lookup marked it valid; otherwise the vale_prom
    ''' properties keep their previous values and Tag "0" tells the caller to ignore them.
    ''' </summary>
    Public Sub Aceptar()

        If vale_valido = True Then
            Me.Tag = "1"
            vale_prom_id = BEVale.idvale
            vale_prom_porc = BEVale.porc_vale
            vale_prom_cupon = BEVale.numero_vale
        Else
            Me.Tag = "0"
        End If
        Me.Close()
    End Sub

    Public Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub Cupon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()

    End Sub

    Private Sub txtNumero_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNumero.KeyDown
        If e.KeyCode = Keys.Enter Then
            buscar_cupon()
        End If
    End Sub

    ''' <summary>
    ''' The store prefix comes from the system credential; a credential that starts with none of the
    ''' three known prefixes leaves tienda empty, so the number pattern matches any prefix.
    ''' </summary>
    Public Sub buscar_cupon()
        Dim credencial As String = BusinessEntities.General.CredencialSistema.ToString
        Dim tienda As String = ""
        If InStr(credencial, "NorriTia_Exit") = 1 Then
            tienda = "EXIT"
        ElseIf InStr(credencial, "NorriTia_47st") = 1 Then
            tienda = "47ST"
        ElseIf InStr(credencial, "NorriTia_Milk") = 1 Then
            tienda = "MILK"
        End If

        If txtNumero.EditValue <> Nothing Then
            BEVale = BL.buscarCupon(Trim(txtNumero.EditValue), "flag_automatico='N' and numero_vale like '" & tienda & "%'")
            ' An idvale of zero or less means no matching coupon was returned.
            If BEVale.idvale > 0 Then
                ' A nonzero application transaction means the coupon was already used, so its
                ' store and document are shown and Accept stays hidden.
                If BEVale.idtransaccion_aplicacion = 0 Then
                    vale_valido = True
                    lblMensaje.Text = "Enhorabuena!!! El cupón: " & BEVale.numero_vale & " es válido."
                    btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

                Else
                    lblMensaje.Text = "El cupón " & BEVale.numero_vale & " fue aplicado en " & Trim(BEVale.tienda_aplicacion) & " con el documento: " & BEVale.documento_aplicacion
                    vale_valido = False
                    btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End If
            Else
                lblMensaje.Text = "Cupón No encontrado - Verifique el código del cupón o la fecha de caducidad, intente nuevamente."
                vale_valido = False
                btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe ingresar al menos un Nro Válido.", "", My.Resources.problema)
            vale_valido = False
            btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Set only by buscar_cupon and read by Aceptar; every failed lookup resets it, so an earlier
    ''' success cannot be accepted afterwards.
    ''' </summary>
    Dim vale_valido As Boolean = False
    Private Sub txtNumero_LostFocus(sender As Object, e As EventArgs) Handles txtNumero.LostFocus

    End Sub

    ''' <summary>
    ''' These results are meant for the caller once the dialog has closed with Tag "1".
    ''' </summary>
    Public Property vale_prom_id As Integer
    Public Property vale_prom_porc As Decimal = 0D
    Public Property vale_prom_cupon As String = ""

    ''' <summary>
    ''' Typed spaces are dropped, matching the hint in lblMensaje; leading and trailing spaces in
    ''' pasted text are still removed by Trim at lookup.
    ''' </summary>
    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumero.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Space) Then
            e.Handled = True
        End If
    End Sub

End Class
