' Saves, updates and receives inventory movement documents (entry and exit parts, remission and
' entry guides) using this form's header controls and the TB detail table. Grabar validates the
' header, privileges, voucher lock and row quantities or costs, asks for confirmation and checks
' stock for non-entry documents. It then inserts through Kardex_BL.Nuevo when _IdRegistro is 0, or
' updates through Kardex_BL.Actualiza otherwise. After a successful write it recalculates costed
' entries through actualizaKardex and generates the accounting voucher for _IdRegistro.
' llenaCabecera loads a Cabecera into the controls and can switch the form into reception mode,
' where Recepcionar records reception of the exit part.
Imports System.Data.SqlClient
Imports System.Linq
Imports System.Data
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Configuration
Imports Configuration = System.Configuration

Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Entry point for saving. It runs in a fixed order: commit the grid, validate, confirm, check
    ''' stock, save or update, refresh the kardex and only then generate the voucher. Every
    ''' rejection shows an alert and leaves with Exit Sub, so nothing is written.
    ''' </summary>
    Public Sub Grabar()
        Try


            ' Moving focus off the grid and committing the current row makes a cell still being
            ' edited reach TB before the checks below read it.
            txtObs.Focus()
            Me.GridView1.UpdateCurrentRow()
            txtObs.Focus()

            ' Validar_Cabecera returns True when the header is invalid, while ValidaPrivilegios
            ' returns True when the user may proceed, so the two tests are negated differently.
            If Validar_Cabecera() Then Exit Sub
            If Not ValidaPrivilegios() Then Exit Sub

            ' A document that already carries an accounting voucher (idvoucher > 0) cannot be
            ' saved again from here.
            If BE.idvoucher > 0 Then
                AlertControl1.Show(Me, "Denegado", "No se deben modificar documentos de almacén con voucher contable.", "", My.Resources.problema)
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese los productos", "", My.Resources.problema)
                Exit Sub
            End If

            ' Entry parts ("007") reject a zero quantity only when the movement's flag_cero is
            ' "N". They reject a row whose costo_movimiento and costo_movimientod are both 0 only
            ' when flag_requiere_costo is "S". For example, a row with cantidad 0 passes under a
            ' movement whose flag_cero is "S". Under the VentasKS credential these row checks are
            ' skipped.
            If _Codigo_Documento = "007" Then 'parte de entrada
                If General.CredencialSistema <> General.eCredencial.VentasKS Then
                    For Each dr As DataRow In TB.Rows
                        ' VB's And evaluates both operands, so the movement's flag_cero column is
                        ' read for every row even when cantidad is not 0.
                        If dr("cantidad") = 0 And cbMovimiento.GetColumnValue("flag_cero") = "N" Then
                            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Cantidad.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        If (dr("costo_movimiento") = 0 And dr("costo_movimientod") = 0) Then
                            If cbMovimiento.GetColumnValue("flag_requiere_costo") = "S" Then
                                AlertControl1.Show(Me, "Denegado", "Debe ingrese el Costo Total para el código " & dr("codigo_producto") & ".", "", My.Resources.problema)
                                Exit Sub
                            End If
                        End If
                    Next
                End If
            Else
                ' Other document types reject any quantity of zero or below, negatives included,
                ' but only when flag_cero is "N" and the credential is not VentasKS.
                If General.CredencialSistema <> General.eCredencial.VentasKS Then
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

            Dim msg As New Mensaje_Confirmacion
            Dim grabado As Boolean = False
            ' Only codes 007, 008, 005, 040 and 035 get a title and message here. Any other code
            ' shows the dialog with whatever defaults Mensaje_Confirmacion has.
            If _Codigo_Documento = "007" Then msg.Titulo = "Parte de Entrada" : msg.Mensaje = "¿Desea Grabar el Parte de Entrada?"
            If _Codigo_Documento = "008" Then msg.Titulo = "Parte de Salida" : msg.Mensaje = "¿Desea Grabar el Parte de Salida?"
            If _Codigo_Documento = "005" Then msg.Titulo = "Guía de Remisión" : msg.Mensaje = "¿Desea Grabar la Guía de Remisión?"
            If _Codigo_Documento = "040" Then msg.Titulo = "Guía de Ingreso" : msg.Mensaje = "¿Desea Grabar la Guía de Ingreso?"
            If _Codigo_Documento = "035" Then msg.Titulo = "Guía de Ingreso" : msg.Mensaje = "¿Desea Grabar la Guía de Ingreso?"
            msg.ShowDialog()

            ' Saving requires both the dialog's Tag "1" and a positive Respuesta; closing the
            ' dialog any other way skips the save and the voucher.
            If msg.Tag = "1" Then
                If msg.Respuesta Then


                    If Not Codigo_Documento = "007" Then
                        ' validaStock shows its own alerts and returns True when some row exceeds
                        ' stock, which aborts the save. Entry parts skip this check because they
                        ' add stock.
                        If validaStock() Then Exit Sub
                    End If

                    Grabar_Parte()
                    '''' AQUI GENERA VOUCHER CONTABLE DEL MOVIMIENTO 04/07/2017
                    If cbMovimiento.GetColumnValue("flag_asiento_consumo") = "S" Then
                        ' The consumption entry is built only for movements whose
                        ' flag_asiento_consumo is "S", and it runs before the Kardex_BL call that
                        ' receives BEVou.
                        voucher()
                    End If

                    ' _IdRegistro is the switch between modes: 0 means a new document inserted
                    ' through Nuevo, and any other value updates the existing one.
                    If _IdRegistro = 0 Then

                        Dim EnvioMQ As New RabbitMQ.EnviarColaMQ
                        ' Nuevo returns the new document id, or 0 or less when nothing was saved.
                        ' The id is kept in _IdRegistro below, so the voucher step after the Try
                        ' uses it.
                        Dim i As Integer = Kardex_BL.Nuevo(BE, BEMovInverso, BEVou, BE_Req, EnvioMQ)
                        If i > 0 Then
                            grabado = True
                            actualizaKardex()
                            ' And evaluates all three operands, so ListaDetMQ.Count is read even
                            ' when ListaDetMQ_Valor is False. The pending balance details are
                            ' queued only for warehouse 196 and are cleared after sending so they
                            ' are not sent twice.
                            If General.ListaDetMQ_Valor And General.ListaDetMQ.Count > 0 And BE.IdAlmacen = 196 Then
                                EnvioMQ.sendQueue("cruce_saldos_up" & General.PrefijoColas, General.ListaDetMQ, "", General.ConexionMQ, General.ConexionMQSQLCompact, Definiciones.Maquina)
                                General.ListaDetMQ.Clear()
                            End If
                            _IdRegistro = i
                            ' A document created from a purchase order or a request takes that
                            ' origin's message, and the origin id is reset to 0. Otherwise the
                            ' document code picks the message. Me.Tag becomes a prefix plus the
                            ' id, for example "PARTE-ENTRADA-153" for new entry 153.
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
                            Inicio()

                            ' For VentasKS with DevolucionEnvases set, the user may chain a
                            ' bottle-return entry guide. BE is reused with IdAlmacen forced to 2
                            ' and IdAuditoria cleared, then handed to a new ParteEdit as its
                            ' Cabecera.
                            If General.CredencialSistema = General.eCredencial.VentasKS And DevolucionEnvases Then

                                Dim msgDevolucionEnvases As New Mensaje_Confirmacion
                                msgDevolucionEnvases.Titulo = "Devolucíon de Envases"
                                msgDevolucionEnvases.Mensaje = "¿Desea hacer una devolución de envases?"
                                msgDevolucionEnvases.ShowDialog()

                                If msgDevolucionEnvases.Respuesta Then

                                    Dim frmParteEdit As New ParteEdit
                                    frmParteEdit.MdiParent = Me.MdiParent
                                    frmParteEdit.Codigo_Documento = "040"

                                    BE.IdAlmacen = 2
                                    BE.IdAuditoria = 0

                                    frmParteEdit.Cabecera = BE
                                    frmParteEdit.Show()
                                    ' Close does not stop this method. Padre.actualizar below
                                    ' still runs, and because grabado is already True, the voucher
                                    ' for _IdRegistro is still generated.
                                    Me.Close()

                                End If
                            End If

                            If Not IsNothing(Padre) Then
                                Padre.actualizar()
                            End If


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
                        ' The update path passes no message queue, so no balance details are sent
                        ' when an existing document is modified.
                        If Kardex_BL.Actualiza(BE, BEMovInverso, BEVou) Then
                            grabado = True
                            actualizaKardex()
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
            ' Only after a confirmed save or update that succeeded.
            If grabado Then
                ' The voucher is keyed by _IdRegistro, which on the insert path already holds the
                ' id returned by Nuevo.
                Dim gg = Kardex_BL.Genera_Voucher_Contable_Kardex_Movimiento(_IdRegistro)
            End If

        Catch ex As Exception
            ' Any exception, including one thrown by the Kardex_BL calls, lands here before the
            ' voucher step. The alert shows ex.Message as its detail text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' For entry parts whose requiere_costo is True, it recalculates each product's kardex in the
    ''' selected warehouse from midnight on the first day of the current month up to now. A product
    ''' listed on several rows is recalculated once per row.
    ''' </summary>
    Sub actualizaKardex()
        Try
            ' Costo Promedio
            If Codigo_Documento = "007" Then
                If requiere_costo = True Then
                    For Each dr As DataRow In TB.Rows
                        Dim cod_producto As String = dr("codigo_producto")
                        Dim IdAlmacen As String = cbAlmacen.EditValue
                        Dim fechaInicio As DateTime = New DateTime(Now.Year, Now.Month, 1)
                        ' Errors are caught inside this method, so a failed recalculation does not
                        ' stop Grabar from generating the voucher afterwards.
                        ConsultasStock_BL.Kardex_Producto_Recalculo(cod_producto, IdAlmacen, fechaInicio, Now)
                    Next
                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when at least one row asks for more than the available stock. The check applies
    ''' only under VentasKS and only when the app setting flag_salidaSinStock is exactly "N"; a
    ''' missing setting disables it.
    ''' </summary>
    Public Function validaStock() As Boolean
        Dim superaStock As Boolean = False

        Select Case General.CredencialSistema
            Case General.eCredencial.VentasKS

                If Configuration.ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                    ' Only rows with a non-zero quantity are checked.
                    Dim filas() As DataRow = TB.Select("cantidad<>0")
                    For Each dr As DataRow In filas
                        ' A DBNull in a box or stock column counts as 0.
                        Dim cajas As Integer = IIf(IsDBNull(dr("cajas")), 0, dr("cajas"))
                        Dim stock_cajas As Integer = IIf(IsDBNull(dr("stock_cajas")), 0, dr("stock_cajas"))

                        ' A requested count of 0 skips the comparison. For example, cajas 5
                        ' against stock_cajas 3 is flagged, while cajas 0 is never flagged.
                        If cajas <> 0 Then
                            If cajas > stock_cajas Then
                                AlertControl1.Show(Me, "Denegado", "El código " & dr("codigo_producto") & " a superado el stock disponible.", "", My.Resources.problema)
                                superaStock = True
                            End If
                        Else
                        End If

                        ' Bottles are checked independently of boxes, and the loop does not stop
                        ' at the first excess, so one alert appears for every unit type and row
                        ' that exceeds stock.
                        Dim botellas As Integer = IIf(IsDBNull(dr("botellas")), 0, dr("botellas"))
                        Dim stock_botellas As Integer = IIf(IsDBNull(dr("stock_botellas")), 0, dr("stock_botellas"))

                        If botellas <> 0 Then
                            If botellas > stock_botellas Then
                                AlertControl1.Show(Me, "Denegado", "El código " & dr("codigo") & " a superado el stock disponible.", "", My.Resources.problema)
                                superaStock = True
                            End If
                        Else
                        End If

                    Next
                End If

            Case Else

                If Configuration.ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then

                End If

        End Select

        Return superaStock

    End Function
    ''' <summary>
    ''' Copies the Cabecera header into the form controls and hides the order and request quantity
    ''' columns. The movement is always set to 70 and IdAuditoria to 0, whatever the header holds.
    ''' </summary>
    Sub llenaCabecera()
        colCantOC.Visible = False
        colCantReq.Visible = False
        IdAuditoria = 0
        Numero_Documento = Cabecera.Numero_Documento
        _Codigo_Documento = Cabecera.Codigo_Documento
        deFechaEmision.EditValue = Cabecera.Fecha
        txtTipoCambio.EditValue = Cabecera.Tipo_Cambio_Almacen
        cbMovimiento.EditValue = 70
        cbMoneda.EditValue = Cabecera.Codigo_Moneda
        txtObs.EditValue = Cabecera.Glosa
        cbAlmacen.EditValue = Cabecera.IdAlmacen
        Select Case _Codigo_Documento
            Case "007" 'parte de entrada


            Case Else

        End Select

        ' Reception mode: when Flag_Recepcion is set and BE is neither in state "05" nor already
        ' marked as received, saving and new-document buttons are disabled and the reception
        ' button is shown instead.
        If Flag_Recepcion And BE.Codigo_Estado <> "05" And BE.Flag_Recepcionado <> "S" Then
            btnGrabar.Enabled = False
            btnNuevo.Enabled = False
            btnRepcepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

    End Sub

    ''' <summary>
    ''' Records reception of the loaded exit part. It needs two accepted dialogs in turn, a
    ''' confirmation and then a comment whose text goes to Kardex_BL.Recepciona with _IdRegistro and
    ''' IdAuditoria.
    ''' </summary>
    Sub Recepcionar()
        '----RECEPCION DE PARTE-------
        Try
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Recepcionar el Parte de Salida"
            msg.Mensaje = "¿Desea Recepcionar el Parte de Salida?"
            msg.ShowDialog()

            If msg.Tag = "1" Then
                If msg.Respuesta Then
                    Dim m As New Motivo_Referencia
                    m.Titulo = "Comentario"
                    m.PWD = False
                    ' PWD is False, so the dialog is used here only to collect the comment stored
                    ' in Referencia.
                    m.ShowDialog()

                    ' A Tag other than "1" means the comment dialog was not accepted, and nothing
                    ' is recorded.
                    If m.Tag = "1" Then
                        If Kardex_BL.Recepciona(_IdRegistro, IdAuditoria, m.Referencia) Then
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
