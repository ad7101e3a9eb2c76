' Shows one record's header in a small edit dialog, lets the user enter an "a cuenta" amount, and
' hands that amount back to the caller through the form itself. The caller sets IdRegistro,
' Importe, ACuentaSaldo and the flags before showing the form, because Inicio reads them only
' once, on Load. Inicio picks the data source and the balance column from ACuentaSaldo and the
' currency code, then prefills the amount editor. After the form closes, Tag "1" means Grabar
' stored the entered amount in Importe (and possibly Flag_Omitir_Retencion); Tag "0" means the
' user left without saving.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Public Class Registrado_Edit
    ''' <summary>
    ''' Starts as an empty table, so if ACuentaSaldo matches none of the four branches in Inicio,
    ''' the row count stays 0 and no editor is filled.
    ''' </summary>
    Private TB As New DataTable
    Private _IdRegistro As Integer
    Private _Importe As Decimal
    Private _ACuentaSaldo As eACuentaSaldo
    ''' <summary>
    ''' Kept as a String because it is copied to and from the check editor's EditValue rather than
    ''' converted to Boolean.
    ''' </summary>
    Private _Flag_Omitir_Retencion As String
    Private _Flag_Mostrar_Check As Boolean
    Private _Flag_CxC As Boolean
#Region "PROPIEDADES"
    Public Property IdRegistro As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As Integer)
            _IdRegistro = value
        End Set
    End Property
    Public Property Importe As Decimal
        Get
            Return _Importe
        End Get
        Set(ByVal value As Decimal)
            _Importe = value
        End Set
    End Property
    Public Property ACuentaSaldo As eACuentaSaldo
        Get
            Return _ACuentaSaldo
        End Get
        Set(ByVal value As eACuentaSaldo)
            _ACuentaSaldo = value
        End Set
    End Property
    Public Property Flag_Omitir_Retencion As String
        Get
            Return _Flag_Omitir_Retencion
        End Get
        Set(ByVal value As String)
            _Flag_Omitir_Retencion = value
        End Set
    End Property
    Public Property Flag_Mostrar_Check As Boolean
        Get
            Return _Flag_Mostrar_Check
        End Get
        Set(ByVal value As Boolean)
            _Flag_Mostrar_Check = value
        End Set
    End Property
    Public Property Flag_CxC As Boolean
        Get
            Return _Flag_CxC
        End Get
        Set(ByVal value As Boolean)
            _Flag_CxC = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Runs Inicio once when the form loads, so any property set after Show has no effect on the
    ''' editors.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" tells the caller the dialog was cancelled, so Importe still holds the value the
        ' caller passed in.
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
    Sub Inicio()
        Try

            ' The check editor is filled from Flag_Omitir_Retencion only when it is shown, and
            ' Grabar reads it back only under the same flag.
            If Flag_Mostrar_Check = True Then
                chOmitirRetencion.Visible = True
                chOmitirRetencion.EditValue = _Flag_Omitir_Retencion
            Else
                chOmitirRetencion.Visible = False
            End If
            ' Saldo modes read from Provision_BL with a filter on idprovision, and Movimiento
            ' modes read from Documento_Transaccion_BL with a filter on idtransaccion. The Boolean
            ' arguments differ only in which of the first two is set.
            If _ACuentaSaldo = eACuentaSaldo.MostrarSaldoDeudor Then
                TB = Provision_BL.Listar_Todos_Cabecera(0, 0, "a.idprovision='" & _IdRegistro & "'", False, True, False, True, False, Nothing)
            ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarSaldoAcreedor Then
                TB = Provision_BL.Listar_Todos_Cabecera(0, 0, "a.idprovision='" & _IdRegistro & "'", True, False, False, True, False, Nothing)
            ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoVenta Then
                TB = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion='" & _IdRegistro & "'", Nothing, False, True, False, True, False)
            ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoCompra Then
                TB = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion='" & _IdRegistro & "'", Nothing, True, False, False, True, False)
            End If
            If TB.Rows.Count > 0 Then
                ' Only the first row is used; the caption and window title both read "doc mon".
                lbMarca.Caption = TB.Rows(0).Item("doc") & " " & TB.Rows(0).Item("mon")
                Me.Text = TB.Rows(0).Item("doc") & " " & TB.Rows(0).Item("mon")
                ' With Flag_CxC set, Saldo-deudor rows flagged as nota de credito or a rendir
                ' adelanto get the amount negated. For example, Importe 150 gives -150, while an
                ' unflagged row with Importe -150 gives 150. MostrarSaldoAcreedor has no branch
                ' here, so the editor keeps its default.
                If Flag_CxC = True Then

                    If _ACuentaSaldo = eACuentaSaldo.MostrarSaldoDeudor Then
                        If TB.Rows(0).Item("flag_notacredito") = "S" Or TB.Rows(0).Item("flag_arendir_adelanto") = "S" Then
                            txtImporteAcuenta.EditValue = _Importe * (-1)
                        Else
                            txtImporteAcuenta.EditValue = Math.Abs(_Importe)
                        End If

                    ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoVenta Then
                        txtImporteAcuenta.EditValue = _Importe
                    ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoCompra Then
                        txtImporteAcuenta.EditValue = _Importe
                    End If
                Else
                    If _ACuentaSaldo = eACuentaSaldo.MostrarSaldoDeudor Then
                        txtImporteAcuenta.EditValue = _Importe
                    ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarSaldoAcreedor Then
                        txtImporteAcuenta.EditValue = _Importe
                    Else
                        ' Without Flag_CxC, only MostrarMovimientoVenta applies the nota de
                        ' credito sign rule. MostrarMovimientoCompra leaves the amount editor
                        ' unset.
                        If _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoVenta Then
                            If TB.Rows(0).Item("flag_notacredito") = "S" Then
                                txtImporteAcuenta.EditValue = _Importe * (-1)
                            Else
                                txtImporteAcuenta.EditValue = Math.Abs(_Importe)
                            End If
                        End If
                    End If

                End If

                ' Currency code "02" selects the *_dolares balance columns, and any other code
                ' selects *_soles. Each mode reads its own column, such as saldo_total or
                ' saldo_fondo_garantia.
                If TB.Rows(0).Item("codigo_moneda") = "02" Then
                    If _ACuentaSaldo = eACuentaSaldo.MostrarSaldoDeudor Then
                        txtImporte.EditValue = TB.Rows(0).Item("saldo_total_dolares")
                    ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarSaldoAcreedor Then
                        txtImporte.EditValue = TB.Rows(0).Item("saldo_fondo_garantia_dolares")
                    Else
                        If _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoVenta Then
                            txtImporte.EditValue = TB.Rows(0).Item("importe_saldo_total_dolares")
                        ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoCompra Then
                            txtImporte.EditValue = TB.Rows(0).Item("importe_saldo_fondo_garantia_dolares")
                        End If

                    End If
                Else
                    If _ACuentaSaldo = eACuentaSaldo.MostrarSaldoDeudor Then
                        txtImporte.EditValue = TB.Rows(0).Item("saldo_total_soles")
                    ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarSaldoAcreedor Then
                        txtImporte.EditValue = TB.Rows(0).Item("saldo_fondo_garantia_soles")
                    Else
                        If _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoVenta Then
                            txtImporte.EditValue = TB.Rows(0).Item("importe_saldo_total_soles")
                        ElseIf _ACuentaSaldo = eACuentaSaldo.MostrarMovimientoCompra Then
                            txtImporte.EditValue = TB.Rows(0).Item("importe_saldo_fondo_garantia_soles")
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            ' Any failure while loading, such as a missing column, is shown as an alert and the
            ' form stays open with whatever was filled so far.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Moving focus off the amount editor and validating it directly first makes it commit the
    ''' typed text into EditValue before it is read.
    ''' </summary>
    Sub Grabar()
        chOmitirRetencion.Focus()
        txtImporteAcuenta.DoValidate()
        ' A zero amount blocks saving and returns focus to the editor. Any non-zero value,
        ' negative included, is accepted.
        If txtImporteAcuenta.EditValue = 0.0 Then

            AlertControl1.Show(Me, "Error", "Falta ingresar el Importe Acuenta", "error", My.Resources.problema)
            txtImporteAcuenta.Focus()
            Exit Sub

        Else
            ' The amount is written back into the Importe property so the caller can read it after
            ' the form closes.
            _Importe = txtImporteAcuenta.EditValue
            If Flag_Mostrar_Check = True Then
                _Flag_Omitir_Retencion = chOmitirRetencion.EditValue
            End If
            ' Tag "1" is the only signal that the caller should use the new Importe and flag
            ' values.
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub
End Class
