' Builds a receipt titled TICKET DE SEPARACION as a text file of printer control sequences and
' 40-column lines, and can send that file to a printer port. It also switches the shared search
' box between product, seller, customer and staff lookups, and loads cross-promotion tables. The
' receipt reads form-level state set elsewhere on the form: the item table Tabla, the payment
' table Tabla_FPV, BESep for totals and dates, SPago, Flag_Dinero_Sep, the seller fields and the
' Aux_* customer fields. All of these must be filled before printing. Store data, currency label,
' output folder and printer port all come from AppSettings.
Imports System.Configuration
Imports TelviZo
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the ticket for NroDoc to a file and, when Imprimir is True, sends it to the printer.
    ''' The file is written either way. Its name is the ruta_impresion_pos setting with a random
    ''' number from Rnd and ".txt" appended, so that setting must end with a path separator to land
    ''' inside a folder. Any exception is caught and shown in an alert, so callers never see it.
    ''' </summary>
    Public Sub Separacion_Imprimir_Ticket(ByVal NroDoc As Integer,
                                          ByVal Imprimir As Boolean)

        ' Declared outside the Try so the Catch block can close the writer if the failure happens
        ' after the file was opened.
        Dim sw As IO.StreamWriter = Nothing
        Try
            Dim rowCopy As DataRow
            Dim Size_Impresion As Integer = 40

            ' Seeds Rnd from the system timer so successive tickets get different file names.
            Randomize()

            Dim NameFile As String = ConfigurationManager.AppSettings("ruta_impresion_pos") &
                                     Rnd() & ".txt"

            sw = IO.File.CreateText(NameFile)

            Dim Filas_AFC = Tabla_FPV.Select("codigo_forma_pagoventa='001'")

            '*****************************************************
            '****************Seteando Tickera*********************
            '*****************************************************
            If Filas_AFC.Length > 0 Then
                ' This sequence is written only when at least one payment row has code '001'. If
                ' Select returns no rows, nothing is written here.
                sw.WriteLine(Chr(27) & "p" & 0)
            End If


            '****Titulo Ticket de Venta****
            sw.WriteLine(Centrar_Impresion("TICKET DE SEPARACION", Size_Impresion))
            ' Size_Impresion is the ticket width. Separators and padded lines are built to these
            ' 40 columns.
            sw.WriteLine(StrDup(Size_Impresion, "="))
            '*************************
            '****Datos de la Tienda****
            '*************************
            'Font Doble Altura y Largo
            sw.WriteLine(Chr(27) & "!" & Chr(17))
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Size_Impresion))
            'Font Normal
            sw.WriteLine(Chr(27) & "@")
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Size_Impresion))
            sw.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), Size_Impresion))
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Size_Impresion))
            sw.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), Size_Impresion))
            sw.WriteLine(StrDup(Size_Impresion, "="))

            sw.WriteLine(("Maq.Regist.Nro : " & ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(Size_Impresion))

            ' The format pads the number to six digits, so 42 prints as 000042.
            sw.WriteLine(("# Separacion   : " & Format(NroDoc, "000000")).PadRight(Size_Impresion))
            ' Taking .Date leaves a midnight time, and VB string conversion omits a midnight time,
            ' so only the date prints.
            sw.WriteLine(("Fecha          : " & BESep.Fecha.Date).PadRight(Size_Impresion))

            sw.WriteLine(("Fecha de Recojo: " & BESep.Fecha_Recojo.Date).PadRight(Size_Impresion))
            sw.WriteLine(StrDup(Size_Impresion, "="))
            ' The header spans 16+2+5+2+7+1+5 = 38 columns.
            sw.WriteLine(("  Descripcion   ").PadLeft(16) + "  " + "Cant.".PadLeft(5) + "  " + "P.Unit.".PadLeft(7) + " " + "Total".PadLeft(5))
            sw.WriteLine(StrDup(Size_Impresion, "="))

            '****Detalle de la Venta****

            Dim Precio_Neto As Decimal


            For Each rowCopy In Tabla.Rows


                ' With "S", the net price is rounded to a whole number. For example, 12.50 with a
                ' 10% discount gives 11.25, which prints as 11. Otherwise 11.25 is kept.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Precio_Neto = Math.Round(rowCopy("precio_unitario") - ((rowCopy("porcentaje_descuento") / 100) * rowCopy("precio_unitario")))
                Else
                    Precio_Neto = CDec(rowCopy("precio_unitario") - ((rowCopy("porcentaje_descuento") / 100) * rowCopy("precio_unitario")))
                End If


                sw.WriteLine(rowCopy("codigo_producto").ToString.PadRight(Size_Impresion))
                ' Names longer than 16 characters are cut to their first 16 so the columns after
                ' them stay aligned.
                If rowCopy("producto").ToString.Length > 16 Then
                    ' A detail row spans 16+2+5+2+5+2+7 = 39 columns. PadLeft never truncates, so
                    ' wider numbers push the line past that width.
                    sw.WriteLine(rowCopy("producto").Substring(0, 16).ToString.PadRight(16) &
                                  "  " &
                                  Format(rowCopy("cantidad"), "n").PadLeft(5) &
                                  "  " &
                                  Format(Precio_Neto, "n").PadLeft(5) &
                                  "  " &
                                  Format(rowCopy("importe_subtotal"), "n").PadLeft(7))
                Else
                    sw.WriteLine(rowCopy("producto").ToString.PadRight(16) &
                                  "  " &
                                  Format(rowCopy("cantidad"), "n").PadLeft(5) &
                                  "  " &
                                  Format(Precio_Neto, "n").PadLeft(5) &
                                  "  " &
                                  Format(rowCopy("importe_subtotal"), "n").PadLeft(7))
                End If


            Next

            ' Ten "=" are right-aligned in 40 columns, that is, 30 spaces then the rule under the
            ' amount column.
            sw.WriteLine(StrDup(10, "=").PadLeft(Size_Impresion))

            ' Sub Total and Descuento lines appear only when there is a discount. Without one, the
            ' ticket shows just Total.
            If Convert.ToDouble(BESep.Importe_Descuento) > 0 Then
                ' Each label is right-aligned to 30 columns and each amount to 9, so the amounts
                ' line up in columns 31 to 39.
                sw.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_SubTotal, "n").PadLeft(9))
                sw.WriteLine(("Descuento " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_Descuento, "n").PadLeft(9))
            End If
            sw.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_Total, "n").PadLeft(9))
            sw.WriteLine(StrDup(10, "=").PadLeft(Size_Impresion))

            '*****Forma de Pago
            For Each Format_Row As DataRow In Tabla_FPV.Rows
                '**************************************************************************
                '************************Escribo Detalle de la Venta***********************
                '**************************************************************************

                If Format_Row("codigo_forma_pagoventa") = "001" And Format_Row("codigo_moneda") = "02" Then 'AFECTO
                    ' For payment code '001' with currency '02', the row's importe is shown in
                    ' parentheses beside the name, and importe_total sits in the amount column.
                    sw.WriteLine((Format_Row("abreviado") & "(" & Format(Format_Row("importe"), "n") & ")").ToString.PadLeft(30) & Format(Format_Row("importe_total"), "n").PadLeft(9))

                ElseIf Format_Row("codigo_forma_pagoventa") = "001" And Format_Row("codigo_moneda") = "01" Then 'AFECTO
                    sw.WriteLine((Format_Row("abreviado").ToString.PadLeft(30)) & Format(Format_Row("importe_total"), "n").PadLeft(9))


                ElseIf Format_Row("codigo_forma_pagoventa") = "000" Then
                    ' For code '000', the absolute value is printed, so a stored -5.00 shows as
                    ' 5.00.
                    sw.WriteLine((Format_Row("abreviado").ToString.PadLeft(30)) & Format(Math.Abs(Format_Row("importe_total")), "n").PadLeft(9))

                Else
                    ' When the short name equals a space followed by the currency label, the full
                    ' forma_pagoventa name is printed instead.
                    If Format_Row("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                        sw.WriteLine((Format_Row("abreviado").ToString.PadLeft(30)) & Format(Format_Row("importe_total"), "n").PadLeft(9))
                    Else
                        sw.WriteLine((Format_Row("forma_pagoventa").ToString.PadLeft(30)) & Format(Format_Row("importe_total"), "n").PadLeft(9))
                    End If

                End If

            Next

            ' When Flag_Dinero_Sep is True, the balance is the whole Importe_Total. Otherwise
            ' SPago is subtracted: a total of 100 with SPago 30 prints Saldo 70.00.
            If Flag_Dinero_Sep = True Then
                sw.WriteLine(("Saldo " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_Total, "n").PadLeft(9))
            Else
                sw.WriteLine(StrDup(10, "=").PadLeft(Size_Impresion))
                sw.WriteLine(("Saldo " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_Total - SPago, "n").PadLeft(9))
            End If

            sw.WriteLine(StrDup(Size_Impresion, " "))
            ' "Cliente: " is 9 characters, so keeping 31 characters of the name fills exactly 40
            ' columns.
            If Aux_Desc.Length > 31 Then
                sw.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(Size_Impresion))
            Else
                sw.WriteLine(("Cliente: " & Aux_Desc).PadRight(Size_Impresion))
            End If

            sw.WriteLine(StrDup(Size_Impresion, " "))
            ' Each label and its value go on separate lines. The values are written as they are,
            ' without padding or truncation.
            sw.WriteLine(("D.N.I.   : "))
            sw.WriteLine((Aux_Identidad))

            sw.WriteLine(StrDup(Size_Impresion, " "))
            sw.WriteLine(("Telefono : "))
            sw.WriteLine((Aux_Telefono))
            sw.WriteLine(StrDup(Size_Impresion, " "))
            sw.WriteLine(("E - Mail : "))
            sw.WriteLine((Aux_EMail))
            sw.WriteLine(StrDup(Size_Impresion, " "))
            sw.WriteLine(("Firma : "))
            sw.WriteLine(StrDup(Size_Impresion, "_"))

            sw.WriteLine(StrDup(Size_Impresion, " "))

            ' The seller line is printed only when a seller code above zero has been set.
            If Vend_Codigo > 0 Then
                sw.WriteLine(("Vendedor: " & Vend_Desc).PadRight(Size_Impresion))
            End If


            ' "H:mm" pads the minutes, so 09:05 prints as 9:05. The user part is padded to 22
            ' and the date part to 16.
            sw.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BESep.Fecha.Date & " " & Format(BESep.Fecha, "H:mm")).PadLeft(16))

            '*****************************************************
            '****************Seteando Impresora*******************
            '*****************************************************
            sw.WriteLine(Chr(27) & "d" & Chr(8))
            sw.WriteLine(Chr(27) & "i")
            ' Closing flushes the writer, so the whole ticket is on disk before the print command
            ' reads the file.
            sw.Close()

            If Imprimir = True Then
                ' Runs the shell print command against the configured port in a hidden window. The
                ' quotes keep a file path with spaces intact.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & NameFile & """", AppWinStyle.Hide)
                ' Shell returns once the command starts, so this pauses the calling thread three
                ' seconds after launching it.
                Threading.Thread.Sleep(3000)
            End If

        Catch ex As Exception
            ' Releases the file handle before the error is shown. The partly written file is left
            ' in place.
            If sw IsNot Nothing Then sw.Close()
            AlertControl1.Show(Me, "Error",
                        "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                        ex.Message,
                        My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' With Btn True, Tipo_Btn picks the lookup mode: 1 product, 2 seller, 3 customer, 4 staff. Any
    ''' other value, including the default 0, changes no mode and only clears and focuses the input.
    ''' With Btn False, the panel goes back to product lookup after the labels and totals are
    ''' refreshed.
    ''' </summary>
    Public Sub Validar_Panel_Producto(ByVal Btn As Boolean, Optional ByVal Tipo_Btn As Integer = 0)
        If Btn = True Then
            If Tipo_Btn = 1 Then
                'Producto
                Me.btnVendedor.Checked = False
                Me.btnCliente.Checked = False
                Me.btnVale.Checked = False
                Me.btnCupon.Checked = False
                Me.btnEliminarCupon.Checked = False
                Me.lbGeneral.Text = "Producto: "
                ' Each mode unchecks the other toggle buttons and sets busGeneral's search type,
                ' filter and add/edit permissions.
                Me.busGeneral.TipoBusqueda = eBusqueda_Nuevo.PRODUCTOS_VENTAS
                Me.busGeneral.Filtro = Nothing
                Me.busGeneral.Agregar = False
                Me.busGeneral.Editar = False
                Me.btnEditarCliente.Visible = False
                Me.busGeneral.Flag_Sede_Central = False

            ElseIf Tipo_Btn = 2 Then
                'Vendedor
                Me.btnProducto.Checked = False
                Me.btnCliente.Checked = False
                Me.btnVale.Checked = False
                Me.btnCupon.Checked = False
                Me.btnEliminarCupon.Checked = False
                Me.lbGeneral.Text = "Vendedor: "
                Me.busGeneral.TipoBusqueda = eBusqueda_Nuevo.EMPLEADO
                Me.busGeneral.Filtro = Nothing
                Me.busGeneral.Agregar = False
                Me.busGeneral.Editar = False
                Me.btnEditarCliente.Visible = False
                Me.busGeneral.Flag_Sede_Central = False

            ElseIf Tipo_Btn = 3 Then
                'Cliente
                Me.btnProducto.Checked = False
                Me.btnVendedor.Checked = False
                Me.btnVale.Checked = False
                Me.btnCupon.Checked = False
                Me.btnEliminarCupon.Checked = False
                Me.lbGeneral.Text = "Cliente: "
                Me.busGeneral.TipoBusqueda = eBusqueda_Nuevo.LISTADO_PERSONAS
                ' Only the customer mode sets a filter, allows adding and editing, and shows the
                ' edit-client button.
                Me.busGeneral.Filtro = "a.tipo_persona=1"
                Me.busGeneral.Agregar = True
                Me.busGeneral.Editar = True
                Me.btnEditarCliente.Visible = True
                Me.busGeneral.Flag_Sede_Central = False
            ElseIf Tipo_Btn = 4 Then
                'Personal
                Me.btnProducto.Checked = False
                Me.btnVendedor.Checked = False
                Me.btnCliente.Checked = False
                Me.btnVale.Checked = False
                Me.btnCupon.Checked = False
                Me.btnEliminarCupon.Checked = False
                Me.lbGeneral.Text = "Personal: "
                Me.busGeneral.TipoBusqueda = eBusqueda_Nuevo.RRHH_Mantenimientos
                Me.busGeneral.Filtro = Nothing
                Me.busGeneral.Agregar = False
                Me.busGeneral.Editar = False
                Me.btnEditarCliente.Visible = False
                ' The staff mode is the only branch that sets Flag_Sede_Central to True.
                Me.busGeneral.Flag_Sede_Central = True
            End If

            ' Parses the setting as a Boolean. When it is True, input goes through the UcLetras
            ' on-screen keyboard popup. Otherwise busGeneral's own text box is cleared and
            ' focused.
            If CBool(ConfigurationManager.AppSettings("flag_touch_panel")) Then
                Me.UcLetras.EditValue = ""
                Me.UcLetras.Visible = True

                Me.UcLetras.popTexto.ShowPopup()
            Else
                Me.busGeneral.popTexto.EditValue = ""
                Me.busGeneral.Focus()
            End If
        Else
            ' This reset path leaves busGeneral.Filtro and the Vale, Cupon and EliminarCupon
            ' toggles untouched. It hides UcLetras whatever the touch setting is.
            Actualizar_Labels()
            ActualizaPagoPuntosGaldabex()
            Me.btnProducto.Checked = True
            Me.btnVendedor.Checked = False
            Me.btnCliente.Checked = False
            Me.lbGeneral.Text = "Producto: "
            Me.busGeneral.TipoBusqueda = eBusqueda_Nuevo.PRODUCTOS_VENTAS
            Me.busGeneral.Agregar = False
            Me.busGeneral.Editar = False
            Me.btnEditarCliente.Visible = False
            Me.busGeneral.Flag_Sede_Central = False
            Me.UcLetras.EditValue = ""
            Me.UcLetras.Visible = False
            Me.busGeneral.popTexto.EditValue = ""
            Me.busGeneral.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Loads the cross promotions in force for the idsucursal branch. It then picks which
    ''' customer-promotion list to load, depending on whether any of those promotions has
    ''' flag_acumulable "S".
    ''' </summary>
    Public Sub promocionesCruzadas()
        Dim BL As New BusinessLogic.PromocionesCruzadas_BL
        Dim flag As String = "N"

        TBPromocionesCruzadas = BL.PromocionesCruzadasVigentes(CInt(ConfigurationManager.AppSettings("idsucursal")))

        ' The loop stops at the first "S". If there is none, flag ends as the last row's value. If
        ' the table is empty, flag stays "N".
        For Each dr As DataRow In TBPromocionesCruzadas.Rows
            flag = CStr(dr("flag_acumulable"))
            If flag = "S" Then
                Exit For
            End If
        Next

        ' For example, rows N, N, S stop at S, so code 0 is passed. Rows N, N, or no rows at all,
        ' pass the current customer's Aux_Codigo.
        If flag.Equals("N") Then
            TBPromocionesCruzadasClientes = BL.PromocionesCruzadasClientes(Aux_Codigo)
        Else
            TBPromocionesCruzadasClientes = BL.PromocionesCruzadasClientes(0)
        End If

    End Sub


End Class
