' Saves an internal warehouse movement from this form and supports loading a header into it and
' marking a record as received. Grabar checks the header, privileges, voucher state and rows, then
' asks for confirmation. Depending on whether _IdRegistro is zero, it either inserts the record
' through Kardex_BL.Nuevo or updates it through Kardex_BL.Actualiza. After a successful save it
' recalculates the kardex through actualizaKardex, may publish queued details, and requests the
' accounting voucher. validaStock runs before any save whose code is not "007" and blocks the save
' by returning True. All methods share the form's state: _IdRegistro, _Codigo_Documento, the rows
' of TB and BE.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports RabbitMQ

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar()
        Try
            ' Focus is moved off the grid before and after committing the current row, so pending
            ' cell edits are in TB before any row is checked.
            txtObs.Focus()
            GridView1.UpdateCurrentRow()

            txtObs.Focus()

            ' The two checks have opposite meanings: Validar_Cabecera returns True on failure,
            ' while ValidaPrivilegios returns True on success.
            If Validar_Cabecera() Then Exit Sub
            If Not ValidaPrivilegios() Then Exit Sub

            'en el caso del boleo no hay opcion a cambios cuando se ha generado voucher a;adido para manejar correcto

            If BE.idvoucher > 0 Then
                ' A positive idvoucher blocks both new saves and updates, and this check runs
                ' before any row is examined.
                AlertControl1.Show(Me, "Denegado", "No se deben modificar documentos de almacén con voucher contable.", "", My.Resources.problema)
                Exit Sub
            End If
            ' An empty row set stops here, so the loops below and actualizaKardex always see at
            ' least one row.
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese los productos", "", My.Resources.problema)
                Exit Sub
            End If

            'cuando entrada debe estar costeado los costos
            If _Codigo_Documento = "007" Then
                ' For code "007", every row is checked unless the credential is 111. A zero
                ' quantity is rejected only when the movement's flag_cero is "N". A row whose two
                ' cost columns are both zero is rejected only when flag_requiere_costo is "S". For
                ' example, a row with cantidad 5, both costs 0 and flag "S" is denied, and the
                ' alert names its product code.
                If General.CredencialSistema <> 111 Then
                    For Each dr As DataRow In TB.Rows
                        If dr("cantidad") = 0 And cbMovimiento.GetColumnValue("flag_cero") = "N" Then
                            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Cantidad.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        If dr("costo_movimiento") = 0 And dr("costo_movimientod") = 0 Then
                            If cbMovimiento.GetColumnValue("flag_requiere_costo") = "S" Then

                                AlertControl1.Show(Me, "Denegado", "Debe ingrese el Costo Total para el código " & dr("codigo_producto") & ".", "", My.Resources.problema)
                                Exit Sub

                            End If
                        End If
                    Next
                End If
            Else
                ' For other codes only the quantity is checked, and more strictly: a negative
                ' quantity also fails, whereas code "007" rejects only exactly zero. flag_cero is
                ' read once here, outside the loop.
                If General.CredencialSistema <> 111 Then


                    If cbMovimiento.GetColumnValue("flag_cero") = "N" Then
                        For Each dr As DataRow In TB.Rows
                            If dr("cantidad") <= 0 Then
                                AlertControl1.Show(Me, "Denegado", "Ingrese la Cantidad", "", My.Resources.problema)
                                Exit Sub
                            End If
                        Next
                    End If

                End If
            End If

            ' The dialog text depends on the code, and "035" and "040" share the same text. Any
            ' other code leaves the title and message unset.
            Dim msg As New Mensaje_Confirmacion
            Dim grabado As Boolean = False
            If _Codigo_Documento = "007" Then
                msg.Titulo = "Parte de Entrada"
                msg.Mensaje = "¿Desea Grabar el Parte de Entrada?"
            ElseIf _Codigo_Documento = "008" Then
                msg.Titulo = "Parte de Salida"
                msg.Mensaje = "¿Desea Grabar el Parte de Salida?"
            ElseIf _Codigo_Documento = "005" Then
                msg.Titulo = "Guía de Remisión"
                msg.Mensaje = "¿Desea Grabar la Guía de Remisión?"
            ElseIf _Codigo_Documento = "040" Then
                msg.Titulo = "Guía de Ingreso"
                msg.Mensaje = "¿Desea Grabar la Guía de Ingreso?"
            ElseIf _Codigo_Documento = "035" Then
                msg.Titulo = "Guía de Ingreso"
                msg.Mensaje = "¿Desea Grabar la Guía de Ingreso?"
            End If
            msg.ShowDialog()
            ' Saving continues only when the dialog's Tag is "1" and Respuesta is True. Otherwise
            ' grabado stays False and no voucher is generated at the end.
            If msg.Tag = "1" Then
                If msg.Respuesta Then

                    If Codigo_Documento <> "007" Then

                        ' validaStock returns True when some row exceeds stock, and in that case
                        ' nothing is saved.
                        If validaStock() Then
                            Exit Sub
                        End If

                    End If


                    ' Grabar_Parte, and voucher when flag_asiento_consumo is "S", run before the
                    ' persistence call below, which receives BE, BEMovInverso, BEVou and BE_Req.
                    Grabar_Parte()

                    If cbMovimiento.GetColumnValue("flag_asiento_consumo") = "S" Then
                        voucher()
                    End If

                    ' A zero _IdRegistro takes the insert path through Nuevo; any other value
                    ' takes the Actualiza path.
                    If _IdRegistro = 0 Then


                        ' The same EnviarColaMQ instance is passed to Nuevo and reused below for
                        ' sendQueue.
                        Dim ConexionMQ As New EnviarColaMQ

                        Dim IdResultado As Integer = Kardex_BL.Nuevo(BE, BEMovInverso, BEVou, BE_Req, ConexionMQ)

                        ' Only a result above zero counts as success, and that value later becomes
                        ' _IdRegistro.
                        If IdResultado > 0 Then
                            grabado = True

                            actualizaKardex()

                            'Mensajes al cliente

                            If General.ListaDetMQ_Valor = True And General.ListaDetMQ.Count > 0 And BE.IdAlmacen = 196 Then

                                ' Details are sent only when ListaDetMQ_Valor is True, the list is
                                ' non-empty and the warehouse id is 196. The list is cleared
                                ' afterwards so the same entries are not sent again on the next
                                ' save.
                                ConexionMQ.sendQueue("cruce_saldos_up" & General.PrefijoColas,
                                                        General.ListaDetMQ,
                                                        "",
                                                        General.ConexionMQ,
                                                        General.ConexionMQSQLCompact,
                                                        Definiciones.Maquina)

                                General.ListaDetMQ.Clear()

                            End If

                            ' The distribution notice appears only for credential 111 with a
                            ' nonzero IdOrdenDistribucion, and it shows cboGeneral.Codigo.
                            If General.CredencialSistema = 111 Then


                                If IdOrdenDistribucion <> 0 Then

                                    AlertControl1.Show(Me, "Exito", "Se actualizo la OD : " & cboGeneral.Codigo, "", My.Resources.ok)

                                End If
                            End If


                            ' _IdRegistro must be set here, before Tag and the final voucher call
                            ' read it.
                            _IdRegistro = IdResultado

                            ' A pending _IdOrden or _IdRequerimiento decides the message before
                            ' the document code does, and it is reset with Nothing so the next
                            ' save does not reuse it. Tag stores the kind and the new id, for
                            ' example "PARTE-ENTRADA-1532" for id 1532.
                            If _IdOrden > 0 Then
                                AlertControl1.Show(Me, "Nuevo Parte de Entrada", "Se grabo el Parte de Entrada", "Ok", My.Resources.ok)

                                _IdOrden = Nothing
                                Tag = "PARTE-ENTRADA-" & _IdRegistro

                            ElseIf _IdRequerimiento > 0 Then
                                AlertControl1.Show(Me, "Nuevo Parte de Salida", "Se grabo el Parte de Salida", "Ok", My.Resources.ok)

                                _IdRequerimiento = Nothing
                                Tag = "PARTE-SALIDA-" & _IdRegistro

                            Else
                                If _Codigo_Documento = "007" Then
                                    AlertControl1.Show(Me, "Nuevo Parte de Entrada", "Se grabo el Parte de Entrada", "Ok", My.Resources.ok)
                                    Tag = "PARTE-ENTRADA-" & _IdRegistro
                                ElseIf _Codigo_Documento = "008" Then
                                    AlertControl1.Show(Me, "Nuevo Parte de Salida", "Se grabo el Parte de Salida", "Ok", My.Resources.ok)
                                    Tag = "PARTE-SALIDA-" & _IdRegistro
                                ElseIf _Codigo_Documento = "005" Then
                                    AlertControl1.Show(Me, "Nuevo Guía de Remisión", "Se grabo la Guía de Remisión", "Ok", My.Resources.ok)
                                    Tag = "GUIA-REMISION-" & _IdRegistro
                                ElseIf _Codigo_Documento = "040" Then
                                    AlertControl1.Show(Me, "Nuevo Guía de Ingreso", "Se grabo la Guía de Ingreso", "Ok", My.Resources.ok)
                                    Tag = "GUIA-REMISION-" & _IdRegistro
                                End If
                            End If


                            Inicio()

                            Dim devolucionEnvaseSelect As Mensaje_Confirmacion

                            ' For credential 111 with DevolucionEnvases set, the user may open a
                            ' new ParteEdit as a "040" document under the same MDI parent. BE is
                            ' changed to IdAlmacen 2 and IdAuditoria 0, handed over as Cabecera,
                            ' and this form then closes.
                            If General.CredencialSistema = 111 And DevolucionEnvases Then
                                devolucionEnvaseSelect = New Mensaje_Confirmacion

                                devolucionEnvaseSelect.Titulo = "Devolucíon de Envases"
                                devolucionEnvaseSelect.Mensaje = "¿Desea hacer una devolución de envases?"
                                devolucionEnvaseSelect.ShowDialog()

                                If devolucionEnvaseSelect.Respuesta Then


                                    Dim NuevaEntrada As New ParteEdit
                                    NuevaEntrada.MdiParent = MdiParent
                                    NuevaEntrada.Codigo_Documento = "040"

                                    BE.IdAlmacen = 2
                                    BE.IdAuditoria = 0

                                    NuevaEntrada.Cabecera = BE

                                    NuevaEntrada.Show()
                                    Me.Close()

                                End If


                            End If


                            ' When Padre is set, it is refreshed after every successful new save.
                            If Not (IsNothing(Padre)) Then
                                Padre.actualizar()
                            End If
                        Else
                            ' This branch runs when Nuevo returned zero or less; grabado stays
                            ' False, so no voucher is requested.
                            If _Codigo_Documento = "007" Then
                                AlertControl1.Show(Me, "Denegado", "No se grabo el Parte de Entrada.", "", My.Resources.problema)
                            ElseIf _Codigo_Documento = "008" Then
                                AlertControl1.Show(Me, "Denegado", "No se grabo el Parte de Salida.", "", My.Resources.problema)
                            ElseIf _Codigo_Documento = "005" Then
                                AlertControl1.Show(Me, "Denegado", "No se grabo la Guía de Remisión.", "", My.Resources.problema)
                            ElseIf _Codigo_Documento = "040" Then
                                AlertControl1.Show(Me, "Denegado", "No se grabo la Guía de Ingreso.", "", My.Resources.problema)
                            End If

                        End If
                    Else
                        ' Actualiza returns a Boolean and receives neither BE_Req nor a queue
                        ' connection, so the update path sends nothing to the queue and leaves
                        ' _IdRegistro unchanged.
                        If Kardex_BL.Actualiza(BE, BEMovInverso, BEVou) Then
                            grabado = True

                            actualizaKardex()

                            If General.CredencialSistema = 111 Then


                                If IdOrdenDistribucion <> 0 Then

                                    AlertControl1.Show(Me, "Exito", "Se actualizo la OD : " & cboGeneral.Codigo, "", My.Resources.ok)

                                End If
                            End If

                            If _Codigo_Documento = "007" Then
                                AlertControl1.Show(Me, "Parte de Entrada Actualizada", "Se actualizo el Parte de Entrada.", "", My.Resources.ok)
                            ElseIf _Codigo_Documento = "008" Then
                                AlertControl1.Show(Me, "Parte de Salida Actualizada", "Se actualizo el Parte de Salida.", "", My.Resources.ok)
                            ElseIf _Codigo_Documento = "005" Then
                                AlertControl1.Show(Me, "Guía de Remisión Actualizada", "Se actualizo la Guía de Remisión.", "", My.Resources.ok)
                            ElseIf _Codigo_Documento = "040" Then
                                AlertControl1.Show(Me, "Guía de Remisión Actualizada", "Se actualizo la Guía de Ingreso.", "", My.Resources.ok)
                            End If

                        Else
                            If _Codigo_Documento = "007" Then
                                AlertControl1.Show(Me, "Denegado", "No se actualizo el Parte de Entrada.", "", My.Resources.problema)
                            ElseIf _Codigo_Documento = "008" Then
                                AlertControl1.Show(Me, "Denegado", "No se actualizo el Parte de Salida.", "", My.Resources.problema)
                            ElseIf _Codigo_Documento = "005" Then
                                AlertControl1.Show(Me, "Denegado", "No se actualizo la Guía de Remisión.", "", My.Resources.problema)
                            ElseIf _Codigo_Documento = "040" Then
                                AlertControl1.Show(Me, "Denegado", "No se actualizo la Guía de Ingreso.", "", My.Resources.problema)
                            End If
                        End If
                    End If
                End If

            End If



            ' This runs only after a confirmed save or update that succeeded. After a new save
            ' _IdRegistro already holds the id returned by Nuevo.
            If grabado Then
                ' An exception raised here is caught by the handler below, after the save itself
                ' has already succeeded.
                Dim clb = Kardex_BL.Genera_Voucher_Contable_Kardex_Movimiento(_IdRegistro)
            End If

        Catch ex As Exception
            ' Every exception in Grabar ends here, including one from Nuevo or Actualiza;
            ' ex.Message becomes the alert's detail text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Only code "007" with requiere_costo set triggers a recalculation. Each row's product is
    ''' recalculated in the selected warehouse from the first day of the current month up to now; a
    ''' save on the 17th, for example, covers the 1st through the current moment. Errors are shown
    ''' and not rethrown, so Grabar continues.
    ''' </summary>
    Sub actualizaKardex()
        Try


            If Codigo_Documento = "007" Then
                If (requiere_costo) Then
                    For Each dr As DataRow In TB.Rows

                        ConsultasStock_BL.Kardex_Producto_Recalculo(dr("codigo_producto"), cbAlmacen.EditValue, New DateTime(Now.Year, Now.Month, 1), Now())

                    Next
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the save must be blocked. Rows are compared only for credential 111 when
    ''' the flag_salidaSinStock setting is "N"; in every other case the result is False.
    ''' </summary>
    Function validaStock() As Boolean

        'En el caso de salidas se sugiere actualizar las guias de remision que actualicen la 
        'existencia en caso de tener la respectiva posibilidad.

        Dim msjError As Boolean = False

        Dim cajasGR As Integer
        Dim botellasGR As Integer
        Dim cajasStock As Integer
        Dim botellasStock As Integer

        If General.CredencialSistema = 111 Then

            If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                ' Only rows with a nonzero cantidad are examined. Every failing row raises its own
                ' alert, and the loop keeps going rather than stopping at the first failure.
                For Each itemTB As DataRow In TB.Select("cantidad<>0")

                    'cantidad en cajas
                    cajasGR = IIf(IsDBNull(itemTB("cajas")), 0, itemTB("cajas"))
                    ' DBNull in either column counts as 0, so a null stock value with a positive
                    ' request fails the check.
                    cajasStock = IIf(IsDBNull(itemTB("stock_cajas")), 0, itemTB("stock_cajas"))

                    ' A requested value of 0 is never compared. For example, cajas 12 against
                    ' stock_cajas 10 fails, while cajas 0 passes whatever the stock is.
                    If cajasGR <> 0 Then
                        If cajasGR > cajasStock Then
                            AlertControl1.Show(Me, "Denegado", "El código " & itemTB("codigo_producto") & " a superado el stock disponible.", "", My.Resources.problema)
                            msjError = True
                        End If
                    Else

                    End If

                    'cantidad en botellas
                    botellasGR = IIf(IsDBNull(itemTB("botellas")), 0, itemTB("botellas"))
                    ' Bottles are checked the same way as boxes, independently, so a row can fail
                    ' on both counts and raise two alerts.
                    botellasStock = IIf(IsDBNull(itemTB("stock_botellas")), 0, itemTB("stock_botellas"))

                    If botellasGR <> 0 Then
                        If botellasGR > botellasStock Then
                            AlertControl1.Show(Me, "Denegado", "El código " & itemTB("codigo") & " a superado el stock disponible.", "", My.Resources.problema)
                            msjError = True
                        End If
                    Else

                    End If
                Next


            End If

        Else

            'valida stock en general
            If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then

            End If

        End If

        Return msjError

    End Function

    ''' <summary>
    ''' Copies Cabecera into the editor controls for a new document. IdAuditoria is reset to 0, and
    ''' the movement is fixed to 70 whatever the incoming header holds.
    ''' </summary>
    Public Sub llenaCabecera()
        colCantOC.Visible = False
        colCantReq.Visible = False

        IdAuditoria = 0
        Numero_Documento = Cabecera.Numero_Documento
        _Codigo_Documento = Cabecera.Codigo_Documento

        deFechaEmision.EditValue = Cabecera.Fecha
        txtTipoCambio.EditValue = Cabecera.Tipo_Cambio_Almacen
        cbMovimiento.EditValue = 70 'ingreso AJUSTE A INVENTARIO

        cbMoneda.EditValue = Cabecera.Codigo_Moneda
        rgTPersona.EditValue = Cabecera.Tipo_Persona
        ' Filtro is set before Codigo, so the person code is assigned under the filter for the
        ' matching person type.
        busAuxiliar.Filtro = "a.tipo_persona=" & Cabecera.Tipo_Persona
        busAuxiliar.Codigo = Cabecera.IdPersona
        txtObs.EditValue = Cabecera.Glosa
        cbAlmacen.EditValue = Cabecera.IdAlmacen


        ' For credential 111, cboGeneral's search mode and its codigo_estado='06' filter are set
        ' before it receives the distribution id; otherwise it receives Idmaquinaria.
        If General.CredencialSistema = 111 Then


            cboGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Distribucion_Asesor
            cboGeneral.Filtro = "a.codigo_estado='06'"
            cboGeneral.Codigo = Cabecera.Iddistribucion
        Else
            cboGeneral.Codigo = Cabecera.Idmaquinaria
        End If


        'asignando cosas si son entradas o salidas
        Select Case _Codigo_Documento
            Case "007"

        End Select

        ' The check reads BE, not Cabecera. With Flag_Recepcion set and BE neither in state "05"
        ' nor flagged "S", saving and creating are disabled and only reception is offered.
        If Flag_Recepcion And Not BE.Codigo_Estado = "05" And Not BE.Flag_Recepcionado = "S" Then
            btnGrabar.Enabled = False
            btnNuevo.Enabled = False
            btnRepcepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If
    End Sub

    ''' <summary>
    ''' Needs a saved record, because _IdRegistro is sent to Kardex_BL.Recepciona. Two dialogs must
    ''' both succeed: the confirmation (Tag "1" and Respuesta True) and the comment prompt (Tag
    ''' "1"). Cancelling either one does nothing.
    ''' </summary>
    Sub Recepcionar()

        Try

            Dim opcion As New Mensaje_Confirmacion
            opcion.Titulo = "Recepcionar el Parte de Salida"
            opcion.Mensaje = "¿Desea Recepcionar el Parte de Salida?"
            opcion.ShowDialog()
            If opcion.Tag = "1" Then
                If opcion.Respuesta Then

                    Dim m As New Motivo_Referencia
                    m.Titulo = "Comentario"
                    m.PWD = False
                    m.ShowDialog()
                    If m.Tag = "1" Then

                        ' The comment typed in Motivo_Referencia is passed as the reference, along
                        ' with the current IdAuditoria. The Boolean result picks the success or
                        ' error alert.
                        If Kardex_BL.Recepciona(_IdRegistro, IdAuditoria, m.Referencia) Then

                            AlertControl1.Show(Me, "Recepcionado", "Se recepciono el Parte de Salida", "Ok", My.Resources.ok)
                            'se recepciona el parte de salida

                        Else
                            AlertControl1.Show(Me, "Error", "No se recepciono el Parte de Salida", "error", My.Resources.problema)
                        End If

                    End If
                End If
            End If


        Catch ex As Exception
            ' Exceptions from the dialogs or from Recepciona end here and are shown with
            ' ex.Message as the detail text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try


    End Sub
End Class
