' Builds the purchase-order and requisition detail entities that go with a kardex save, and
' validates the kardex header. Grabar_Orden_Compra and Grabar_Requerimiento follow the same path.
' Each picks the linked document id, taken from the form's own id when editing or else from the
' first grid row that carries one. It then turns each grid row whose product also appears in that
' document's detail table into a detail entity holding the quantity to mark as attended. Both read
' the shared grid table TB and write into BE_OC/TB_OC or BE_Req/TB_Req. Validar_Cabecera returns
' True when any rule failed, so callers should save only on False.
Imports TelviZo.BusinessEntities

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar_Orden_Compra()

        ' With _IdOrden at 0 the order id comes from the first grid row whose idorden is positive,
        ' and TB_OC is reloaded only in that branch; the update branch matches against whatever
        ' TB_OC already holds.
        If _IdOrden = 0 Then
            Dim TEMP() As DataRow = TB.Select("idorden>0")
            If TEMP.Length > 0 Then
                BE_OC.IdOrden = TEMP(0)("idorden")
                TB_OC = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles(TEMP(0)("idorden"))
            Else
                ' No row links an order, so IdOrden 0 makes the loop below skip every row and
                ' Detalles ends up empty.
                BE_OC.IdOrden = 0
                BE_OC.IdAuditoria = 0
            End If
        Else
            'actualiza
            BE_OC.IdOrden = _IdOrden
            BE_OC.IdAuditoria = IdAuditoria_Orden
        End If

        Dim Lista_Det_OC As New List(Of Compra_Orden_BE.DetalleBE)
        For Each FILA As DataRow In TB.Rows

            If BE_OC.IdOrden > 0 Then
                ' Only products found in the order's detail produce an entity; if a code appears
                ' more than once there, the first match supplies the balance.
                Dim TEMP() As DataRow = TB_OC.Select("codigo_producto='" & FILA("codigo_producto") & "'")
                If TEMP.Length > 0 Then
                    Dim BE_DET_OC As New Compra_Orden_BE.DetalleBE
                    BE_DET_OC.Codigo_Producto = FILA("codigo_producto")
                    ' A positive _IdRegistro means an existing kardex, so the attended amount is
                    ' capped by the row's own cantidad_atendida_orden_compra instead of the
                    ' order's pending balance.
                    If _IdRegistro > 0 Then
                        BE_DET_OC.Cantidad_Atendida = Format(IIf((FILA("cantidad") > FILA("cantidad_atendida_orden_compra")), FILA("cantidad_atendida_orden_compra"), FILA("cantidad")), "n4")
                    Else
                        ' Takes the smaller of the row quantity and the order line's pending
                        ' balance, then formats it with "n4". Example: an order line of 10 with 6
                        ' attended leaves 4 pending, so a row of 5 yields 4 and a row of 3 yields
                        ' 3.
                        BE_DET_OC.Cantidad_Atendida = Format(IIf(FILA("cantidad") > TEMP(0)("cantidad") - TEMP(0)("cantidad_atendida"), TEMP(0)("cantidad") - TEMP(0)("cantidad_atendida"), FILA("cantidad")), "n4")
                    End If
                    Lista_Det_OC.Add(BE_DET_OC)
                End If
            End If

        Next
        BE_OC.Detalles = Lista_Det_OC

    End Sub
    ''' <summary>
    ''' Mirrors Grabar_Orden_Compra for the requisition linked to the kardex, using the
    ''' cantidad_atendida_requerimiento column when editing.
    ''' </summary>
    Public Sub Grabar_Requerimiento()

        If _IdRequerimiento = 0 Then
            Dim TEMP() As DataRow = TB.Select("idrequerimiento>0")
            If TEMP.Length > 0 Then
                BE_Req.IdRequerimiento = TEMP(0)("idrequerimiento")
                TB_Req = TelviZo.BusinessLogic.Requerimiento_Kardex_BL.Listar_Todos_Detalles(TEMP(0)("idrequerimiento"))
                ' Unlike the order path, the audit id is read from the first detail row, so the
                ' loaded requisition must have at least one detail line.
                BE_Req.IdAuditoria = TB_Req.Rows(0)("idauditoria")
            Else
                BE_Req.IdRequerimiento = 0
                BE_Req.IdAuditoria = 0
            End If
        Else
            'actualiza
            BE_Req.IdRequerimiento = _IdRequerimiento
            BE_Req.IdAuditoria = IdAuditoria_Requerimiento
        End If

        Dim Lista_Det_REQ As New List(Of Requerimiento_Kardex_BE.DetalleBE)
        For Each FILA As DataRow In TB.Rows

            If BE_Req.IdRequerimiento > 0 Then
                Dim TEMP() As DataRow = TB_Req.Select("codigo_producto='" & FILA("codigo_producto") & "'")
                If TEMP.Length > 0 Then
                    Dim BE_DET_REQ As New Requerimiento_Kardex_BE.DetalleBE
                    BE_DET_REQ.Codigo_Producto = FILA("codigo_producto")
                    If _IdRegistro > 0 Then
                        BE_DET_REQ.Cantidad_Atendida = Format(IIf(FILA("cantidad") > FILA("cantidad_atendida_requerimiento"), FILA("cantidad_atendida_requerimiento"), FILA("cantidad")), "n4")
                    Else
                        ' Same clamp as the order path: the row quantity, capped at the
                        ' requisition line's quantity minus its attended quantity.
                        BE_DET_REQ.Cantidad_Atendida = Format(IIf(FILA("cantidad") > TEMP(0)("cantidad") - TEMP(0)("cantidad_atendida"), TEMP(0)("cantidad") - TEMP(0)("cantidad_atendida"), FILA("cantidad")), "n4")
                    End If
                    Lista_Det_REQ.Add(BE_DET_REQ)
                End If
            End If

        Next
        BE_Req.Detalles = Lista_Det_REQ

    End Sub

    ''' <summary>
    ''' Valida las propiedades de la cabecera del kardex
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean

        ' flag becomes True on any failure. Checks do not stop at the first failure, so several
        ' alerts can appear and focus ends on the last failing control.
        Dim flag As Boolean = False

        If cbAlmacen.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacén", "", My.Resources.problema)
            cbAlmacen.Focus()
            flag = True
        End If
        If txtTipoCambio.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Denegado", "Falta ingresar el Tipo de Cambio", "", My.Resources.problema)
            txtTipoCambio.Focus()
            flag = True
        End If
        If cbMovimiento.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Denegado", "Falta elegir el Movimiento", "", My.Resources.problema)
            cbMovimiento.Focus()
            flag = True
        End If
        If cbMoneda.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Denegado", "Falta elegir la Moneda", "", My.Resources.problema)
            cbMoneda.Focus()
            flag = True
        End If
        If busAuxiliar.Visible Then
            If busAuxiliar.Codigo = Nothing Then
                Me.AlertControl1.Show(Me, "Denegado", "Falta elegir la Persona", "", My.Resources.problema)
                busAuxiliar.Focus()
                flag = True
            End If
        End If

        ' The ENTERPRISE credential adds no check here. Under TELVIZO, a seller is required only
        ' when IdOrdenDistribucion is nonzero.
        If General.CredencialSistema = General.eCredencial.ENTERPRISE Then

        Else

            If General.CredencialSistema = General.eCredencial.TELVIZO Then
                If cboGeneral.Codigo = Nothing And IdOrdenDistribucion <> 0 Then
                    Me.AlertControl1.Show(Me, "Denegado", "Debe elegir un vendedor", "", My.Resources.problema)
                    cboGeneral.Focus()
                    flag = True
                End If
            End If

        End If


        ' A positive TipoMovimientoInverso requires the selected movement to have
        ' idmovimiento_inverso configured.
        If TipoMovimientoInverso > 0 Then 'movimiento
            If IsDBNull(cbMovimiento.GetColumnValue("idmovimiento_inverso")) Then
                Me.AlertControl1.Show(Me, "Denegado", "Debe configurar el movimiento inverso para este proceso.", "", My.Resources.problema)
                flag = True
            End If
        End If

        ' With flagMovInverso set, type 1 (outgoing) needs a destination warehouse whose code Val
        ' reads as nonzero. Type 2 adds no check.
        If flagMovInverso Then 'movimiento
            Select Case TipoMovimientoInverso
                Case 1 'salidas

                    If Val(cboAlmacenDestino.Codigo) = 0 Then
                        Me.AlertControl1.Show(Me, "Denegado", "Debe elegir el almacén de destino.", "", My.Resources.problema)
                        cboAlmacenDestino.Focus()
                        flag = True
                    End If
                Case 2 'ingresos


            End Select
        End If


        If cboUsuarioReferencia.Visible Then
            If cboUsuarioReferencia.Codigo = Nothing Then
                Me.AlertControl1.Show(Me, "Denegado", "Debe ingresar un Usuario de referencia.", "", My.Resources.problema)
                cboUsuarioReferencia.Focus()
                flag = True
            End If
        End If
        ' Also rejects a movement whose displayed text is empty while EditValue is set. When
        ' EditValue is Nothing, this alert adds to the one raised earlier.
        If cbMovimiento.EditValue = Nothing Or cbMovimiento.Text = "" Then
            Me.AlertControl1.Show(Me, "Denegado", "Debe ingresar un Tipo de Movimiento.", "", My.Resources.problema)
            cbMovimiento.Focus()
            flag = True
        End If
        If cboAlmacenDestino.Visible Then
            If cboAlmacenDestino.Codigo = Nothing Then
                Me.AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Almacén de Destino.", "", My.Resources.problema)
                cboAlmacenDestino.Focus()
                flag = True
            End If
        End If

        ' A DBNull FLAG_AUTOMATICO counts as "N", so only an explicit "S" blocks the save.
        If IIf(IsDBNull(cbMovimiento.GetColumnValue("FLAG_AUTOMATICO")), "N", cbMovimiento.GetColumnValue("FLAG_AUTOMATICO")) = "S" Then
            Me.AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento con Movimiento Automatico", "", My.Resources.problema)
            cbMovimiento.Focus()
            flag = True
        End If

        ' A kardex generated from another one (positive Idkardex_origen) is blocked for every
        ' user.
        If BE.Idkardex_origen > 0 Then
            Me.AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento vinculado", "", My.Resources.problema)
            cbMovimiento.Focus()
            flag = True
        End If


        ' A kardex that feeds a destination document is blocked unless the configured usuario_id
        ' matches one of four exempt values.
        If BE.Idkardex_destino > 0 And System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "JPEREZ" And System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "Z" _
            And System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "MLOPEZ" And System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "DRAMOS" Then
            Me.AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento vinculado", "", My.Resources.problema)
            cbMovimiento.Focus()
            flag = True
        End If

        ' When FlagCambioCodigo is set, each row's conversion target must exist. A DBNull code is
        ' checked as an empty string, and each failing row raises its own alert.
        If FlagCambioCodigo Then
            For Each FILA As DataRow In TB.Rows
                If Not TelviZo.BusinessLogic.Producto_BL.validarCodigoExiste(IIf(IsDBNull(FILA("codigo_producto_conversion")), "", FILA("codigo_producto_conversion"))) Then
                    Me.AlertControl1.Show(Me, "Denegado", "El código destino " & IIf(IsDBNull(FILA("codigo_producto_conversion")), "", FILA("codigo_producto_conversion")) & " no existe, verifique nuevamente.", "", My.Resources.problema)
                    flag = True
                End If
            Next
        End If

        Return flag

    End Function

End Class
