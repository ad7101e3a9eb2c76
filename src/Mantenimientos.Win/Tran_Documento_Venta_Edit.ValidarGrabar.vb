' Validates and saves a sales document from this edit form, with optional inventory, voucher and
' consignment entries. Validar_Cabecera checks the header editors in a fixed order and stops at
' the first gap, showing an alert and focusing that control. Grabar then checks the accounting
' period, the detail rows in TB and number uniqueness, and asks for confirmation. After that it
' creates or updates the document through the business layer. For a new consignment sale it first
' records an automatic return, and annuls it again if the save fails or throws.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False on the first failed rule. Returning Nothing from a Boolean function yields
    ''' False, so each early exit means "invalid".
    ''' </summary>
    Function Validar_Cabecera() As Boolean

        txtObs.Focus()

        If busCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Cliente", "", My.Resources.problema)
            busCliente.Focus()
            Return Nothing
        End If
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Moneda", "", My.Resources.problema)
            cbMoneda.Focus()
            Return Nothing
        End If
        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Documento", "", My.Resources.problema)
            busDocumento.Focus()
            Return Nothing
        End If
        If cbSerie.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Serie del Documento", "", My.Resources.problema)
            cbSerie.Focus()
            Return Nothing
        End If
        ' A number of zero counts as not entered, so numbering must start at 1.
        If txtNumero.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Numero del Documento", "", My.Resources.problema)
            txtNumero.Focus()
            Return Nothing
        End If

        ' The project is only required while its lookup is shown. Under the RallaZo credential the
        ' same field is reported as an OD.
        If busProyecto.Visible And busProyecto.Codigo = Nothing Then
            Select Case General.CredencialSistema
                Case General.eCredencial.RallaZo
                    AlertControl1.Show(Me, "Denegado", "Falta elegir una OD.", "", My.Resources.problema)
                Case Else
                    AlertControl1.Show(Me, "Denegado", "Falta elegir el Proyecto", "", My.Resources.problema)
            End Select

            busProyecto.Focus()
            Return Nothing
        End If


        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Forma de Pago", "", My.Resources.problema)
            cbFormaPago.Focus()
            Return Nothing
        End If

        ' The warehouse matters only when the sale moves stock, which the checkbox marks with the
        ' value "S".
        If chAfectaInventario.EditValue = "S" Then
            If busAlmacen.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacen", "", My.Resources.problema)
                busAlmacen.Focus()
                Return Nothing
            End If
        End If

        ' Only the date parts are compared, so a due date on the same day as the emission date
        ' passes whatever the times.
        If CDate(deFechaVencimiento.EditValue).Date < CDate(deFechaEmision.EditValue).Date Then

            AlertControl1.Show(Me, "Denegado", "La Fecha de Vencimiento no puede ser menor a la Fecha de Emisión.", "", My.Resources.problema)
            deFechaVencimiento.Focus()
            Return Nothing
        End If

        If txtTipoCambio.EditValue = Nothing Then

            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Tipo de Cambio.", "", My.Resources.problema)
            txtTipoCambio.Focus()
            Return Nothing
        End If

        ' Runs during validation as a side effect: with a credit-note document type, the customer
        ' can no longer be changed once the header has been checked.
        If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
            busCliente.Enabled = False
            btnCliente.Enabled = False
        End If

        If cboMotivo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar el Motivo.", "", My.Resources.problema)
            cboMotivo.Focus()
            Return Nothing
        End If
        If cboCanal.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Canal de Venta", "", My.Resources.problema)
            cboCanal.Focus()
            Return Nothing
        End If

        ' Or evaluates both tests, so an empty text is rejected even when EditValue is set. The
        ' rule is skipped while the combo is disabled.
        If ((cbMovimiento.EditValue = Nothing) Or (cbMovimiento.Text = "")) And cbMovimiento.Enabled Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir Movimiento", "", My.Resources.problema)
            cbMovimiento.Focus()
            Return Nothing
        End If

        ' An exception while reading the customer's identity type fails validation only for the
        ' document codes checked below; otherwise validation still returns True.
        Try
            ' Reads the identity type from the first row of the customer lookup's table. Any
            ' failure here, such as an empty table, goes to the Catch below.
            BE.Tipo_Identidad_Sunat = Me.busCliente.Tabla.Rows(0).Item("codigo_sunat")

            ' For codes 001 and 067 (Factura) only identity type "6", which the message ties to
            ' R.U.C., is accepted. For example, a customer with "1" is rejected.
            If (busDocumento.Codigo = "001") Or (busDocumento.Codigo = "067") Then
                If BE.Tipo_Identidad_Sunat <> "6" Then
                    AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C. ", "error", My.Resources.problema)
                    Return False
                End If
            End If

            ' For codes 002 and 068 (Boleta) identity types "4" and "1" pass. Any other value, for
            ' example "6", is rejected.
            If busDocumento.Codigo = "002" Or (busDocumento.Codigo = "068") Then
                If BE.Tipo_Identidad_Sunat <> "4" And BE.Tipo_Identidad_Sunat <> "1" Then
                    AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI o R.U.T", "error", My.Resources.problema)
                    Return False
                End If
            End If
        Catch ex As Exception
            If busDocumento.Codigo = "001" Or busDocumento.Codigo = "067" Or busDocumento.Codigo = "002" Or busDocumento.Codigo = "068" Then
                AlertControl1.Show(Me, "Error", "No se pudo verificar el tipo de identidad del Cliente", "error", My.Resources.problema)
                Return False
            End If
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Runs each gate in order and stops silently or with an alert at the first failure. Nothing is
    ''' written until the user confirms. IdDoc holds the consignment return's id so that failure
    ''' paths can annul it.
    ''' </summary>
    Sub Grabar()
        Dim IdDoc As Integer
        Try


            ' Commits the row being edited in the grid into TB, so the detail checks below see the
            ' latest values.
            gvDetalle.UpdateCurrentRow()
            Actualizar_Labels()

            txtObs.Focus()

            If Not Validar_Cabecera() Then
                Exit Sub
            End If

            ' The period is looked up by the emission date's year and month and by the sales book
            ' code from app settings. "S" means closed, which blocks saving.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, System.Configuration.ConfigurationManager.AppSettings("codigo_libro_venta")) = "S" Then '-> Aqui para el libro de Venta
                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los detalles para realizar el Doc. Venta", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each fila As DataRow In TB.Rows


                If fila.Item("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If

                ' Title rows (flag_titulo other than "N") may have a zero price. Every row, title
                ' or not, needs a quantity.
                If fila.Item("precio_unitario") = 0 And fila.Item("flag_titulo") = "N" Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Precio Unitario", "error", My.Resources.problema)
                    Exit Sub
                End If

            Next

            ' Finds any stored document with the same type, series and number, for example id 57.
            Dim IdExistente As Integer = Documento_Transaccion_BL.Obener_Id_Transaccion(busDocumento.Codigo, cbSerie.EditValue, txtNumero.EditValue)

            ' With a match of 57, a new form (_Id_Registro 0) is rejected and editing document 57
            ' passes. Editing document 60 is rejected because the number belongs to another
            ' record.
            If IdExistente > 0 Then
                If _Id_Registro = 0 Then
                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumero.Focus()
                    Exit Sub
                End If

                If Not _Id_Registro = IdExistente Then
                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumero.Focus()
                    Exit Sub
                End If
            End If

            If Not chAfectaInventario.Checked Then

                Dim datos = TB.Select("codigo_producto<>''")
                If datos.Length > 0 Then
                End If

            End If

            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Doc. Venta"
            msg.Mensaje = "¿Desea Grabar el Doc. Venta?"
            msg.ShowDialog()

            ' Saving needs both the dialog's Tag set to "1" and a positive answer. Closing the
            ' dialog any other way saves nothing.
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then


                    Grabar_Venta()


                    ' When this returns False the method stops after Grabar_Venta but before any
                    ' business-layer save.
                    If Not LLenarMotivoNotaCredito() Then
                        Exit Sub
                    End If


                    Dim EsDocElect = General_BL.EsDocumentoconFacturaElectronica(BE.Codigo_Documento)
                    ' Publishes whether this document type is electronic under the EsDocFactElect
                    ' key for code that reads that setting.
                    Configuration.ConfigurationManager.AppSettings.Set("EsDocFactElect", EsDocElect)

                    If _Id_Registro = 0 Then

                        ' A consignment sale first books a return entry (document 007) cloned from
                        ' the sale's kardex entry. Its movement is the one flagged
                        ' flag_consignacion = "S" of type "E".
                        If chkConsignacion.EditValue = "S" Then
                            Dim BEKardex As New Kardex_BE
                            BEKardex = DirectCast(Util.clonaEntidad(BE_Kardex, BEKardex), Kardex_BE)

                            BEKardex.Codigo_Documento = "007"
                            BEKardex.Glosa = "DEVOLUCIÓN POR CONSIGNACIÓN AUTOMATICA"
                            BEKardex.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_consignacion", "S", "E")
                            BEKardex.Detalles = BE_Kardex.Detalles

                            IdDoc = Kardex_BL.Nuevo(BEKardex, Nothing, Nothing, Nothing, Nothing)
                            ' The sale's exit names that return, which annulling the sale annuls with it.
                            BE_Kardex.Idkardex_consignacion = IdDoc
                            ' The sale's exit, whose motive (VENTA CONTRA GUIA) names no movement, leaves by the sales movement.
                            BE_Kardex.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_venta", "S", "S")
                        End If

                        BE.TipoVenta = "C"
                        BE.idcanal = cboCanal.Codigo


                        ' The kardex entry goes in the inventory slot only when the sale affects
                        ' inventory. Otherwise Nothing is passed there.
                        Dim Id As Integer = Documento_Transaccion_BL.Nuevo(BE, BE_Vou, IIf(chAfectaInventario.EditValue = "S", BE_Kardex, Nothing), BEmovimiento, BE_Kardex, Nothing)


                        ' An id above zero means the document was created.
                        If Id > 0 Then
                            ' The guides' lines invoiced now leave their remaining quantity, as Facturar Guías leaves them; a consignment's lines are settled below, once.
                            If BE.flag_contra_guia = "S" And chkConsignacion.EditValue <> "S" Then Kardex_BL.facturarGuias(BE, Id)
                            If chkConsignacion.EditValue = "S" Then

                                ' Rebuilds the consignment details from TB, then records that
                                ' movement against the new document id.
                                preparaConsignacion()
                                Kardex_BL.movimientoKardex(BEConsignacion, 0, Id)
                                If Not IsNothing(padre) Then padre.actualizar()

                            End If

                            AlertControl1.Show(Me, "Nuevo Doc. Venta", "Se grabo el Doc. Venta", "Ok", My.Resources.ok)
                            ' Storing the new id before comodato lets the note reference this
                            ' document.
                            _Id_Registro = Id
                            Me.Tag = "DOCUMENTO-" & _Id_Registro
                            If General.CredencialSistema = General.eCredencial.RallaZo Then
                                comodato()
                            End If

                            If Not IsNothing(padre) Then padre.actualizar()
                            Me.Close()
                        Else
                            ' The save failed, so the return booked above is annulled. IdDoc is
                            ' cleared so the Catch block cannot annul it a second time.
                            AnularDevolucionConsignacion(IdDoc)
                            IdDoc = 0
                            AlertControl1.Show(Me, "Error", "No se grabo el Doc. Venta", "error", My.Resources.problema)
                        End If

                        Exit Sub

                    ElseIf Documento_Transaccion_BL.Actualiza(BE, BE_Vou, IIf(chAfectaInventario.EditValue = "S", BE_Kardex, Nothing), BEmovimiento) Then

                        AlertControl1.Show(Me, "Doc. Venta Actualizada", "Se actualizo el Doc. Venta", "Ok", My.Resources.ok)
                        ' On update the parent list is refreshed only under the RallaZo
                        ' credential.
                        If General.CredencialSistema = General.eCredencial.RallaZo Then
                            If Not IsNothing(padre) Then padre.actualizar()
                        End If
                        Me.Close()

                    Else
                        AlertControl1.Show(Me, "Error", "No se actualizo el Doc. Venta", "error", My.Resources.problema)
                        Exit Sub
                    End If

                End If
            End If
        Catch ex As Exception
            ' Annuls the consignment return if one was created before the error. When none was
            ' created, IdDoc is 0 and nothing happens.
            AnularDevolucionConsignacion(IdDoc)
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' Ignores ids of zero or less. The header is read first because annulment needs its audit id
    ''' and document code.
    ''' </summary>
    Private Sub AnularDevolucionConsignacion(IdDoc As Integer)
        If IdDoc > 0 Then
            Dim kardateo As Kardex_BE = Kardex_BL.Obtener_Cabecera(IdDoc)
            Kardex_BL.Anula(IdDoc, kardateo.IdAuditoria, kardateo.Codigo_Documento, 0, 0)
        End If
    End Sub


    ''' <summary>
    ''' Builds the consignment movement from TB rows that have a product code, so rows without one
    ''' are skipped.
    ''' </summary>
    Sub preparaConsignacion()
        Dim buscado = TB.Select("codigo_producto<>''")
        Dim miLista As New List(Of Kardex_BE.DetalleBE)
        Dim dhet As Kardex_BE.DetalleBE
        For Each datos As DataRow In buscado
            dhet = New Kardex_BE.DetalleBE
            dhet.Codigo_Producto = datos.Item("codigo_producto")
            ' Format with "n4" turns the quantity into text with four decimals, for example 2.5
            ' into "2.5000", using the current culture's separators.
            dhet.Cantidad = Format(datos.Item("cantidad"), "n4")
            ' Each line keeps the idkardex from its grid row, which ties it to that row's kardex
            ' entry.
            dhet.Idkardex = datos.Item("idkardex")
            miLista.Add(dhet)
        Next
        BEConsignacion.Detalles = miLista
    End Sub

    ''' <summary>
    ''' Offered only after a new sale is saved under the RallaZo credential. The note is opened as
    ''' a sibling MDI child with the sale's seller, customer, project and id.
    ''' </summary>
    Sub comodato()
        Dim msg As New Mensaje_Confirmacion
        msg.Titulo = "Comodato"
        msg.Mensaje = "¿Desea generar una Nota Comodato?"
        msg.ShowDialog()
        ' Unlike Grabar, only the answer is checked here, not the dialog's Tag.
        If msg.Respuesta Then
            Dim x As New ComodatoEdit
            x.MdiParent = Me.MdiParent
            x.Idvendedor = cboVendedor.Codigo
            x.Idcliente = busCliente.Codigo
            x.IdOrdenDistribucion = busProyecto.Codigo
            x.Idtransaccion = _Id_Registro
            ' The reference is the series, a hyphen and the number padded to six digits, for
            ' example series B1 and number 42 give "B1-000042".
            x.txtReferencia.EditValue = cbSerie.Text + "-" + Format(txtNumero.EditValue, "000000")
            x.Show()
        End If
    End Sub

End Class
