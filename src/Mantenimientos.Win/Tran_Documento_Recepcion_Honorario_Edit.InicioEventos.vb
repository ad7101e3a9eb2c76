' Drives the edit form for receiving a fee document (document, supplier, amount, retention) and
' reacts to user edits. Inicio runs first: it applies lookup filters and then either fills
' defaults for a new record (_Id_Registro = 0) or loads the stored header and uses its status
' flags and the user's permissions to decide which actions are shown. Changes to the emission
' date, amount or retention checkbox recompute the retention through Calcular_Cuarta_Categoria. On
' new records, the date also refreshes the exchange rate, and supplier or document changes call
' Observacion. Buttons only forward to the form's action methods.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic


Partial Public Class Tran_Documento_Recepcion_Honorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' On leaving the field, a non-empty series of up to three characters is zero-padded to three
    ''' digits, e.g. "7" becomes "007"; longer values such as "1234" are left as typed.
    ''' </summary>
    Private Sub txtSerieDocumento_Validated(sender As Object, e As EventArgs) Handles txtSerieDocumento.Validated
        If Not Len(CStr(txtSerieDocumento.EditValue)) > 3 Then
            If CStr(txtSerieDocumento.EditValue) <> "" Then
                txtSerieDocumento.Text = Format(CInt(txtSerieDocumento.EditValue), "000")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Comparing with OldEditValue skips events where the value did not really change. The
    ''' retention is always recomputed.
    ''' </summary>
    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        If deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then

            Calcular_Cuarta_Categoria()
            ' Only new records fetch an exchange rate for currency "02". An empty document code
            ' counts as Nothing in a VB string comparison, so the rate is also fetched when no
            ' document type is chosen yet.
            If _Id_Registro = 0 Then
                If busDocumento.Codigo = Nothing Then
                    Tipo_Cambio("02", CDate(deFechaEmision.EditValue))
                ElseIf busDocumento.Tabla.Rows(0).Item("flag_notacredito") <> "S" Then
                    Tipo_Cambio("02", CDate(deFechaEmision.EditValue))
                End If
            End If
        End If
    End Sub

    Private Sub busProveedor_Actualizado(ByVal Valor As String) Handles busProveedor.Actualizado
        ' Both conditions are always evaluated because And does not short-circuit. Stored records
        ' are never refreshed from here.
        If busProveedor.Codigo <> "" And _Id_Registro = 0 Then

            Observacion()
            Ultima_Compra()
        End If
    End Sub

    Private Sub txtSerieDocumento_EditValueChanged(sender As Object, e As EventArgs) Handles txtSerieDocumento.EditValueChanged
        If txtSerieDocumento.EditValue <> txtSerieDocumento.OldEditValue And _Id_Registro = 0 Then
            Observacion()
        End If
    End Sub

    Private Sub txtNumeroDocumento_EditValueChanged(sender As Object, e As EventArgs) Handles txtNumeroDocumento.EditValueChanged
        If txtNumeroDocumento.EditValue <> txtNumeroDocumento.OldEditValue And _Id_Registro = 0 Then
            Observacion()
        End If
    End Sub

    ''' <summary>
    ''' Same padding rule as the series, to seven digits: "45" becomes "0000045", while eight or
    ''' more characters are kept.
    ''' </summary>
    Private Sub txtNumeroDocumento_Validated(sender As Object, e As EventArgs) Handles txtNumeroDocumento.Validated
        If Not Len(CStr(txtNumeroDocumento.EditValue)) > 7 Then
            If CStr(txtNumeroDocumento.EditValue) <> "" Then
                txtNumeroDocumento.Text = Format(CInt(txtNumeroDocumento.EditValue), "0000000")
            End If
        End If

    End Sub

    Private Sub busDocumento_Actualizado(ByVal Valor As String) Handles busDocumento.Actualizado
        If busDocumento.Codigo <> "" Then
            If _Id_Registro = 0 Then
                Observacion()
            End If
        End If
    End Sub

    Private Sub chRetencion_CheckedChanged(sender As Object, e As EventArgs) Handles chRetencion.CheckedChanged
        Calcular_Cuarta_Categoria()
    End Sub

    Private Sub txtImporte_EditValueChanged(sender As Object, e As EventArgs) Handles txtImporte.EditValueChanged
        If txtImporte.EditValue <> txtImporte.OldEditValue Then
            Calcular_Cuarta_Categoria()
        End If
    End Sub

    ''' <summary>
    ''' The handlers below only forward clicks. Whether each button is visible or enabled is decided
    ''' in Valida_Usuario and Inicio.
    ''' </summary>
    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        Procesar()
    End Sub

    Private Sub btnRechazar_Click(sender As Object, e As EventArgs) Handles btnRechazar.Click
        Rechazar()
    End Sub

    Private Sub btnExtornar_Click(sender As Object, e As EventArgs) Handles btnExtornar.Click
        Extornar()
    End Sub

    Private Sub btnReEnviar_Click(sender As Object, e As EventArgs) Handles btnReEnviar.Click
        ReEnviar()
    End Sub

    Private Sub btnProveedor_Click(sender As Object, e As EventArgs) Handles btnProveedor.Click
        Proveedor()
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnVerAsiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub

    ''' <summary>
    ''' The year comes from the emission date, so the accounting plan is read for that fiscal year.
    ''' </summary>
    Private Sub buspartida_Actualizado(ByVal Valor As String) Handles busPartida.Actualizado
        Dim Obliga_CC As String
        If busPartida.Codigo <> "" Then
            Obliga_CC = Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busPartida.Codigo, CDate(deFechaEmision.EditValue).Year), CDate(deFechaEmision.EditValue).Year, "cc_obligatorio")
            ' If the partida's account requires a cost center, the selector is enabled. Otherwise
            ' it is disabled and both its code and its displayed text are cleared, so an earlier
            ' choice does not stay behind.
            If Obliga_CC = "S" Then
                busCentroCostos.Enabled = True
            Else
                busCentroCostos.Enabled = False
                busCentroCostos.Codigo = ""
                busCentroCostos.popTexto.EditValue = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the save button's visibility. A programming code always hides it. If there is none, the
    ''' resend flag checks the Grabar right on the annulled-document program. Otherwise a new record
    ''' checks the Nuevo right and an existing one checks Grabar on the pending program.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try

            If _Codigo_Programacion > 0 Then
                btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ElseIf Flag_Reenviar Then
                ' IIf yields 0 when access is granted and 1 when it is not, matching Always and
                ' Never in BarItemVisibility.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Editar_Documento_Recepcion_Anulado, eTipoAcceso.Grabar), 0, 1)
            Else
                If _Id_Registro = 0 Then
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Documento_Recepcion_Pendiente, eTipoAcceso.Nuevo), 0, 1)
                Else
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Documento_Recepcion_Pendiente, eTipoAcceso.Grabar), 0, 1)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Try
            ' Permissions are applied before any data loads. Buttons hidden here can still be
            ' shown later by the status checks below.
            Valida_Usuario()

            ' Suppliers are limited to rows with tipo_persona 2 that are flagged as natural
            ' persons, and documents to types flagged for fee receipts.
            busProveedor.Filtro = "a.tipo_persona=2 AND ISNULL(b.flag_pnatural,'N')='S'"
            busDocumento.Filtro = "ISNULL(flag_rph,'N')='S'"
            ' The subquery counts partidas whose parent is this one and requires zero, so only
            ' leaf expense partidas flagged for works can be chosen.
            busPartida.Filtro = "a.ingreso_egreso='E' AND a.flag_obra='S' AND (SELECT COUNT(partida_padre) FROM m_partidas WHERE partida_padre=a.partida)=0"


            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")

            Dim Codigos_split As String()
            ' A works-linked form locks the project to the configured idproyecto. Otherwise the
            ' project field is only shown when flag_requiere_proyecto is "S".
            If _Flag_Obra = True Then
                busProyecto.Enabled = False
                busProyecto.Codigo = ConfigurationManager.AppSettings("idproyecto")
            Else
                If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                    lbProyecto.Visible = True
                    busProyecto.Visible = True
                Else
                    lbProyecto.Visible = False
                    busProyecto.Visible = False
                End If
            End If
            ' New records start in currency "01", dated now.
            If _Id_Registro = 0 Then
                cbMoneda.EditValue = "01"
                deFechaEmision.EditValue = Now
                Me.Text = " Recepcion del Doc. Honorario"
                lbMarca.Caption = Me.Text
            Else
                BE = Documento_Recepcion_BL.Obtener_Cabecera(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                If BE.IdProyecto > 0 Then
                    busProyecto.Codigo = BE.IdProyecto
                End If

                idprovision = BE.IdProvision
                busDocumento.Codigo = BE.Codigo_Documento
                ' The stored document number is split on "-": "001-0000123" gives series "001" and
                ' number "0000123". A value without a dash goes entirely into the number field.
                Codigos_split = BE.Documento.Split("-"c)
                If Codigos_split.Length > 1 Then
                    txtSerieDocumento.EditValue = Codigos_split(0)
                    txtNumeroDocumento.EditValue = Codigos_split(1)
                Else
                    txtNumeroDocumento.EditValue = BE.Documento
                End If

                busProveedor.Codigo = BE.IdPersona
                deFechaEmision.EditValue = BE.Fecha_Emision
                busPartida.Codigo = BE.Partida
                busCentroCostos.Codigo = BE.Centro_Costo
                cbMoneda.EditValue = BE.Codigo_Moneda
                ' The amount shown is Valor_Venta_Soles for currency "01" and Valor_Venta_Dolares
                ' for any other code.
                If BE.Codigo_Moneda = "01" Then
                    txtImporte.EditValue = BE.Valor_Venta_Soles
                Else
                    txtImporte.EditValue = BE.Valor_Venta_Dolares
                End If

                txtTipoCambio.EditValue = BE.Tipo_Cambio
                chRetencion.EditValue = BE.Aplicar_Retencion
                txtPorcRetencion.EditValue = BE.Porc_Renta
                txtGlosa.EditValue = BE.Glosa

                Calcular_Cuarta_Categoria()


                ' Each set status flag is appended in a fixed order, e.g. " Recepcion del Doc.
                ' Honorario (# 15) - Programado - Procesado".
                Me.Text = " Recepcion del Doc. Honorario (# " & _Id_Registro & ")"
                If BE.Flag_Anulado = "S" Then
                    Me.Text = Me.Text & " - Anulado"
                End If
                If BE.Flag_Programado = "S" Then
                    Me.Text = Me.Text & " - Programado"
                End If
                If BE.Flag_Procesado = "S" Then
                    Me.Text = Me.Text & " - Procesado"
                End If
                If BE.Flag_Cancelado = "S" Then
                    Me.Text = Me.Text & " - Cancelado"
                End If
                If BE.Flag_Rechazado = "S" Then
                    Me.Text = Me.Text & " - Rechazado"
                End If
                lbMarca.Caption = Me.Text

                ' Any status flag locks saving. The resend branch further down is the only place
                ' that re-enables it.
                If BE.Flag_Anulado = "S" Or BE.Flag_Programado = "S" Or BE.Flag_Procesado = "S" Or BE.Flag_Cancelado = "S" Or BE.Flag_Rechazado = "S" Then
                    btnGrabar.Enabled = False
                End If

                ' With a programming code, a scheduled document that is not finished in any way
                ' offers Procesar and Rechazar, each gated by its own permission.
                If _Codigo_Programacion > 0 And BE.Flag_Programado = "S" And BE.Flag_Anulado <> "S" And BE.Flag_Procesado <> "S" And BE.Flag_Cancelado <> "S" And BE.Flag_Rechazado <> "S" Then
                    btnProcesar.Visible = IIf(UsuarioBL.EsAccesible(ePrograma.Documento_Recepcion_Programado, eTipoAcceso.Procesar), True, False)
                    btnRechazar.Visible = IIf(UsuarioBL.EsAccesible(ePrograma.Documento_Recepcion_Programado, eTipoAcceso.Rechazar), True, False)
                ElseIf _Codigo_Programacion > 0 And BE.Flag_Programado = "S" And BE.Flag_Anulado <> "S" And BE.Flag_Procesado = "S" And BE.Flag_Cancelado <> "S" And BE.Flag_Rechazado <> "S" Then
                    ' A processed document whose provision has no movements shows that provision's
                    ' accounting period. Min and max are the same year, so the year cannot be
                    ' changed.
                    If idprovision > 0 And Provision_BL.Listar_Todos_Movimientos(idprovision).Rows.Count = 0 Then
                        BE_Prov = Provision_BL.Obtener_Cabecera(idprovision)
                        cbMes.Properties.DataSource = [Enum].GetValues(GetType(Definiciones.eMeses))
                        spAnio.Properties.MinValue = BE_Prov.Anio_Contable
                        spAnio.Properties.MaxValue = BE_Prov.Anio_Contable
                        spAnio.EditValue = BE_Prov.Anio_Contable
                        cbMes.EditValue = CType(BE_Prov.Mes_Contable, Definiciones.eMeses)
                        lbPeriodo.Visible = True
                        cbMes.Visible = True
                        spAnio.Visible = True
                        IdVoucher = BE_Prov.IdVoucher
                        btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Ver_Voucher, eTipoAcceso.Grabar), 0, 1)
                        btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Documento_Recepcion_Programado, eTipoAcceso.Imprimir), 0, 1)
                        If BE_Prov.IdProvision > 0 And BE_Prov.Anulado <> "S" And BE_Prov.Cancelado <> "S" Then
                            ' Extornar is offered only for a provision that is neither annulled
                            ' nor cancelled, and only when the period is not closed for the
                            ' configured honorario book.
                            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CInt(spAnio.EditValue), CInt(cbMes.EditValue), ConfigurationManager.AppSettings("codigo_libro_honorario")) <> "S" Then
                                btnExtornar.Visible = IIf(UsuarioBL.EsAccesible(ePrograma.Documento_Recepcion_Programado, eTipoAcceso.Extornar), True, False)
                            End If
                        End If
                    End If
                End If

                ' A scheduled document that was rejected, but not annulled, processed or
                ' cancelled, becomes editable again in resend mode and can show ReEnviar.
                If _Flag_Reenviar And BE.Flag_Programado = "S" And BE.Flag_Anulado <> "S" And BE.Flag_Procesado <> "S" And BE.Flag_Cancelado <> "S" And BE.Flag_Rechazado = "S" Then
                    btnGrabar.Enabled = True
                    btnReEnviar.Visible = IIf(UsuarioBL.EsAccesible(ePrograma.Editar_Documento_Recepcion_Anulado, eTipoAcceso.ReEnviar), True, False)
                End If

            End If

            ' Runs for both new and stored records, so the retention fields always match the
            ' values loaded above.
            Calcular_Cuarta_Categoria()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            ' Uses the selling rate for the given currency and date. If the lookup fails, only an
            ' alert is shown and the previous rate stays in the field.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Observacion()

    End Sub

End Class
