' Loads and saves an exchange rate for one currency and date in a window that works in either new
' or edit mode. The caller sets Fecha, Nuevo and Flag_Pos first and Codigo_Moneda last, because
' setting Codigo_Moneda runs CargarDatos, which reads the other three; the form's Load event then
' runs CargarDatos again. CargarDatos fills the currency lists, shows the commercial rate field or
' the buy/sell fields, and in edit mode reads the stored record into BE. Grabar copies the
' controls back into BE, checks the rate limit, and then inserts or updates.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class TipoCambioEdit
    ''' <summary>
    ''' Holds the record loaded in edit mode. Grabar overwrites its fields from the controls before
    ''' saving, so it links loading and saving.
    ''' </summary>
    Dim BE As New Tipo_Cambio_BE
    Private _Fecha As Date
    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal value As Date)
            _Fecha = value
        End Set
    End Property

    Private _Codigo_Moneda As String
    Public Property Codigo_Moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(ByVal value As String)
            _Codigo_Moneda = value
            ' Reloads the form at once, so Fecha, Nuevo and Flag_Pos must already hold their final
            ' values when this runs.
            CargarDatos()
        End Set
    End Property

    Private _Nuevo As Boolean
    Public Property Nuevo() As Boolean
        Get
            Return _Nuevo
        End Get
        Set(ByVal value As Boolean)
            _Nuevo = value
        End Set
    End Property

    Private _Flag_Pos As Boolean
    Public Property Flag_Pos() As Boolean
        Get
            Return _Flag_Pos
        End Get
        Set(value As Boolean)
            _Flag_Pos = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Tipo_Cambio_Edit_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub


    Public Sub ValidaUsuario()

    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub CargarDatos()
        ValidaUsuario()

        Try
            cbCambioVenta.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")

            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")

            ' In point-of-sale mode only the commercial rate is shown. The other branch shows buy
            ' and sell but leaves the commercial field's visibility as it was.
            If _Flag_Pos Then
                lbCompra.Visible = False
                txtCompra.Visible = False
                lbVenta.Visible = False
                txtVenta.Visible = False
                lbTipoCambioComercial.Visible = True
                txtTipoCambioComercial.Visible = True
            Else
                lbCompra.Visible = True
                txtCompra.Visible = True
                lbVenta.Visible = True
                txtVenta.Visible = True
            End If

            ' When in new mode and a rate for currency "02" already exists for today, the key
            ' fields switch to "02" and the current time. The new-mode branch below still resets
            ' the controls to its own defaults.
            If Nuevo And Tipo_Cambio_BL.Contar_Registro("02", Now) > 0 Then
                _Codigo_Moneda = "02"
                _Fecha = Now
            End If

            If Nuevo Then
                deFecha.Enabled = True
                cbMoneda.Enabled = True
                cbCambioVenta.EditValue = "02"
                cbMoneda.EditValue = "01"
                deFecha.EditValue = Now
            Else
                deFecha.Enabled = False
                cbMoneda.Enabled = False

                ' Looks up the record by the key given through the properties and copies each
                ' stored value into its control.
                BE = Tipo_Cambio_BL.Obtener(_Codigo_Moneda, _Fecha)
                cbCambioVenta.EditValue = BE.Codigo_Moneda
                cbMoneda.EditValue = BE.Codigo_Moneda_Cambio
                deFecha.EditValue = BE.Fecha
                txtCompra.EditValue = BE.TC_Compra
                txtVenta.EditValue = BE.TC_Venta
                txtTipoCambioComercial.EditValue = BE.Tipo_Cambio_Comercial
            End If

        Catch ex As Exception
            ' Any failure while loading shows the support message with the exception text, and the
            ' form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Grabar()
        Try
            ' The limit applies to the field that is visible: the commercial rate in point-of-sale
            ' mode, otherwise the sell rate. For example, 10.5 is rejected and 10 passes. The
            ' check is skipped when the "credencial" setting equals the literal shown.
            If (Not (System.Configuration.ConfigurationManager.AppSettings("credencial") = "BELBETO")) And (IIf(_Flag_Pos, txtTipoCambioComercial.EditValue, txtVenta.EditValue) > 10) Then
                AlertControl1.Show(Me, "Error", "El Tipo de Cambio no puede ser mayor a " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn") + " 10", "error", My.Resources.problema)
                txtVenta.Focus()
                Exit Sub
            End If
            ' The key and rates are read from the controls, so any change the user made to
            ' currency or date decides which record is saved.
            BE.Codigo_Moneda = cbCambioVenta.EditValue
            BE.Fecha = deFecha.EditValue
            BE.Codigo_Moneda_Cambio = cbMoneda.EditValue
            BE.Tipo_Cambio_Comercial = CDec(txtTipoCambioComercial.EditValue)
            BE.TC_Venta = CDec(txtVenta.EditValue)
            BE.TC_Compra = CDec(txtCompra.EditValue)

            If _Nuevo Then
                ' A record that already exists for this currency and date is updated rather than
                ' inserted, so saving twice on the same day does not create a second row.
                If Tipo_Cambio_BL.Contar_Registro(cbCambioVenta.EditValue, deFecha.EditValue) > 0 Then

                    If Tipo_Cambio_BL.Actualiza(BE) Then
                        AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Tipo de Cambio", "Ok", My.Resources.ok)

                        ' Stores the saved commercial rate under "tipo_cambio_pos" in the
                        ' application settings collection before the window closes.
                        System.Configuration.ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE.Tipo_Cambio_Comercial)

                        Salir()
                    Else
                        AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                    End If
                Else
                    If Tipo_Cambio_BL.Nuevo(BE) Then
                        AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Tipo de Cambio", "Ok", My.Resources.ok)

                        System.Configuration.ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE.Tipo_Cambio_Comercial)

                        Salir()
                    Else
                        AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                    End If
                End If
            Else
                ' In edit mode the key controls are disabled, so the update targets the same
                ' currency and date that were loaded.
                If Tipo_Cambio_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Tipo de Cambio", "Ok", My.Resources.ok)

                    System.Configuration.ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE.Tipo_Cambio_Comercial)

                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Exceptions raised while saving keep the form open, so the user can correct the input
            ' and try again.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub TipoCambioEdit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        CargarDatos()
    End Sub
End Class
