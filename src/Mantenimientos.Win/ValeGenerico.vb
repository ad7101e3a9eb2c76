' Lets the user confirm a discount code by comparing what they type with strCodigoGenerico, which
' the caller sets together with importeTotal and importedescto. The caller reads the outcome from
' Tag: 1 means the code was accepted and 2 means it was not. Acceptance takes two steps, through
' Grabar (the save button or Enter). The first call validates the code and shows the discount, and
' the next call closes the form. Editing the code resets both the step and Tag.
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities

Public Class ValeGenerico
#Region "Variables"

    Dim BE As New Estado_BE
    ''' <summary>
    ''' 0 means no code has been accepted yet, so Grabar validates. 1 means it was accepted, so the
    ''' next Grabar closes the form.
    ''' </summary>
    Dim contadorEnter As Integer = 0
    Public importeTotal As Decimal = 0
    ''' <summary>
    ''' Percentage applied to importeTotal.
    ''' </summary>
    Public importedescto As Decimal = 0
    Public strCodigoGenerico As String
#End Region

#Region "Botones"

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag 2 tells the caller the form closed without an accepted code.
        Me.Tag = 2
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = 2
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

#Region "Metodos"

    Private Sub Man_Almacen_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub Inicio()

        Try

            lblMensaje.Text = ""

            txtCodigo.Properties.MaxLength = 10
            txtCodigo.EditValue = String.Empty

        Catch ex As Exception
            AlertControl1.Show(Me, "Error",
                               "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Grabar()
        Try
            If contadorEnter = 0 Then
                ' Reset first, so any failed check below leaves Tag as not accepted.
                Me.Tag = 2

                lblMensaje.ForeColor = Color.Red
                If Trim(txtCodigo.EditValue) = "" Then
                    lblMensaje.Text = "  Debe ingresar Código de" & vbCrLf & "Vale Genérico"
                    AlertControl1.Show(Me,
                                           "Error",
                                           "Debe ingresar Código de Vale Genérico",
                                           "error",
                                           My.Resources.problema)
                    txtCodigo.Focus()
                    Exit Sub
                End If
                ' Only the typed value is trimmed before comparing it with strCodigoGenerico.
                If Trim(txtCodigo.EditValue) <> strCodigoGenerico Then
                    lblMensaje.Text = "El Código de Vale ingresado" & vbCrLf & "es incorrecto"
                    AlertControl1.Show(Me,
                                           "Error",
                                           "El Código de Vale ingresado es incorrecto",
                                           "error",
                                           My.Resources.problema)
                    txtCodigo.Focus()
                    Exit Sub
                End If

                Dim descuentoGenerico As Decimal = 0
                ' For example, an importeTotal of 200 with an importedescto of 15 gives 200 * 15 /
                ' 100 = 30.
                descuentoGenerico = importeTotal * importedescto / 100

                lblMensaje.ForeColor = Color.Green
                lblMensaje.Text = "  En hora buena Ud. tiene" & vbCrLf & "descuento de " & descuentoGenerico.ToString & " !!!"
                contadorEnter = 1
                txtCodigo.Focus()
                Me.Tag = 1
            Else
                ' Reached on the call after acceptance, so Tag is still 1 when the form closes.
                Me.Close()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error",
                               "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

    Private Sub txtVisa_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodigo.KeyDown


        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            ' Enter goes through the same two-step path as the save button.
            Grabar()
        End If

    End Sub

    Private Sub txtCodigo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCodigo.EditValueChanged
        ' Any edit cancels an earlier acceptance, so the new text must be validated again.
        contadorEnter = 0
        Me.Tag = 2
    End Sub

End Class
