' Shows one sales payment-method record for editing, or a blank one for creating when Id_Registro
' is empty. On load, Inicio first sets the save button's visibility from the user's access rights.
' It then fetches the record through FormaPagoComercial_BL and turns its "S"/"N" flags into radio
' group selections. Grabar maps those selections back onto the same entity and calls Nuevo or
' Actualiza, closing the form on success. Validar enables the card-type and cheque-days inputs for
' the selected payment kind, and each step shows exceptions in AlertControl1 instead of raising
' them.
Imports Utilitarios
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Drawing.Imaging
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class FormaPagoComercial_Edit
    ''' <summary>
    ''' Replaced by the record fetched in Inicio when editing, so Grabar saves that same instance
    ''' and any property the form never touches keeps its loaded value; a new record starts from a
    ''' fresh instance.
    ''' </summary>
    Dim BE As New FormaPagoComercial_BE
    Dim BLFormaPagoComercial As New FormaPagoComercial_BL
    ''' <summary>
    ''' Copied from the loaded record and written back on save; it stays at 0 when creating.
    ''' </summary>
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Read once in Inicio, so it must be set before the form loads; Nothing also compares equal to
    ''' "" in Visual Basic, so both mean a new record.
    ''' </summary>
    Public Property Id_Registro As String

    'Al Cargar
    Private Sub Man_Forma_Pago_Venta_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Inicio()

    End Sub

#Region "Botones"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Me.Grabar()

    End Sub
#End Region

    Private Sub rgFlag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgFlag.SelectedIndexChanged
        ' Re-runs the enable rules each time the payment kind changes, so the dependent inputs
        ' follow the user's choice.
        Me.Validar()
    End Sub

    Public Sub ValidaUsuario()

        Try
            ' Editing needs Modifica access and creating needs Graba access; without it the button
            ' is hidden, so the toolbar offers no way to save.
            If Id_Registro <> "" Then
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.CM_FPaVe, Definiciones.eTipoAcceso.Modifica) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.CM_FPaVe, Definiciones.eTipoAcceso.Graba) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            End If
        Catch ex As Exception
            ' The error is only shown, and the button keeps whatever visibility it had before the
            ' check failed.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try

            ' Runs before the record is fetched, so the button's visibility is set even if loading
            ' fails later.
            Me.ValidaUsuario()

            If Id_Registro = "" Then
                lbFPV.Caption = "Forma de Pago Venta"
                Me.Text = "Forma de Pago Venta"
            Else
                lbFPV.Caption = "Forma de Pago Venta (# " & Id_Registro & ")"
                Me.Text = "Forma de Pago Venta (# " & Id_Registro & ")"

                ' A failure here jumps to the Catch, leaving the controls only partly filled.
                BE = BLFormaPagoComercial.Obtener(Id_Registro)

                txtDesc.EditValue = BE.Forma_PagoVenta
                txtAbrev.EditValue = BE.Abreviado

                ' Debit wins when both card flags are "S"; when neither is, rgTarjeta keeps its
                ' current value.
                If BE.Flag_Tarjeta_Debito = "S" Then
                    rgTarjeta.EditValue = "flag_tarjeta_debito"
                ElseIf BE.Flag_Tarjeta_Credito = "S" Then
                    rgTarjeta.EditValue = "flag_tarjeta_credito"
                End If

                seChequeDias.EditValue = BE.Cheque_Dias

                ' Only the first "S" in this order is shown; for example, a record with both
                ' Flag_Efectivo and Flag_Cheque set to "S" selects flag_efectivo.
                If BE.Flag_Efectivo = "S" Then
                    rgFlag.EditValue = "flag_efectivo"
                ElseIf BE.Flag_Credito = "S" Then
                    rgFlag.EditValue = "flag_credito"
                ElseIf BE.Flag_NotaCredito = "S" Then
                    rgFlag.EditValue = "flag_notacredito"
                ElseIf BE.Flag_Canje = "S" Then
                    rgFlag.EditValue = "flag_canje"
                ElseIf BE.Flag_PagoCredito = "S" Then
                    rgFlag.EditValue = "flag_pagocredito"
                ElseIf BE.Flag_Vale = "S" Then
                    rgFlag.EditValue = "flag_vale"
                ElseIf BE.Flag_Cheque = "S" Then
                    rgFlag.EditValue = "flag_cheque"
                ElseIf BE.Flag_Gift_Card = "S" Then
                    rgFlag.EditValue = "flag_gift_card"
                ElseIf BE.Flag_Venta_Personal = "S" Then
                    rgFlag.EditValue = "flag_venta_personal"
                ElseIf BE.Flag_Solicita_AP = "S" Then
                    rgFlag.EditValue = "flag_solicita_ap"
                End If

                ' The checkbox receives the raw flag value, and Grabar writes its EditValue back
                ' unchanged.
                chkSolicitaAP.EditValue = BE.Flag_Solicita_AP

                IdAuditoria = BE.IdAuditoria

                peImagen.EditValue = BE.Imagen

                ' Called after rgFlag is filled so the enabled inputs match the loaded kind; a new
                ' record skips this and keeps the designer state until rgFlag changes.
                Me.Validar()

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' Returns without saving when any validation rule fails.
            If Not DxValidationProvider1.Validate Then
                Return
            End If

            ' Empty for a new record; the branch at the end uses the same test to choose between
            ' Nuevo and Actualiza.
            BE.Codigo_Forma_PagoVenta = Id_Registro

            BE.Forma_PagoVenta = txtDesc.EditValue
            BE.Flag_Solicita_AP = chkSolicitaAP.EditValue
            BE.Abreviado = txtAbrev.EditValue
            ' The picture is re-encoded as JPEG on every save, even if it is unchanged; an empty
            ' picture edit stores Nothing.
            BE.Imagen = If(peImagen.Image Is Nothing, Nothing, GetJpegBytesForImage(peImagen.Image))

            ' If neither card value is selected, both card flags keep what BE already held.
            If rgTarjeta.EditValue = "flag_tarjeta_debito" Then
                BE.Flag_Tarjeta_Debito = "S"
                BE.Flag_Tarjeta_Credito = "N"
            ElseIf rgTarjeta.EditValue = "flag_tarjeta_credito" Then
                BE.Flag_Tarjeta_Debito = "N"
                BE.Flag_Tarjeta_Credito = "S"
            End If

            BE.Cheque_Dias = seChequeDias.EditValue

            ' Sets exactly one of the nine kind flags to "S" and the rest to "N". Flag_Solicita_AP
            ' is not in this set and comes from the checkbox. A selection of flag_solicita_ap
            ' matches no branch, so the nine flags keep their previous values.
            If rgFlag.EditValue = "flag_efectivo" Then
                BE.Flag_Efectivo = "S"
                BE.Flag_Credito = "N"
                BE.Flag_NotaCredito = "N"
                BE.Flag_Canje = "N"
                BE.Flag_PagoCredito = "N"
                BE.Flag_Vale = "N"
                BE.Flag_Cheque = "N"
                BE.Flag_Gift_Card = "N"
                BE.Flag_Venta_Personal = "N"
            ElseIf rgFlag.EditValue = "flag_credito" Then
                BE.Flag_Efectivo = "N"
                BE.Flag_Credito = "S"
                BE.Flag_NotaCredito = "N"
                BE.Flag_Canje = "N"
                BE.Flag_PagoCredito = "N"
                BE.Flag_Vale = "N"
                BE.Flag_Cheque = "N"
                BE.Flag_Gift_Card = "N"
                BE.Flag_Venta_Personal = "N"
            ElseIf rgFlag.EditValue = "flag_notacredito" Then
                BE.Flag_Efectivo = "N"
                BE.Flag_Credito = "N"
                BE.Flag_NotaCredito = "S"
                BE.Flag_Canje = "N"
                BE.Flag_PagoCredito = "N"
                BE.Flag_Vale = "N"
                BE.Flag_Cheque = "N"
                BE.Flag_Gift_Card = "N"
                BE.Flag_Venta_Personal = "N"
            ElseIf rgFlag.EditValue = "flag_canje" Then
                BE.Flag_Efectivo = "N"
                BE.Flag_Credito = "N"
                BE.Flag_NotaCredito = "N"
                BE.Flag_Canje = "S"
                BE.Flag_PagoCredito = "N"
                BE.Flag_Vale = "N"
                BE.Flag_Cheque = "N"
                BE.Flag_Gift_Card = "N"
                BE.Flag_Venta_Personal = "N"
            ElseIf rgFlag.EditValue = "flag_pagocredito" Then
                BE.Flag_Efectivo = "N"
                BE.Flag_Credito = "N"
                BE.Flag_NotaCredito = "N"
                BE.Flag_Canje = "N"
                BE.Flag_PagoCredito = "S"
                BE.Flag_Vale = "N"
                BE.Flag_Cheque = "N"
                BE.Flag_Gift_Card = "N"
                BE.Flag_Venta_Personal = "N"
            ElseIf rgFlag.EditValue = "flag_vale" Then
                BE.Flag_Efectivo = "N"
                BE.Flag_Credito = "N"
                BE.Flag_NotaCredito = "N"
                BE.Flag_Canje = "N"
                BE.Flag_PagoCredito = "N"
                BE.Flag_Vale = "S"
                BE.Flag_Cheque = "N"
                BE.Flag_Gift_Card = "N"
                BE.Flag_Venta_Personal = "N"
            ElseIf rgFlag.EditValue = "flag_cheque" Then
                BE.Flag_Efectivo = "N"
                BE.Flag_Credito = "N"
                BE.Flag_NotaCredito = "N"
                BE.Flag_Canje = "N"
                BE.Flag_PagoCredito = "N"
                BE.Flag_Vale = "N"
                BE.Flag_Cheque = "S"
                BE.Flag_Gift_Card = "N"
                BE.Flag_Venta_Personal = "N"
            ElseIf rgFlag.EditValue = "flag_gift_card" Then
                BE.Flag_Efectivo = "N"
                BE.Flag_Credito = "N"
                BE.Flag_NotaCredito = "N"
                BE.Flag_Canje = "N"
                BE.Flag_PagoCredito = "N"
                BE.Flag_Vale = "N"
                BE.Flag_Cheque = "N"
                BE.Flag_Gift_Card = "S"
                BE.Flag_Venta_Personal = "N"
            ElseIf rgFlag.EditValue = "flag_venta_personal" Then
                BE.Flag_Efectivo = "N"
                BE.Flag_Credito = "N"
                BE.Flag_NotaCredito = "N"
                BE.Flag_Canje = "N"
                BE.Flag_PagoCredito = "N"
                BE.Flag_Vale = "N"
                BE.Flag_Cheque = "N"
                BE.Flag_Gift_Card = "N"
                BE.Flag_Venta_Personal = "S"

            End If
            ' Sends back the audit id read at load, or 0 for a new record.
            BE.IdAuditoria = IdAuditoria

            If Id_Registro = "" Then
                ' Any non-empty string returned counts as success.
                Dim resultado As String = BLFormaPagoComercial.Nuevo(BE)
                If Not resultado = "" Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Forma de Pago: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else

                ' Actualiza reports success as a Boolean, unlike Nuevo's string.
                Dim resultado As Boolean = BLFormaPagoComercial.Actualiza(BE)
                If resultado Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Forma de Pago: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Credit enables the card type and cheque enables the day count, while every other kind
    ''' disables both. Grabar still saves the values of disabled inputs.
    ''' </summary>
    Public Sub Validar()

        If rgFlag.EditValue = "flag_credito" Then
            rgTarjeta.Enabled = True
            seChequeDias.Enabled = False
        ElseIf rgFlag.EditValue = "flag_cheque" Then
            rgTarjeta.Enabled = False
            seChequeDias.Enabled = True
        Else
            rgTarjeta.Enabled = False
            seChequeDias.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Encodes the picture to JPEG in memory and returns a copy of the bytes, which stay valid
    ''' after the stream is disposed.
    ''' </summary>
    Public Function GetJpegBytesForImage(ByVal theImage As Image) As Byte()
        Using ms As New MemoryStream()
            ' Specify the Jpeg format when calling Save.
            theImage.Save(ms, ImageFormat.Jpeg)
            Return ms.ToArray()
        End Using
    End Function

    Private Sub peImagen_DoubleClick(sender As Object, e As System.EventArgs) Handles peImagen.DoubleClick
        ' Lets the user pick an image file; it becomes peImagen.Image, which Grabar encodes on the
        ' next save.
        peImagen.LoadImage()
    End Sub
End Class
