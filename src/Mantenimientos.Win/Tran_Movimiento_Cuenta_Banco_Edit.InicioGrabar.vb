' Loads and saves one bank-account movement, either an income or an expense ("E" in
' _Ingreso_Egreso), on an editing form. Inicio fills the lookups, then branches on _Id_Registro: 0
' prepares an empty new movement, anything else loads header BE and detail table TB and locks
' buttons for closed periods or automatic movements. Grabar commits the grid edit, then checks the
' period, the header and the detail rows and asks for confirmation. It then calls
' Grabar_Movimiento_Cuenta_Banco_Ingreso_Egreso and either inserts or updates through
' Movimiento_Cuenta_Banco_BL. After an insert it stores the new keys and reruns Inicio, so the
' form switches into edit mode for the saved record.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.Configuration
Imports System.Data

Partial Public Class Tran_Movimiento_Cuenta_Banco_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"



#End Region


    ''' <summary>
    ''' Prepares the form from _Id_Registro, _Codigo_Banco, _Cuenta_Banco and the period fields;
    ''' both branches end by binding TB to the grid.
    ''' </summary>
    Sub Inicio()
        Try
            Valida_Usuario()


            cbTipoAuxiliar.Properties.DataSource = Varios_BL.Lista_CB_Tipo_Persona
            '-------------------------------------------------------------------
            Dim Dr As DataRow()
            ' The project fields show only when the setting is exactly "S"; any other value or a
            ' missing key hides them.
            Dim Mostrar_Proyecto As String = ConfigurationManager.AppSettings("flag_requiere_proyecto")
            If Mostrar_Proyecto = "S" Then
                lbProyecto.Visible = True
                busProyecto.Visible = True
            Else
                lbProyecto.Visible = False
                busProyecto.Visible = False
            End If

            TB_Banco_Cuenta = Cuenta_Banco_BL.Lista_CB("")
            cbBancoCuenta.Properties.DataSource = TB_Banco_Cuenta
            ' Takes the first row matching both the bank code and the account and sets its
            ' "indice" as the combo value; with no match the combo stays empty.
            Dr = TB_Banco_Cuenta.Select("codigo_banco='" & _Codigo_Banco & "' AND cuenta_banco='" & _Cuenta_Banco & "'")
            For Each Fila As DataRow In Dr
                cbBancoCuenta.EditValue = Fila("indice")
                Exit For
            Next
            '-------------------------------------------------------------------

            '----------------------------------------------------
            'Para saber que operacion se va hacer
            'si _Id_Registro = 0   Nuevo
            If _Id_Registro = 0 Then
                cbBancoCuenta.Enabled = True

                btnImprimir.Enabled = False
                btnVerAsiento.Enabled = False
                btnCambiarDetalle.Enabled = False

                ' Inside the current month the dates default to today; otherwise to the period's
                ' last day. DateSerial with day 0 of the next month returns that last day, e.g.
                ' month 12 rolls to day 0 of the next year's January, giving 31.
                If Now.Year = _Anio And Now.Month = _Mes Then
                    deFechaEmision.EditValue = Now
                    defechaDoc.EditValue = Now
                Else
                    deFechaEmision.EditValue = New Date(_Anio, _Mes, DateSerial(_Anio, _Mes + 1, 0).Day)
                    defechaDoc.EditValue = New Date(_Anio, _Mes, DateSerial(_Anio, _Mes + 1, 0).Day)
                End If

                Me.Text = IIf(_Ingreso_Egreso = "E", "Egreso", "Ingreso")

                ' Empty keys and 0 are used only to get the detail table's columns; the rows are
                ' cleared so the grid starts empty but typed.
                TB = Movimiento_Cuenta_Banco_BL.Listar_Todos_Detalles("", "", 0)
                TB.Rows.Clear()

                cbBancoCuenta.Focus()
            Else
                ' For a saved record the account and emission date are locked; the emission date
                ' also drives the closed-period check below.
                cbBancoCuenta.Enabled = False
                deFechaEmision.Enabled = False

                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True
                btnCambiarDetalle.Enabled = True

                BE = Movimiento_Cuenta_Banco_BL.Obtener_Cabecera(_Codigo_Banco, _Cuenta_Banco, _Id_Registro)
                Automatico = BE.Automatico
                IdVoucher = BE.IdVoucher
                IdAuditoria = BE.IdAuditoria

                txtTipoCambio.EditValue = BE.Tipo_Cambio
                txtConcepto.EditValue = BE.Descripcion
                cbTipoAuxiliar.EditValue = BE.Tipo_Persona

                busAuxiliar.Codigo = BE.IdPersona
                txtResponsable.EditValue = BE.Responsable

                ' A project id of 0 or less leaves the project picker untouched.
                If BE.IdProyecto > 0 Then busProyecto.Codigo = BE.IdProyecto
                deFechaEmision.EditValue = BE.Fecha
                defechaDoc.EditValue = BE.Fecha_Documento_Caja
                busDocumento.Codigo = BE.Codigo_Documento
                txtDocumento.EditValue = BE.Documento

                ' The stored header's type replaces whatever type the form was opened with, so the
                ' title and the book setting chosen later match the record.
                _Ingreso_Egreso = BE.Ingreso_Egreso
                TB = Movimiento_Cuenta_Banco_BL.Listar_Todos_Detalles(_Codigo_Banco, _Cuenta_Banco, _Id_Registro)

                If _Ingreso_Egreso = "E" Then
                    Me.Text = "Egreso (# " & _Id_Registro & ")"
                Else
                    Me.Text = "Ingreso (# " & _Id_Registro & ")"
                End If

                If BE.Automatico = "S" Then
                    Me.Text = Me.Text & " - Movimiento Automatico"
                End If


                ' The book code comes from the "codigo_libro_egreso" or "codigo_libro_ingreso"
                ' setting; a result of "S" disables all editing and saving buttons.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, ConfigurationManager.AppSettings(IIf(_Ingreso_Egreso = "E", "codigo_libro_egreso", "codigo_libro_ingreso"))) = "S" Then
                    Me.Text = Me.Text & " - Periodo Cerrado"

                    btnNoRegistrado.Enabled = False
                    btnEditar.Enabled = False
                    btnEliminar.Enabled = False
                    btnGrabar.Enabled = False
                    btnCambiarDetalle.Enabled = False
                End If

                ' Automatic movements are locked too, and additionally lose the accounting-entry
                ' button.
                If BE.Automatico = "S" Then
                    btnNoRegistrado.Enabled = False
                    btnEditar.Enabled = False
                    btnEliminar.Enabled = False
                    btnGrabar.Enabled = False

                    btnVerAsiento.Enabled = False
                    btnCambiarDetalle.Enabled = False
                End If

                ' A header with a nonzero amount but no detail rows gets one synthetic row
                ' carrying the whole amount, debit for an expense and credit for an income. Its
                ' sequence is 1 because the table is empty.
                If TB.Rows.Count = 0 And Convert.ToDouble(BE.Importe) <> 0 Then
                    Dim Row As Data.DataRow = TB.NewRow
                    Row("secuencia") = TB.Rows.Count + 1
                    Row("cuenta") = ""
                    Row("partida") = ""
                    Row("codigo_concepto") = 0
                    Row("glosa") = ""
                    Row("tipo_persona") = 0
                    Row("idpersona") = 0
                    Row("persona") = ""
                    Row("analitico_contable") = ""

                    Row("codigo_documento") = ""
                    Row("documento") = ""
                    Row("centro_costo") = ""
                    If _Ingreso_Egreso = "E" Then
                        Row("dh") = "D"
                    Else
                        Row("dh") = "H"
                    End If

                    Row("importe") = BE.Importe
                    Row("fecha_emision") = BE.Fecha
                    Row("fecha_vence") = BE.Fecha
                    Row("codigo") = ""
                    Row("descripcion") = ""
                    Row("tipo") = ""
                    Row("idanexo") = 0

                    TB.Rows.Add(Row)
                End If

                busAuxiliar.Focus()
            End If
            ' Reached by both branches, so the grid always shows the current TB.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()

        Catch ex As Exception
            ' Errors are only shown in an alert, not rethrown, so the form may be left partly
            ' filled.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            ' Pushes any pending grid edit into TB so the checks below see it.
            GridView2.UpdateCurrentRow()


            ' Same closed-period test as in Inicio, but using the current emission date.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, ConfigurationManager.AppSettings(IIf(_Ingreso_Egreso = "E", "codigo_libro_egreso", "codigo_libro_ingreso"))) = "S" Then
                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If

            If Not Validar_Cabecera() Then
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los Detalles para realizar el Movimiento de " & IIf(_Ingreso_Egreso = "E", "Egreso", "Ingreso"), "error", My.Resources.problema)
                Exit Sub
            End If

            ' Stops at the first row whose amount is zero.
            For Each r As Data.DataRow In TB.Rows
                If r("importe") = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Importe", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            ' Rows are checked only for zero, so signed amounts can offset each other. For
            ' example, rows of 100 and -100 pass the loop above but total 0 and are rejected here.
            Dim importe_Doc As Decimal = 0
            For Each r As Data.DataRow In TB.Rows
                importe_Doc = importe_Doc + r("importe")
            Next

            If importe_Doc <= 0 Then
                AlertControl1.Show(Me, "Error", "El Importe Total del Movimiento de " & IIf(_Ingreso_Egreso = "E", "Egreso", "Ingreso") & " debe ser mayor a cero", "error", My.Resources.problema)
                Exit Sub
            End If

            Dim Msg As New Mensaje_Confirmacion
            Msg.Titulo = IIf(_Ingreso_Egreso = "E", "Egreso", "Ingreso")
            Msg.Mensaje = "¿Desea Grabar el movimiento de " & IIf(_Ingreso_Egreso = "E", "Egreso?", "Ingreso?")
            Msg.ShowDialog()

            ' Saving needs the dialog's Tag to be "1" and a positive answer; otherwise nothing
            ' happens and no message is shown.
            If Msg.Tag = "1" Then

                If Msg.Respuesta Then

                    ' Runs before either branch because both Nuevo and Actualiza take BE and
                    ' BE_Vou.
                    Grabar_Movimiento_Cuenta_Banco_Ingreso_Egreso()

                    If _Id_Registro = 0 Then

                        ' Nuevo's return value is treated as the new record id; any value of 0 or
                        ' less counts as a failure.
                        Dim _Retorno As Integer = Movimiento_Cuenta_Banco_BL.Nuevo(BE, BE_Vou, Nothing)
                        If _Retorno > 0 Then
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el movimiento de " & IIf(_Ingreso_Egreso = "E", "Egreso", "Ingreso"), "Ok", My.Resources.ok)

                            ' Storing the new keys lets the Inicio call below reload the record
                            ' through its edit branch; the same keys also build the form Tag.
                            _Id_Registro = _Retorno
                            _Codigo_Banco = BE.Codigo_Banco
                            _Cuenta_Banco = BE.Cuenta_Banco

                            If _Ingreso_Egreso = "E" Then
                                ' The parent list is refreshed only while it is visible.
                                If _Padre_E.Visible Then _Padre_E.Actualizar()
                                Me.Tag = "MOVIMIENTO-CUENTA-BANCO-EGRESO-" & _Codigo_Banco & "-" & _Cuenta_Banco & "-" & _Id_Registro
                            Else
                                If _Padre_I.Visible Then _Padre_I.Actualizar()
                                Me.Tag = "MOVIMIENTO-CUENTA-BANCO-INGRESO-" & _Codigo_Banco & "-" & _Cuenta_Banco & "-" & _Id_Registro
                            End If
                            ' Rerunning Inicio reloads BE and TB from storage and reapplies the
                            ' locks for closed periods and automatic movements.
                            Inicio()

                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo el movimiento de " & IIf(_Ingreso_Egreso = "E", "Egreso", "Ingreso"), "error", My.Resources.problema)
                        End If
                    Else
                        ' Updates keep the current keys, so the form is not reloaded; only the
                        ' parent list is refreshed.
                        If Movimiento_Cuenta_Banco_BL.Actualiza(BE, BE_Vou) Then
                            AlertControl1.Show(Me, "Actualizado", "Se actualizo el movimiento de " & IIf(_Ingreso_Egreso = "E", "Egreso", "Ingreso"), "Ok", My.Resources.ok)

                            If _Ingreso_Egreso = "E" Then
                                If _Padre_E.Visible Then _Padre_E.Actualizar()
                            Else
                                If _Padre_I.Visible Then _Padre_I.Actualizar()
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo el movimiento de " & IIf(_Ingreso_Egreso = "E", "Egreso", "Ingreso"), "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
