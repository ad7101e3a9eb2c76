' Saves, updates and receives warehouse movement documents (entry and exit notes, remission and
' entry guides) from the ParteEdit form. Grabar first validates the header, privileges and grid
' rows, then asks for confirmation and, for non-entry documents, checks stock through validaStock.
' It then creates the document with Kardex_BL.Nuevo when _IdRegistro is 0, or updates it with
' Kardex_BL.Actualiza otherwise. After a successful write, actualizaKardex recalculates the
' month's kardex for entry notes, and the saved id is used to generate the accounting voucher.
' llenaCabecera copies a Cabecera entity into the controls, and Recepcionar marks the loaded
' document as received, with a comment.
Imports System.Data.Odbc
Imports System.Configuration
Imports System.Media

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports Notificaciones
Imports SPM
Imports DevExpress

Imports RabbitMQ
Imports RabbitMQ.Client
Imports RabbitMQ.Client.Events

Partial Public Class ParteEdit
Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each validation failure shows an alert and exits before anything is written. Exceptions from
    ''' any step below are caught and shown as a support alert, so callers get no exception and
    ''' learn the outcome only through _IdRegistro and Me.Tag.
    ''' </summary>
    Public Sub Grabar()
        Try
            ' Stays 0 unless a create or an update succeeds, and the voucher step at the end runs
            ' only on a positive value, so a cancelled or failed save generates no voucher.
            Dim idVoucherKardex As Integer = 0
            ' Moving focus off the grid and committing the current row puts pending cell edits
            ' into TB before its rows are checked below.
            txtObs.Focus()
            GridView1.UpdateCurrentRow()
            txtObs.Focus()

            ' Validar_Cabecera returns True when the header has an error, the opposite sense of
            ' ValidaPrivilegios on the next check.
            If Validar_Cabecera() Then Exit Sub

            If Not ValidaPrivilegios() Then
                Exit Sub
            End If

            ' A document already linked to an accounting voucher (idvoucher > 0) is refused before
            ' any row is looked at.
            If BE.idvoucher > 0 Then
                AlertControl1.Show(Me, "Denegado", "No se deben modificar documentos de almacén con voucher contable.", "", My.Resources.problema)
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese los productos", "", My.Resources.problema)
                Exit Sub
            End If

            ' Entry notes check every row. A zero quantity passes unless the movement's flag_cero
            ' is "N". A row with both costs at zero is rejected only when the movement requires
            ' cost. Ralvodex skips all of these checks.
            If _Codigo_Documento = "007" Then
                If General.CredencialSistema <> General.eCredencial.Ralvodex Then
                    For Each dr As DataRow In TB.Rows
                        If dr("flag_no_kardex").ToString = "S" Then
                            AlertControl1.Show(Me, "Denegado", "Este código " & dr("codigo_producto") & " no tiene movimiento de kardex.", "", My.Resources.problema)
                            Exit Sub
                        End If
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
                ' For every other document the row checks run only when flag_cero is "N", and then
                ' a negative quantity is rejected as well as zero. Costs are not checked here.
                ' Example: quantity -2 passes on an entry note with flag_cero "S", but is rejected
                ' here when flag_cero is "N".
                If General.CredencialSistema <> General.eCredencial.Ralvodex Then
                    If cbMovimiento.GetColumnValue("flag_cero") = "N" Then
                        For Each dr As DataRow In TB.Rows
                            If dr("flag_no_kardex").ToString = "S" Then
                                AlertControl1.Show(Me, "Denegado", "Este código " & dr("codigo_producto") & " no tiene movimiento de kardex.", "", My.Resources.problema)
                                Exit Sub
                            End If
                            If dr("cantidad") <= 0 Then
                                AlertControl1.Show(Me, "Denegado", "Ingrese la Cantidad", "", My.Resources.problema)
                                Exit Sub
                            End If
                        Next
                    End If
                End If
            End If

            ' Code "035" gets the same title and message as "040". Any other code leaves the
            ' dialog's own title and message.
            Dim fmc As New Mensaje_Confirmacion

            If _Codigo_Documento = "007" Then
                fmc.Titulo = "Parte de Entrada"
                fmc.Mensaje = "¿Desea Grabar el Parte de Entrada?"
            ElseIf _Codigo_Documento = "008" Then
                fmc.Titulo = "Parte de Salida"
                fmc.Mensaje = "¿Desea Grabar el Parte de Salida?"
            ElseIf _Codigo_Documento = "005" Then
                fmc.Titulo = "Guía de Remisión"
                fmc.Mensaje = "¿Desea Grabar la Guía de Remisión?"
            ElseIf _Codigo_Documento = "040" Then
                fmc.Titulo = "Guía de Ingreso"
                fmc.Mensaje = "¿Desea Grabar la Guía de Ingreso?"
            ElseIf _Codigo_Documento = "035" Then
                fmc.Titulo = "Guía de Ingreso"
                fmc.Mensaje = "¿Desea Grabar la Guía de Ingreso?"
            End If
            fmc.ShowDialog()
            ' Only Tag "1" together with Respuesta True leads to a write. Any other outcome leaves
            ' idVoucherKardex at 0, so the method ends without saving.
            If fmc.Tag = "1" Then
                If fmc.Respuesta Then

                    ' Stock is checked only after the user confirms, and for every document except
                    ' entry notes. validaStock returns True when some row exceeds stock.
                    If Codigo_Documento <> "007" Then
                        If validaStock() Then
                            Exit Sub
                        End If
                    End If

                    ' Grabar_Parte runs before the write, and so does voucher() for movements with
                    ' flag_asiento_consumo "S". The create or update call then receives the shared
                    ' BE, BEMovInverso and BEVou fields, plus BE_Req on create.
                    Grabar_Parte()

                    If cbMovimiento.GetColumnValue("flag_asiento_consumo") = "S" Then
                        voucher()
                    End If

                    ' An _IdRegistro of 0 means a new document; otherwise the loaded one is
                    ' updated. colaMQ is handed to Nuevo and reused below to send the balance
                    ' queue.
                    If _IdRegistro = 0 Then
                        Dim colaMQ As New EnviarColaMQ
                        Dim id As Integer = Kardex_BL.Nuevo(BE, BEMovInverso, BEVou, BE_Req, colaMQ)
                        ' Nuevo returns the new id. A value of 0 or less counts as failure and
                        ' only shows the matching alert.
                        If id > 0 Then
                            actualizaKardex()
                            '/ - Cruce de Saldos (Lote,Guias x despachar)
                            If General.ListaDetMQ_Valor And General.ListaDetMQ.Count > 0 And BE.IdAlmacen = 196 Then
                                colaMQ.sendQueue("cruce_saldos_up" & General.PrefijoColas, General.ListaDetMQ, "", General.ConexionMQ, General.ConexionMQSQLCompact, Definiciones.Maquina)
                                General.ListaDetMQ.Clear()
                            End If
                            If General.CredencialSistema = General.eCredencial.Ralvodex Then
                                If IdOrdenDistribucion <> 0 Then
                                    AlertControl1.Show(Me, "Exito", "Se actualizo la OD : " & cboGeneral.Codigo, "", My.Resources.ok)
                                End If
                            End If


                            ' The id is also kept in the local idVoucherKardex, so the voucher
                            ' step at the end still has it after Inicio runs.
                            _IdRegistro = id
                            idVoucherKardex = id
                            ' A document created from an order or a requirement gets the entry or
                            ' exit message whatever its code, and that link is reset to 0 so a
                            ' later save on this form does not reuse it. Me.Tag records the kind
                            ' of document and the new id.
                            If _IdOrden > 0 Then
                                AlertControl1.Show(Me, "Nuevo Parte de Entrada", "Se grabo el Parte de Entrada", "Ok", My.Resources.ok)
                                _IdOrden = 0
                                Me.Tag = "PARTE-ENTRADA-" & _IdRegistro
                            ElseIf _IdRequerimiento > 0 Then
                                AlertControl1.Show(Me, "Nuevo Parte de Salida", "Se grabo el Parte de Salida", "Ok", My.Resources.ok)
                                _IdRequerimiento = 0
                                Me.Tag = "PARTE-SALIDA-" & _IdRegistro
                            Else
                                If _Codigo_Documento = "007" Then
                                    AlertControl1.Show(Me, "Nuevo Parte de Entrada", "Se grabo el Parte de Entrada", "Ok", My.Resources.ok)
                                    Me.Tag = "PARTE-ENTRADA-" & _IdRegistro
                                ElseIf _Codigo_Documento = "008" Then
                                    AlertControl1.Show(Me, "Nuevo Parte de Salida", "Se grabo el Parte de Salida", "Ok", My.Resources.ok)
                                    Me.Tag = "PARTE-SALIDA-" & _IdRegistro
                                ElseIf _Codigo_Documento = "005" Then
                                    AlertControl1.Show(Me, "Nuevo Guía de Remisión", "Se grabo la Guía de Remisión", "Ok", My.Resources.ok)
                                    Me.Tag = "GUIA-REMISION-" & _IdRegistro
                                ElseIf _Codigo_Documento = "040" Then
                                    AlertControl1.Show(Me, "Nuevo Guía de Ingreso", "Se grabo la Guía de Ingreso", "Ok", My.Resources.ok)
                                    Me.Tag = "GUIA-REMISION-" & _IdRegistro
                                End If
                            End If

                            ' Inicio runs only after a successful create. After an update the form
                            ' keeps its current values.
                            Inicio()

                            ' The container-return prompt runs after Inicio and only for Ralvodex
                            ' when DevolucionEnvases is set.
                            If General.CredencialSistema = General.eCredencial.Ralvodex And DevolucionEnvases Then
                                Dim fmc_devenv As New Mensaje_Confirmacion
                                fmc_devenv.Titulo = "Devolucíon de Envases"
                                fmc_devenv.Mensaje = "¿Desea hacer una devolución de envases?"
                                fmc_devenv.ShowDialog()
                                If fmc_devenv.Respuesta Then
                                    ' The new form opens a "040" document using this BE as its
                                    ' header. Warehouse 2 and IdAuditoria 0 are written into BE
                                    ' itself before it is passed on, and then this form closes.
                                    Dim frm As New ParteEdit
                                    frm.MdiParent = Me.MdiParent
                                    frm.Codigo_Documento = "040"
                                    BE.IdAlmacen = 2
                                    BE.IdAuditoria = 0
                                    frm.Cabecera = BE
                                    frm.Show()
                                    Me.Close()
                                End If
                            End If

                            ' Padre, when set, is refreshed only after a create, not after an
                            ' update.
                            If Not IsNothing(Padre) Then Padre.actualizar()
                        Else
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
                        ' On a successful update the existing _IdRegistro feeds the voucher step,
                        ' and the kardex recalculation runs just as it does for a new document.
                        If Kardex_BL.Actualiza(BE, BEMovInverso, BEVou) Then
                            idVoucherKardex = _IdRegistro
                            actualizaKardex()
                            If General.CredencialSistema = General.eCredencial.Ralvodex Then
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

            ' This call runs only after a successful save or update, using the id of the document
            ' that was saved. It returns False for a movement that generates no voucher.
            If idVoucherKardex > 0 Then
                If Kardex_BL.Genera_Voucher_Contable_Kardex_Movimiento(idVoucherKardex) Then

                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates only entry notes whose movement requires cost. Each grid row's product is
    ''' recalculated in the selected warehouse from the first day of the current month up to now.
    ''' Example: saving on day 17 of a month recalculates from day 1 of that month. A product that
    ''' appears on two rows is recalculated twice. Errors show an alert and are not rethrown, so
    ''' Grabar carries on.
    ''' </summary>
    Public Sub actualizaKardex()
        Try
            If Codigo_Documento = "007" Then
                If requiere_costo Then
                    For Each dr As DataRow In TB.Rows
                        ConsultasStock_BL.Kardex_Producto_Recalculo(dr("codigo_producto"), cbAlmacen.EditValue, New DateTime(Now.Year, Now.Month, 1), Now)
                    Next
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when any row breaks stock, and Grabar then aborts the save. Rows are checked
    ''' only under the credential tested here and only when the app setting flag_salidaSinStock is
    ''' "N"; in every other case it returns False.
    ''' </summary>
    Public Function validaStock() As Boolean
        Dim flag As Boolean = False
        If General.CredencialSistema = General.eCredencial.Ralvodex Then

            If ConfigurationManager.AppSettings.Item("flag_salidaSinStock") = "N" Then
                Dim drr() As DataRow
                ' Rows with zero quantity are skipped. Boxes and bottles are compared separately,
                ' each only when nonzero, with DBNull read as 0. Example: cajas 5 against
                ' stock_cajas 3 raises an alert and sets the flag, while cajas 0 against stock 0
                ' passes.
                drr = TB.Select("cantidad<>0")
                For i As Integer = 0 To drr.Length - 1
                    Dim dr As DataRow = drr(i)
                    Dim cajas As Integer = IIf(IsDBNull(dr("cajas")), 0, dr("cajas"))
                    Dim stockCajas As Integer = IIf(IsDBNull(dr("stock_cajas")), 0, dr("stock_cajas"))

                    If cajas <> 0 Then
                        If cajas > stockCajas Then
                            AlertControl1.Show(Me, "Denegado", "El código " & dr("codigo_producto") & " a superado el stock disponible.", "", My.Resources.problema)
                            ' The loop keeps going after a failure, so each offending row raises
                            ' its own alert before the function returns.
                            flag = True
                        End If
                    End If

                    Dim botellas As Integer = IIf(IsDBNull(dr("botellas")), 0, dr("botellas"))
                    Dim stockBotellas As Integer = IIf(IsDBNull(dr("stock_botellas")), 0, dr("stock_botellas"))

                    If botellas <> 0 Then
                        If botellas > stockBotellas Then
                            AlertControl1.Show(Me, "Denegado", "El código " & dr("codigo") & " a superado el stock disponible.", "", My.Resources.problema)
                            flag = True
                        End If
                    End If
                Next
            End If

        Else
            If ConfigurationManager.AppSettings.Item("flag_salidaSinStock") = "N" Then
            End If
        End If
        Return flag
    End Function

    ''' <summary>
    ''' Fills the controls from Cabecera and hides the order and requirement quantity columns. The
    ''' movement is set to 70 rather than taken from Cabecera.
    ''' </summary>
    Public Sub llenaCabecera()
        colCantOC.Visible = False
        colCantReq.Visible = False
        IdAuditoria = 0
        Numero_Documento = Cabecera.Numero_Documento
        _Codigo_Documento = Cabecera.Codigo_Documento
        deFechaEmision.EditValue = Cabecera.Fecha
        txtTipoCambio.EditValue = Cabecera.Tipo_Cambio_Almacen
        cbMovimiento.EditValue = 70
        cbMoneda.EditValue = Cabecera.Codigo_Moneda

        rgTPersona.EditValue = Cabecera.Tipo_Persona
        ' The auxiliary search filter is set from the same Tipo_Persona before the person code is
        ' assigned.
        busAuxiliar.Filtro = "a.tipo_persona=" & Cabecera.Tipo_Persona
        busAuxiliar.Codigo = Cabecera.IdPersona

        txtObs.EditValue = Cabecera.Glosa
        cbAlmacen.EditValue = Cabecera.IdAlmacen

        ' Under this credential the general lookup searches requirements in state "06" and takes
        ' Iddistribucion. Otherwise it takes Idmaquinaria without changing the search type or
        ' filter.
        If General.CredencialSistema = General.eCredencial.Ralvodex Then

            cboGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Requerimientos
            cboGeneral.Filtro = "a.codigo_estado='06'"
            cboGeneral.Codigo = Cabecera.Iddistribucion
        Else
            cboGeneral.Codigo = Cabecera.Idmaquinaria
        End If

        Select Case _Codigo_Documento
            Case "007"
        End Select

        ' Reception mode: when Flag_Recepcion is set and BE is neither in state "05" nor already
        ' received, saving and creating are disabled and the receive button is shown. This test
        ' reads BE, not Cabecera.
        If Flag_Recepcion And BE.Codigo_Estado <> "05" And BE.Flag_Recepcionado <> "S" Then
            btnGrabar.Enabled = False
            btnNuevo.Enabled = False
            btnRepcepcionar.Visibility = BarItemVisibility.Always
        End If

    End Sub


    ''' <summary>
    ''' Needs two dialogs: a yes/no confirmation, then a comment dialog with PWD off. Its Referencia
    ''' text is sent with _IdRegistro and IdAuditoria to Kardex_BL.Recepciona. Closing either dialog
    ''' without Tag "1" does nothing, and the form's controls are left as they are after a
    ''' successful reception.
    ''' </summary>
    Public Sub Recepcionar()
        Try
            Dim fmc As New Mensaje_Confirmacion
            fmc.Titulo = "Recepcionar el Parte de Salida"
            fmc.Mensaje = "¿Desea Recepcionar el Parte de Salida?"
            fmc.ShowDialog()
            If fmc.Tag = "1" Then
                If fmc.Respuesta Then
                    Dim fm_ref As New Motivo_Referencia
                    fm_ref.Titulo = "Comentario"
                    fm_ref.PWD = False
                    fm_ref.ShowDialog()
                    If fm_ref.Tag = "1" Then
                        If Kardex_BL.Recepciona(_IdRegistro, IdAuditoria, fm_ref.Referencia) Then
                            AlertControl1.Show(Me, "Recepcionado", "Se recepciono el Parte de Salida", "Ok", My.Resources.ok)
                        Else
                            AlertControl1.Show(Me, "Error", "No se recepciono el Parte de Salida", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
