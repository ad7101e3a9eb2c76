' Finishes a cash-register closing by printing the closing ticket and turning the day's totals
' into a deposit closing. The button handler first requires the selected date to be before today.
' It then either calls CierreDeposito, or, on a zero-cash day with no rows from Existe, lets
' POS_Online users save a zero-cash closing directly. CierreDeposito copies the form's T_ totals,
' TBMov and bank fields into a CierreDeposito form, then saves it, shows it or warns, based on
' what Existe2 returns. Imprimir_Ticket_Fin needs Cadena, Ancho and Msje_Error set beforehand.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Public Class CierreCaja
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the store name centred to Ancho columns, then the prepared Cadena text, to a
    ''' temporary file. The buttons are re-enabled before the Msje_Error check, so they become
    ''' usable even when printing is skipped.
    ''' </summary>
    Sub Imprimir_Ticket_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnBuscar.Enabled = True
        Me.btnImprimir.Enabled = True
        Dim archivo As System.IO.StreamWriter
        ' A non-empty Msje_Error stops before any file is created.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Return
        End If
        Randomize()
        ' The setting and the number text are joined with no separator, so ruta_impresion_pos must
        ' end with a path separator for the file to land inside that folder.
        Dim nombre_archivo As String = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") + CStr(Rnd()) + ".txt"
        archivo = System.IO.File.CreateText(nombre_archivo)
        archivo.WriteLine(TelviZo.BusinessEntities.Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho))
        archivo.Write(Cadena)
        archivo.Close()
        ' The IsFacElectronica key must be present, since Equals is called on its value; only the
        ' exact text "1" selects ImpresionTicket_BL.
        If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
            Dim IMP As New ImpresionTicket_BL
            IMP.ImprimirTicket(nombre_archivo, "", 1)
        Else
            ' print /d: sends the file to the device named in puerto_impresion_pos, and the path
            ' is quoted so spaces survive. Shell returns without waiting, and the form then blocks
            ' for three seconds.
            Shell("print /d:" + System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + nombre_archivo + """", AppWinStyle.Hide)
            Threading.Thread.Sleep(3000)
        End If


    End Sub
    Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stops with an alert when valida_movimientos returns True, which the alert text ties to
    ''' payments not matching the sales list.
    ''' </summary>
    Sub CierreDeposito()
        Dim Dep As CierreDeposito
        If valida_movimientos() Then
            AlertControl1.Show(Me, "Cierre Caja", "Los Pagos no coinciden con la Lista de Ventas", "Revisar", My.Resources.problema)
            Exit Sub
        End If

        Dim dt_validar As New DataTable
        IDGRUPODEPOSITO = ""
        CODIGO_ESTADO = ""
        dt_validar = TelviZo.BusinessLogic.CierreCaja_BL.Existe2(Me.deFechaInicio.EditValue, CInt(IdEmpresa), CInt(IdSucursal), Codigo_Banco, Cuenta_Banco)
        ' Only the last row's values survive the loop, and nulls become empty strings so the
        ' comparisons below treat them as absent.
        For Each R As DataRow In dt_validar.Rows
            IDGRUPODEPOSITO = IIf(IsDBNull(R.Item("IDGRUPODEPOSITO")), "", R.Item("IDGRUPODEPOSITO"))
            CODIGO_ESTADO = IIf(IsDBNull(R.Item("CODIGO_ESTADO")), "", R.Item("CODIGO_ESTADO"))
        Next


        Dep = New CierreDeposito
        ' Soles cash adds sales, returns and currency-exchange totals as stored, and dollars add
        ' sales and exchange. For example, 500, 20 and 30 give 550 soles.
        Dep.VENTA_EFECTIVO_SOLES = T_Efectivo_S + Me.T_Devolucion_Efectivo_S + T_Cambio_Moneda_S
        Dep.VENTA_EFECTIVO_DOLARES = Me.T_Efectivo_D + Me.T_Cambio_Moneda_D
        Dep.Tabla = Me.TBMov
        Dep.FECHA_CIERRE = Me.deFechaInicio.EditValue
        Dep.VENTA_EFECTIVO_SOLES = T_Efectivo_S + Me.T_Devolucion_Efectivo_S + T_Cambio_Moneda_S
        Dep.VENTA_EFECTIVO_DOLARES = Me.T_Efectivo_D + Me.T_Cambio_Moneda_D
        Dep.VENTA_NOEFECTIVO_TARJETAS = Me.T_Tarjetas_S
        Dep.VENTA_NOEFECTIVO_OTROS = Me.T_Otros_S
        Dep.FONDO_CAJA = Me.T_Fondo_Caja_S
        ' The petty-cash balance is the plain sum of the two totals; with 100 and -40 it is 60.
        Dep.SALDO_CAJA_CHICA = Me.T_Ingreso_Efectivo_S + Me.T_Salida_Efectivo_S
        ' Dep always starts in state "43", whatever state Existe2 found; only the group id carries
        ' over.
        Dep.CODIGO_ESTADO = "43"
        Dep.IDEMPRESA = Me.IdEmpresa
        Dep.IDSUCURSAL = Me.IdSucursal
        Dep.NOMBRECAJA = Me.cbCaja.Text
        Dep.idmodulo = Me.idmodulo
        Dep.CODIGO_BANCO = Me.Codigo_Banco
        Dep.CUENTA_BANCO = Me.Cuenta_Banco
        Dep.IDGRUPODEPOSITO = IDGRUPODEPOSITO

        ' Existe2's last row decides the path: no group and no state saves a new closing, a group
        ' in state "15" opens the deposit screen, and no group in state "43" only warns. Any other
        ' pair does nothing. With no rows, both fields stay cleared, as they are before the lookup.
        If IDGRUPODEPOSITO = "" And CODIGO_ESTADO = "" Then
            Dep.CargarDatos()
            Dep.Grabar()
        ElseIf IDGRUPODEPOSITO <> "" And CODIGO_ESTADO = "15" Then
            Dep.ShowDialog()
        ElseIf IDGRUPODEPOSITO = "" And CODIGO_ESTADO = "43" Then
            AlertControl1.Show(Me, "Cierre Caja", "Cierre con Deposito Pendiente", "Ok", My.Resources.process)
        End If

    End Sub

    ''' <summary>
    ''' Takes the branch from the idsucursal app setting rather than the form's IdSucursal, together
    ''' with the selected start date.
    ''' </summary>
    Function valida_movimientos() As Boolean
        Return TelviZo.BusinessLogic.CierreCaja_BL.Valida_Movimientos(CInt(System.Configuration.ConfigurationManager.AppSettings("idsucursal")), Me.deFechaInicio.EditValue)
    End Function

    Private Sub btnCerrarDeposito_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrarDeposito.ItemClick
        ' Both sides are moved to 23:59 of their day, so the test compares calendar dates: a
        ' closing dated today or later is refused, while yesterday passes.
        If TelviZo.BusinessEntities.Definiciones.MiFecha(Me.deFechaInicio.EditValue.Date.AddHours(23).AddMinutes(59)) < TelviZo.BusinessEntities.Definiciones.MiFecha(Now.Date.AddHours(23).AddMinutes(59)) Then


            ' Any cash in either currency goes straight to CierreDeposito through the Else below,
            ' and only a zero-cash day consults Existe. For example, soles 0 and dollars 10 still
            ' take the Else.
            If (Me.T_Efectivo_S + Me.T_Devolucion_Efectivo_S + Me.T_Cambio_Moneda_S) = 0 And (Me.T_Efectivo_D + Me.T_Cambio_Moneda_D) = 0 Then
                ' The result is kept in TRCierreDeposito; any row sends the zero-cash day down the
                ' normal CierreDeposito path.
                Me.TRCierreDeposito = TelviZo.BusinessLogic.CierreCaja_BL.Existe(Me.deFechaInicio.EditValue, CInt(IdEmpresa), CInt(IdSucursal), Codigo_Banco, Cuenta_Banco)


                If Me.TRCierreDeposito.Rows.Count > 0 Then
                    Me.CierreDeposito()
                Else
                    ' With no row, Comercial is refused, POS_Online may confirm a zero-cash
                    ' closing, and any other module gets no response.
                    Select Case Me.idmodulo
                        Case General.eModulo.Comercial
                            AlertControl1.Show(Me, "Error", "Ud. no puede realizar el Cierre de esta Caja", "error", My.Resources.problema)
                        Case General.eModulo.POS_Online
                            Dim Msg As New Mensaje_Confirmacion
                            Msg.Titulo = "Confirmacion Deposito"
                            Msg.Mensaje = "Esta seguro de cerrar deposito sin ventas en efectivo?"
                            Msg.ShowDialog()
                            ' Tag must be "1" before Respuesta is read; if the dialog closes
                            ' without setting Tag, nothing is saved.
                            If Msg.Tag = "1" Then
                                If Msg.Respuesta Then
                                    ' Records zero cash and zero deposit amounts with empty
                                    ' per-currency bank fields and state "15". The card, other,
                                    ' fund and petty-cash totals are taken from the form as they
                                    ' stand.
                                    Dim CierreDeposito As New TelviZo.BusinessEntities.CierreCaja_BE
                                    CierreDeposito.FECHA_CIERRE = Me.deFechaInicio.EditValue
                                    CierreDeposito.FECHA_DEPOSITO = Now
                                    CierreDeposito.VENTA_EFECTIVO_SOLES = 0
                                    CierreDeposito.VENTA_EFECTIVO_DOLARES = 0
                                    CierreDeposito.VENTA_NOEFECTIVO_TARJETAS = Me.T_Tarjetas_S
                                    CierreDeposito.VENTA_NOEFECTIVO_OTROS = Me.T_Otros_S
                                    CierreDeposito.FONDO_CAJA = Me.T_Fondo_Caja_S
                                    CierreDeposito.SALDO_CAJA_CHICA = Me.T_Ingreso_Efectivo_S + Me.T_Salida_Efectivo_S
                                    CierreDeposito.CODIGO_ESTADO = "15"
                                    CierreDeposito.OBSERVACION = ""
                                    CierreDeposito.TIPO_CAMBIO_COMERCIAL = System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")
                                    CierreDeposito.IDEMPRESA = Me.IdEmpresa
                                    CierreDeposito.IDSUCURSAL = Me.IdSucursal
                                    CierreDeposito.CODIGO_BANCO = Me.Codigo_Banco
                                    CierreDeposito.CUENTA_BANCO = Me.Cuenta_Banco
                                    CierreDeposito.IMPORTE_SOLES = 0
                                    CierreDeposito.IMPORTE_DOLARES = 0
                                    CierreDeposito.CODIGO_BANCO_SOLES = ""
                                    CierreDeposito.CUENTA_BANCO_SOLES = ""
                                    CierreDeposito.CODIGO_MONEDA_SOLES = ""
                                    CierreDeposito.IMPORTES_SOLES = 0
                                    CierreDeposito.NUMERO_OPERACION_SOLES = ""
                                    CierreDeposito.CODIGO_BANCO_DOLARES = ""
                                    CierreDeposito.CUENTA_BANCO_DOLARES = ""
                                    CierreDeposito.CODIGO_MONEDA_DOLARES = ""
                                    CierreDeposito.IMPORTES_DOLARES = 0
                                    CierreDeposito.NUMERO_OPERACION_DOLARES = ""
                                    CierreDeposito.MAQUINA_CREACION = TelviZo.BusinessEntities.Definiciones.Maquina
                                    CierreDeposito.USUARIO_CREACION = System.Configuration.ConfigurationManager.AppSettings("usuario_id")
                                    ' Nuevo receives the entity, TBMov and the column name
                                    ' "IDGRUPODEPOSITO", and its Boolean result picks the success
                                    ' or error alert.
                                    If TelviZo.BusinessLogic.CierreCaja_BL.Nuevo(CierreDeposito, Me.TBMov, "IDGRUPODEPOSITO") Then
                                        AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo cierre: " & CierreDeposito.FECHA_CIERRE, "Ok", My.Resources.ok)
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                                    End If
                                End If
                            Else
                            End If

                    End Select
                End If

            Else
                ' Inside the POS_Online branch a local variable shares this name, but here it
                ' resolves to the form's CierreDeposito method.
                CierreDeposito()
            End If

        Else
            AlertControl1.Show(Me, "Denegado", "Fecha de deposito tiene que ser posterior a la fecha del cierre", "error", My.Resources.problema)
        End If
    End Sub

End Class
