' Prepares and validates the header of an internal stock movement edited in this form.
' Grabar_Requerimiento fills BE_Req with the linked requirement's id and audit id, plus one detail
' for each grid row in TB whose product code appears in that requirement. Each detail's attended
' quantity is capped at what is still allowed. Validar_Cabecera runs every header check in turn
' without stopping early and shows an alert for each failure. Both methods read shared form state:
' TB, BE, BE_Req, TB_Req and the header controls.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar_Requerimiento()
        Dim Detalles As List(Of TelviZo.BusinessEntities.Requerimiento_Kardex_BE.DetalleBE)
        Dim oDetalle As TelviZo.BusinessEntities.Requerimiento_Kardex_BE.DetalleBE
        Dim FilasI As DataRow()

        ' When the form has no requirement id, it is taken from the first grid row with
        ' idrequerimiento>0. That requirement's details are then loaded into TB_Req, which the
        ' loop below reads, and its audit id is taken from their first row.
        If _IdRequerimiento = 0 Then
            FilasI = TB.Select("idrequerimiento>0")
            If FilasI.Length > 0 Then
                BE_Req.IdRequerimiento = FilasI(0)("idrequerimiento")
                TB_Req = TelviZo.BusinessLogic.Requerimiento_Kardex_BL.Listar_Todos_Detalles(FilasI(0)("idrequerimiento"))
                BE_Req.IdAuditoria = TB_Req.Rows(0)("idauditoria")
            Else
                BE_Req.IdRequerimiento = 0
                BE_Req.IdAuditoria = 0
            End If
        Else
            BE_Req.IdRequerimiento = _IdRequerimiento
            BE_Req.IdAuditoria = IdAuditoria_Requerimiento
        End If

        Detalles = New List(Of TelviZo.BusinessEntities.Requerimiento_Kardex_BE.DetalleBE)

        For Each fila As DataRow In TB.Rows

            ' With no requirement id the loop adds nothing, so BE_Req.Detalles ends up empty.
            ' Otherwise each row is matched to requirement details by product code, with single
            ' quotes doubled so the Select filter stays valid. Rows with no match are skipped.
            If BE_Req.IdRequerimiento > 0 Then
                ' Recupero la fila
                Dim FilaReq() As DataRow = TB_Req.Select("codigo_producto='" & Replace(fila("codigo_producto").ToString(), "'", "''") & "'")

                ' Si detecte que existe la fila la proceso
                If FilaReq.Length > 0 Then

                    ' Proceso la fila
                    oDetalle = New TelviZo.BusinessEntities.Requerimiento_Kardex_BE.DetalleBE()
                    oDetalle.Codigo_Producto = fila("codigo_producto")
                    ' When editing an existing record, the attended quantity is the smaller of the
                    ' row's cantidad and its cantidad_atendida_requerimiento column.
                    If _IdRegistro > 0 Then
                        oDetalle.Cantidad_Atendida = Format(IIf(fila("cantidad") > fila("cantidad_atendida_requerimiento"), fila("cantidad_atendida_requerimiento"), fila("cantidad")), "n4")
                    Else
                        ' For a new record, the cap is the requirement's pending amount, cantidad
                        ' minus cantidad_atendida. For example, a requirement of 10 with 7
                        ' attended leaves 3, so a row asking for 5 records 3. Format "n4" turns
                        ' the number into text with four decimals.
                        oDetalle.Cantidad_Atendida = Format(IIf(fila("cantidad") > (FilaReq(0)("cantidad") - FilaReq(0)("cantidad_atendida")), (FilaReq(0)("cantidad") - FilaReq(0)("cantidad_atendida")), fila("cantidad")), "n4")
                    End If
                    Detalles.Add(oDetalle)
                End If
            End If
        Next

        BE_Req.Detalles = Detalles
    End Sub

    ''' <summary>
    ''' Returns True when at least one check failed and False when every check passed.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean

        ' No check returns early. Each failure shows its own alert and most move focus, so the
        ' last failing control ends up focused.
        Dim resultado As Boolean = False

        'Almacen
        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacén", "", My.Resources.problema)
            cbAlmacen.Focus()
            resultado = True
        End If

        'Tipo de Cambio
        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Tipo de Cambio", "", My.Resources.problema)
            txtTipoCambio.Focus()
            resultado = True
        End If

        'Movimiento
        If cbMovimiento.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Movimiento", "", My.Resources.problema)
            cbMovimiento.Focus()
            resultado = True
        End If

        'Moneda
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Moneda", "", My.Resources.problema)
            cbMoneda.Focus()
            resultado = True
        End If

        ' Under KDX_TODOENUNO there is no extra check. Under KDX_FULL a seller is required, but
        ' only when IdOrdenDistribucion is set.
        If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.KDX_TODOENUNO Then

        ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.KDX_FULL Then
            If cboGeneral.Codigo = Nothing And IdOrdenDistribucion <> 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe elegir un vendedor", "", My.Resources.problema)
                cboGeneral.Focus()
                resultado = True
            End If
        End If

        'Si el movimiento tiene configurado movimiento inverso 
        If TipoMovimientoInverso > 0 Then
            ' When the movement type uses an inverse movement, the selected movement row must have
            ' idmovimiento_inverso filled in.
            If IsDBNull(cbMovimiento.GetColumnValue("idmovimiento_inverso")) = True Then
                AlertControl1.Show(Me, "Denegado", "Debe configurar el movimiento inverso para este proceso.", "", My.Resources.problema)
                resultado = True
            End If
        End If

        ' Inverse type 1 requires a destination warehouse. Val yields 0 for an empty or
        ' non-numeric value, so either counts as missing. Type 2 adds no check.
        If flagMovInverso = True Then
            'Si el movimiento inverso tiene almacén destino.
            Select Case TipoMovimientoInverso
                Case 1 : If Val(cboAlmacenDestino.EditValue) = 0 Then
                        AlertControl1.Show(Me, "Denegado", "Debe elegir el almacén de destino.", "", My.Resources.problema)
                        cboAlmacenDestino.Focus()
                        resultado = True
                    End If
                Case 2
            End Select
        End If

        If cboUsuarioReferencia.Visible = True Then
            If cboUsuarioReferencia.Codigo = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Usuario de referencia.", "", My.Resources.problema)
                cboUsuarioReferencia.Focus()
                resultado = True
            End If
        End If

        ' This check also rejects empty display text, so an empty movement can raise a second
        ' alert besides the earlier Movimiento check.
        If cbMovimiento.EditValue = Nothing Or cbMovimiento.Text = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Tipo de Movimiento.", "", My.Resources.problema)
            cbMovimiento.Focus()
            resultado = True
        End If

        If cboAlmacenDestino.Visible = True Then
            If cboAlmacenDestino.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Almacén de Destino.", "", My.Resources.problema)
                cboAlmacenDestino.Focus()
                resultado = True
            End If
        End If

        ' A missing FLAG_AUTOMATICO is treated as "N", and only "S" blocks the document.
        Dim flag_Automatico As String = IIf(IsDBNull(cbMovimiento.GetColumnValue("FLAG_AUTOMATICO")) = True, "N", cbMovimiento.GetColumnValue("FLAG_AUTOMATICO"))
        If flag_Automatico = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento con Movimiento Automatico", "", My.Resources.problema)
            cbMovimiento.Focus()
            resultado = True
        End If

        ' A document with an origin kardex is blocked for every user.
        If BE.Idkardex_origen > 0 Then
            AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento vinculado", "", My.Resources.problema)
            cbMovimiento.Focus()
            resultado = True
        End If

        ' A document with a destination kardex is blocked unless the usuario_id app setting equals
        ' one of the four listed values.
        If BE.Idkardex_destino > 0 And System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "USUARIO_A" And System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "USUARIO_B" And System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "USUARIO_C" And System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "USUARIO_D" Then
            AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento vinculado", "", My.Resources.problema)
            cbMovimiento.Focus()
            resultado = True
        End If

        ' When product codes are being converted, every row's conversion code must exist. A null
        ' code is checked as an empty string, and each missing code raises its own alert.
        If FlagCambioCodigo = True Then
            For Each fila As DataRow In TB.Rows
                If Not TelviZo.BusinessLogic.Producto_BL.validarCodigoExiste(IIf(IsDBNull(fila("codigo_producto_conversion")), "", fila("codigo_producto_conversion"))) Then
                    AlertControl1.Show(Me, "Denegado", "El código destino " & IIf(IsDBNull(fila("codigo_producto_conversion")), "", fila("codigo_producto_conversion")) & " no existe, verifique nuevamente.", "", My.Resources.problema)
                    resultado = True
                End If
            Next
        End If

        Return resultado

    End Function

End Class
