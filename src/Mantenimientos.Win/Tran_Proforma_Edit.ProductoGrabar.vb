' Builds and saves a purchase proforma from this form's grids. Producto adds items picked from
' registered requests into TB, and Bus_Proveedor adds suppliers from busGeneral into TB_Prov.
' Grabar validates both tables and the header fields, asks for confirmation, then calls
' Grabar_Proforma to copy everything into BE before passing BE to Compra_Proforma_BL. _Id_Registro
' decides whether a save inserts (0) or updates, and it also shapes how Grabar_Proforma builds the
' details, so it must be current before Grabar_Proforma runs.
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.Utils
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository

Partial Public Class Tran_Proforma_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs only while XtraTabPage1 is the selected page. It opens the request picker as a modal
    ''' dialog and imports its Filas only when the picker's Tag is "1".
    ''' </summary>
    Public Sub Producto()
        Select Case XtraTabControl1.SelectedTabPage Is XtraTabPage1
            Case True
                Dim FRM_item As New Tran_Solicitud_Registrado
                FRM_item.ShowDialog()
                Select Case FRM_item.Tag = "1"
                    Case True
                        Dim _row As DataRow
                        Dim xrows() As DataRow
                        For Each _row In FRM_item.Filas
                            ' Skips a picked row if TB already holds that product for the same
                            ' request, so importing the same request twice does not add duplicate
                            ' lines.
                            xrows = TB.Select("codigo_producto='" & _row("codigo_producto") & "' AND idsolicitud='" & _row("idsolicitud") & "'")
                            If xrows.Length = 0 Then
                                ' Only adds the row if part of the request is still open. For
                                ' example, with 10 requested, 4 already on proformas and 6
                                ' attended, 10 > 10 is false and the row is skipped.
                                If _row("cantidad_solicitada") > _row("cantidad_proforma") + _row("cantidad_atendida") Then
                                    Dim row As DataRow = TB.NewRow
                                    row("codigo_producto") = _row("codigo_producto")
                                    row("producto") = _row("producto")
                                    row("flag_inafecto") = _row("flag_inafecto")
                                    ' The proforma quantity starts at the full requested quantity,
                                    ' not the open remainder. cantidad_proforma_solicitud below
                                    ' starts at the same value.
                                    row("cantidad_proforma") = _row("cantidad_solicitada")
                                    row("codigo_compra") = _row("codigo_compra")
                                    row("idsolicitud") = _row("idsolicitud")
                                    row("documento") = _row("documento")
                                    row("marca") = _row("marca")
                                    row("codigo_unimed") = _row("codigo_unimed")
                                    row("obs_item") = _row("obs_item")
                                    row("idauditoria_solicitud") = _row("idauditoria")
                                    row("cantidad_atendida_solicitud") = 0.0
                                    row("cantidad_solicitada") = _row("cantidad_solicitada")
                                    row("cantidad_proforma_solicitud") = _row("cantidad_solicitada")
                                    row("partida") = _row("partida")
                                    TB.Rows.Add(row)
                                End If
                            End If
                        Next
                        ' Refreshes the grid and resizes its columns so the new TB rows appear.
                        GridView2.RefreshData()
                        GridView2.BestFitColumns()
                End Select
        End Select
    End Sub

    Public Sub Grabar()
        Try
            ' Commits any pending cell edit in the grid to TB, so a quantity typed but not yet
            ' committed is counted by the checks below.
            GridView2.UpdateCurrentRow()
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese los productos para realizar la Proforma.", "", My.Resources.problema)
                Exit Sub
            End If
            For Each _row As DataRow In TB.Rows
                ' The first line with a zero quantity stops the save. No alert is shown for the
                ' lines after it.
                If _row.Item("cantidad_proforma") = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Ingrese la Cantidad.", "", My.Resources.problema)
                    Exit Sub
                End If
            Next
            If TB_Prov.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese los proveedores para realizar la Proforma.", "", My.Resources.problema)
                Exit Sub
            End If

            If cboFormaPago.Codigo = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Forma de Pago.", "", My.Resources.problema)
                cboFormaPago.Focus()
                Exit Sub
            End If

            If txtTiempoEntrega.EditValue = "" Then
                AlertControl1.Show(Me, "Error", "Debe ingresar el tiempo de entrega.", "", My.Resources.problema)
                txtTiempoEntrega.Focus()
                Exit Sub
            End If

            Dim _Mensaje As New Mensaje_Confirmacion
            _Mensaje.Titulo = "Proforma"
            _Mensaje.Mensaje = "¿Desea Grabar la Proforma?"
            _Mensaje.ShowDialog()
            ' Tag "1" means the dialog was closed through its buttons. Respuesta True means the
            ' user confirmed.
            If _Mensaje.Tag = "1" Then
                If _Mensaje.Respuesta = True Then
                    ' Fills BE from the form and grids. Its Boolean result is not used here.
                    Grabar_Proforma()
                    ' An id of 0 means the proforma has not been stored yet, so it is inserted.
                    ' Otherwise the stored one is updated.
                    If _Id_Registro = 0 Then
                        Dim id As Integer = Compra_Proforma_BL.Nuevo(BE)
                        If id > 0 Then
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Proforma", "Ok", My.Resources.ok)
                            ' Storing the new id makes later saves from this form go through
                            ' Actualiza. It also makes Grabar_Proforma treat saved suppliers as
                            ' existing.
                            _Id_Registro = id
                            Me.Tag = "PROFORMA-" & _Id_Registro
                            Inicio()
                            XtraTabPage1.Focus()
                            XtraTabPage2.Focus()
                            ' Asks the parent screen to refresh after a successful insert. The
                            ' update branch does the same.
                            padre.actualizar()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo la Proforma", "error", My.Resources.problema)
                        End If
                    Else
                        If Compra_Proforma_BL.Actualiza(BE) = True Then
                            AlertControl1.Show(Me, "Proforma Actualizada", "Se actualizo la Proforma", "Ok", My.Resources.ok)
                            padre.actualizar()
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo la Proforma", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception from validation, building BE or the business layer ends here. The
            ' exception message is shown as the alert's detail text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when at least one supplier in TB_Prov had no saved record for this proforma and
    ''' so got new details built from TB.
    ''' </summary>
    Public Function Grabar_Proforma() As Boolean
        Dim _label As Boolean = False
        BE.IdProforma = _Id_Registro
        BE.IdAuditoria = IdAuditoria
        BE.Fecha = Me.deFecha.EditValue
        BE.Glosa = Me.txtComentario.EditValue
        BE.Luegar_entrega = Me.cboEntrega.Codigo
        BE.Deadline = Me.deDeadLine.EditValue
        BE.Codigo_forpag = Me.cboFormaPago.Codigo
        BE.Tiempo_entrega = Me.txtTiempoEntrega.EditValue
        'detalle
        Dim Dets As New List(Of Compra_Proforma_BE.DetalleBE)
        Dim det As Compra_Proforma_BE.DetalleBE
        For Each _row As DataRow In Me.TB.Rows
            det = New Compra_Proforma_BE.DetalleBE
            det.Codigo_Producto = _row("codigo_producto")
            det.Flag_InAfecto = _row("flag_inafecto")
            ' The quantity goes through a four-decimal "n4" format string before it is assigned to
            ' the detail.
            det.Cantidad_Proforma = Format(_row("cantidad_proforma"), "n4")
            det.IdSolicitud = _row("idsolicitud")
            det.Partida = IIf(IsDBNull(_row("partida")), "", _row("partida"))
            If _Id_Registro > 0 Then
                ' On an existing proforma, the request share is capped at the stored
                ' cantidad_proforma_solicitud. For example, proforma 12 against a stored 10 gives
                ' 10, and proforma 7 gives 7.
                det.Cantidad_Proforma_Solicitud = Format(IIf(_row("cantidad_proforma") > _row("cantidad_proforma_solicitud"), _row("cantidad_proforma_solicitud"), _row("cantidad_proforma")), "n4")
            Else
                ' On a new proforma, the cap is the requested quantity instead. For example,
                ' proforma 5 against 8 requested gives 5.
                det.Cantidad_Proforma_Solicitud = Format(IIf(_row("cantidad_proforma") > _row("cantidad_solicitada"), _row("cantidad_solicitada"), _row("cantidad_proforma")), "n4")
            End If
            det.IdAuditoria_Solicitud = _row("idauditoria_solicitud")
            Dets.Add(det)
        Next
        BE.Detalles = Dets

        'proveedor & detalle
        Dim Provs As New List(Of Compra_Proforma_BE.ProveedorBE)
        Dim prov As Compra_Proforma_BE.ProveedorBE
        For Each _rprov As DataRow In Me.TB_Prov.Rows
            Dim proveedorGuardado As New Compra_Proforma_BE.ProveedorBE
            ' Looks up this supplier under the current proforma id. Nothing means the supplier
            ' must be built fresh from TB.
            proveedorGuardado = Compra_Proforma_BL.Obtener_Proveedores(_Id_Registro, _rprov("idpersona"))

            Dim Dets_prov As New List(Of Compra_Proforma_BE.ProveedorBE.DetalleBE)
            Dim det_prov As Compra_Proforma_BE.ProveedorBE.DetalleBE
            If IsNothing(proveedorGuardado) Then
                _label = True
                prov = New Compra_Proforma_BE.ProveedorBE
                prov.IdPersona = _rprov("idpersona")
                Provs.Add(prov)

                ' Every TB row with a non-empty product code becomes a detail for the new
                ' supplier, sorted by code. These details carry no prices.
                Dim xrows() As DataRow = Me.TB.Select("codigo_producto<>''", "codigo_producto")
                For Each _row As DataRow In xrows
                    det_prov = New Compra_Proforma_BE.ProveedorBE.DetalleBE
                    det_prov.Codigo_Producto = _row("codigo_producto")
                    det_prov.Cantidad = Format(_row("cantidad_proforma"), "n4")
                    det_prov.Flag_InAfecto = _row("flag_inafecto")
                    det_prov.IdSolicitud = _row("idsolicitud")
                    det_prov.Partida = IIf(IsDBNull(_row("partida")), "", _row("partida"))
                    Dets_prov.Add(det_prov)
                Next
            Else
                ' When the proforma is new, a supplier returned by the lookup is left out of
                ' Provs, and the detail assignment at the end of this loop is skipped for it.
                If _Id_Registro = 0 Then Continue For
                prov = New Compra_Proforma_BE.ProveedorBE
                ' Reuses the stored supplier object, so its own saved fields are sent back
                ' unchanged. The object created on the line above is replaced.
                prov = proveedorGuardado
                Provs.Add(prov)

                Dim detallesGuardados As New DataTable
                ' Details for an existing supplier are reloaded from storage, with prices, taxes
                ' and dates, rather than rebuilt from TB. Edits to TB do not change these lines.
                detallesGuardados = Compra_Proforma_BL.Listar_Todos_Proveedores_Detalles(_Id_Registro, _rprov("idpersona"), False)
                For Each _row As DataRow In detallesGuardados.Rows
                    det_prov = New Compra_Proforma_BE.ProveedorBE.DetalleBE
                    det_prov.Codigo_Producto = _row("codigo_producto")
                    det_prov.Cantidad = Format(_row("cantidad"), "n4")
                    det_prov.Flag_InAfecto = _row("flag_inafecto")
                    det_prov.IdSolicitud = _row("idsolicitud")
                    det_prov.Partida = IIf(IsDBNull(_row("partida")), "", _row("partida"))
                    det_prov.Precio_Con_Impuesto = IIf(IsDBNull(_row("precio_con_impuesto")), 0, _row("precio_con_impuesto"))
                    det_prov.Precio_Sin_Impuesto = IIf(IsDBNull(_row("precio_sin_impuesto")), 0, _row("precio_sin_impuesto"))
                    det_prov.Porc_Impuesto = IIf(IsDBNull(_row("porc_impuesto")), 0, _row("porc_impuesto"))
                    det_prov.Porc_Descuento = IIf(IsDBNull(_row("porc_descuento")), 0, _row("porc_descuento"))
                    det_prov.Obs = IIf(IsDBNull(_row("obs")), "", _row("obs"))
                    ' A null delivery date becomes Nothing. Null numeric fields become 0 and null
                    ' text becomes "".
                    det_prov.Fecha_Entrega = IIf(IsDBNull(_row("fecha_entrega")), Nothing, _row("fecha_entrega"))
                    det_prov.Impuesto = IIf(IsDBNull(_row("impuesto")), 0, _row("impuesto"))
                    ' Overrides the flag set a few lines above, using "N" when the stored value is
                    ' null.
                    det_prov.Flag_InAfecto = IIf(IsDBNull(_row("flag_inafecto")), "N", _row("flag_inafecto"))
                    Dets_prov.Add(det_prov)
                Next
            End If
            ' Attaches the detail list built in either branch to the supplier already added to
            ' Provs.
            prov.Detalles = Dets_prov
        Next
        BE.Proveedores = Provs
        Return _label
    End Function


    ''' <summary>
    ''' Merges the supplier rows chosen in busGeneral into TB_Prov. Any idpersona already present is
    ''' skipped, so repeated searches do not duplicate suppliers.
    ''' </summary>
    Public Sub Bus_Proveedor()
        For Each _row As DataRow In Me.busGeneral.Tabla.Rows
            Dim xrows() As DataRow

            xrows = Me.TB_Prov.Select("idpersona='" & _row("idpersona") & "'")
            If xrows.Length = 0 Then
                Dim row As DataRow
                row = Me.TB_Prov.NewRow
                row("idpersona") = _row("idpersona")
                row("persona") = _row("persona")
                Me.TB_Prov.Rows.Add(row)
            End If
        Next
        ' Refreshes the suppliers grid and fits its columns to show the added rows.
        Me.gvProveedores.RefreshData()
        Me.gvProveedores.BestFitColumns()
    End Sub

End Class
