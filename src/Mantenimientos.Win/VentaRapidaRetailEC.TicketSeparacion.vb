' Builds a 40-column separation ticket as a text file and can send it to a receipt printer,
' switches the form's shared search box between modes, and loads cross promotions. The ticket
' routine reads form state set elsewhere (BESep, Tabla, Tabla_FPV, the Aux_* customer fields,
' Vend_*, Flag_Dinero_Sep, SPago), so that state must be filled before it is called.
' Validar_Panel_Producto leaves only the chosen mode button checked and points busGeneral at a
' search type, or resets everything to product search. promocionesCruzadas fills
' TBPromocionesCruzadas and then picks the customer code used to load
' TBPromocionesCruzadasClientes.
Imports System.Configuration
Imports System.IO
Imports System.Drawing.Printing
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios.Funciones
Imports Reportes.Win
Imports RabbitMQ
Imports RabbitMQ.Client
Imports RabbitMQ.Client.Events

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Any error closes the file if it was opened and shows an alert, and nothing is rethrown, so
    ''' the caller cannot tell whether printing worked. When Imprimir is False the ticket file is
    ''' still written and left in the folder.
    ''' </summary>
    Sub Separacion_Imprimir_Ticket(ByVal NroDoc As Integer, ByVal Imprimir As Boolean)
        Dim impresora As StreamWriter = Nothing
        Try
            Dim Longitud_Linea As Integer = 40
            Randomize()
            ' The name is the configured folder plus the text of Rnd() plus ".txt". Randomize
            ' seeds from the timer, so successive tickets get different names. The folder setting
            ' is joined directly, so without a trailing path separator the random part runs into
            ' the folder name.
            Dim nombre_archivo As String = ConfigurationManager.AppSettings("ruta_impresion_pos") + CStr(Rnd()) + ".txt"
            impresora = File.CreateText(nombre_archivo)
            ' Flag_Efectivo is True when at least one payment row has code '001'. Only then is the
            ' control sequence below written at the top of the file.
            Dim Filas() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='001'")
            Dim Flag_Efectivo As Boolean = Filas.Length > 0
            Dim Importe_Entrega As Decimal
            If Flag_Efectivo = True Then impresora.WriteLine(Chr(27) + "p" + CStr(0))
            impresora.WriteLine(Definiciones.Centrar_Impresion("TICKET DE SEPARACION", Longitud_Linea))
            impresora.WriteLine(StrDup(Longitud_Linea, "="))
            ' Only the store name line sits between this sequence and the one after it, so only
            ' that line gets the changed print mode.
            impresora.WriteLine(Chr(27) + "!" + Chr(17))
            impresora.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Longitud_Linea))
            impresora.WriteLine(Chr(27) + "@")
            impresora.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Longitud_Linea))
            impresora.WriteLine(Definiciones.Centrar_Impresion("RUC : " + ConfigurationManager.AppSettings("ruc_pos"), Longitud_Linea))
            impresora.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Longitud_Linea))
            impresora.WriteLine(Definiciones.Centrar_Impresion("TELF. : " + ConfigurationManager.AppSettings("telefono_pos"), Longitud_Linea))
            impresora.WriteLine(StrDup(Longitud_Linea, "="))
            impresora.WriteLine(("Maq.Regist.Nro : " + ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(Longitud_Linea))
            impresora.WriteLine(("# Separacion   : " + Format(NroDoc, "000000")).PadRight(Longitud_Linea))
            impresora.WriteLine(("Fecha          : " + CStr(BESep.Fecha.Date)).PadRight(Longitud_Linea))
            impresora.WriteLine(("Fecha de Recojo: " + CStr(BESep.Fecha_Recojo.Date)).PadRight(Longitud_Linea))
            impresora.WriteLine(StrDup(Longitud_Linea, "="))
            ' The header columns are 16, 5, 7 and 5 characters wide, separated by two spaces, two
            ' spaces and one space, to match the item lines.
            impresora.WriteLine("  Descripcion   ".PadLeft(16) & "  " & "Cant.".PadLeft(5) & "  " & "P.Unit.".PadLeft(7) & " " & "Total".PadLeft(5))
            impresora.WriteLine(StrDup(Longitud_Linea, "="))
            ' For each item, Importe_Entrega is the unit price minus its discount percent. For
            ' example, price 50 with 10% discount gives 50 - 0.10*50 = 45. When redondea_igv_pos
            ' is "S" the result is rounded to a whole number, with halves going to the even
            ' neighbour (44.5 gives 44 and 45.5 gives 46).
            For Each row As DataRow In Tabla.Rows
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Importe_Entrega = Math.Round(row("precio_unitario") - ((row("porcentaje_descuento") / 100) * row("precio_unitario")))
                Else
                    Importe_Entrega = row("precio_unitario") - ((row("porcentaje_descuento") / 100) * row("precio_unitario"))
                End If
                impresora.WriteLine(row("codigo_producto").ToString.PadRight(Longitud_Linea))
                ' Names longer than 16 characters are cut and shorter ones are padded, so the
                ' number columns start at the same place. Amounts wider than their pad width, such
                ' as "1,234.50" in a 5-wide field, push the rest of the line to the right.
                If row("producto").ToString.Length > 16 Then
                    impresora.WriteLine(row("producto").Substring(0, 16).ToString.PadRight(16) _
                    & "  " & Format(row("cantidad"), "n").PadLeft(5) & "  " & Format(Importe_Entrega, "n").PadLeft(5) & "  " & Format(row("importe_subtotal"), "n").PadLeft(7))
                Else
                    impresora.WriteLine(row("producto").ToString.PadRight(16) _
                    & "  " & Format(row("cantidad"), "n").PadLeft(5) & "  " & Format(Importe_Entrega, "n").PadLeft(5) & "  " & Format(row("importe_subtotal"), "n").PadLeft(7))
                End If
            Next
            ' Ten '=' characters are right-aligned under the totals column.
            impresora.WriteLine(StrDup(10, "=").PadLeft(Longitud_Linea))
            ' The subtotal and discount lines appear only when there is a discount. Labels are
            ' right-aligned to 30 characters and amounts to 9, which uses 39 of the 40 columns.
            If BESep.Importe_Descuento > 0.0 Then
                impresora.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_SubTotal, "n").PadLeft(9))
                impresora.WriteLine(("Descuento " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_Descuento, "n").PadLeft(9))
            End If
            impresora.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_Total, "n").PadLeft(9))
            impresora.WriteLine(StrDup(10, "=").PadLeft(Longitud_Linea))
            ' The tests run in order. A '001' row in currency '02' shows its "importe" in
            ' parentheses after the abbreviation, and a '001' row in '01' shows only the
            ' abbreviation. A '000' row prints the absolute value, so a negative stored amount
            ' appears positive. Any other row prints its abbreviation unless that equals a space
            ' plus moneda_mn, in which case it prints the full forma_pagoventa name.
            For Each row As DataRow In Tabla_FPV.Rows
                If row("codigo_forma_pagoventa") = "001" And row("codigo_moneda") = "02" Then
                    impresora.WriteLine((row("abreviado") & "(" & Format(row("importe"), "n") & ")").ToString.PadLeft(30) & Format(row("importe_total"), "n").PadLeft(9))
                ElseIf row("codigo_forma_pagoventa") = "001" And row("codigo_moneda") = "01" Then
                    impresora.WriteLine(row("abreviado").ToString.PadLeft(30) & Format(row("importe_total"), "n").PadLeft(9))
                ElseIf row("codigo_forma_pagoventa") = "000" Then
                    impresora.WriteLine(row("abreviado").ToString.PadLeft(30) & Format(Math.Abs(row("importe_total")), "n").PadLeft(9))
                ElseIf row("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                    impresora.WriteLine(row("abreviado").ToString.PadLeft(30) & Format(row("importe_total"), "n").PadLeft(9))
                Else
                    impresora.WriteLine(row("forma_pagoventa").ToString.PadLeft(30) & Format(row("importe_total"), "n").PadLeft(9))
                End If
            Next
            ' When Flag_Dinero_Sep is True the balance is the full total. Otherwise an extra rule
            ' line is printed and the balance is the total minus SPago, for example 200 - 80 =
            ' 120.
            If Flag_Dinero_Sep = True Then
                impresora.WriteLine(("Saldo " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(BESep.Importe_Total, "n").PadLeft(9))
            Else
                impresora.WriteLine(StrDup(10, "=").PadLeft(Longitud_Linea))
                impresora.WriteLine(("Saldo " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) & Format(Decimal.Subtract(BESep.Importe_Total, SPago), "n").PadLeft(9))
            End If
            impresora.WriteLine(StrDup(Longitud_Linea, " "))
            ' The name is cut to 31 characters so that "Cliente: " (9 characters) plus the name
            ' fits exactly in 40 columns.
            If Aux_Desc.Length > 31 Then
                impresora.WriteLine(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(Longitud_Linea))
            Else
                impresora.WriteLine(("Cliente: " + Aux_Desc).PadRight(Longitud_Linea))
            End If
            impresora.WriteLine(StrDup(Longitud_Linea, " "))
            impresora.WriteLine("D.N.I.   : ")
            impresora.WriteLine(Aux_Identidad)
            impresora.WriteLine(StrDup(Longitud_Linea, " "))
            impresora.WriteLine("Telefono : ")
            impresora.WriteLine(Aux_Telefono)
            impresora.WriteLine(StrDup(Longitud_Linea, " "))
            impresora.WriteLine("E - Mail : ")
            impresora.WriteLine(Aux_EMail)
            impresora.WriteLine(StrDup(Longitud_Linea, " "))
            ' The signature field is a full-width line of 40 underscores.
            impresora.WriteLine("Firma : ")
            impresora.WriteLine(StrDup(Longitud_Linea, "_"))
            impresora.WriteLine(StrDup(Longitud_Linea, " "))
            ' The seller line is printed only when a seller code greater than zero is set.
            If Vend_Codigo > 0 Then
                impresora.WriteLine(("Vendedor: " + Vend_Desc).PadRight(Longitud_Linea))
            End If
            ' 22 + 16 columns. "H:mm" pads the minutes, so 09:05 prints as 9:05.
            impresora.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (CStr(BESep.Fecha.Date) & " " & Format((BESep.Fecha), "H:mm")).PadLeft(16))
            impresora.WriteLine(Chr(27) & Chr(100) & Chr(8))
            impresora.WriteLine(Chr(27) & Chr(105))
            ' The file is closed before printing, so all buffered text is on disk when the print
            ' command reads it.
            impresora.Close()
            If Imprimir = True Then
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & """" & nombre_archivo & """", AppWinStyle.Hide)
                Thread.Sleep(3000)
            End If
        Catch ex As Exception
            ' Closing the file here releases the handle even when writing failed partway through.
            If impresora IsNot Nothing Then impresora.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' With Btn True, Tipo_Btn 1 to 4 selects product, seller, customer or staff search, and each
    ''' branch unchecks the other mode buttons. Only customer mode sets a filter (tipo_persona=1)
    ''' and allows adding and editing, and only staff mode sets Flag_Sede_Central. Any other
    ''' Tipo_Btn value changes no mode and only runs the input step below.
    ''' </summary>
    Sub Validar_Panel_Producto(ByVal Btn As Boolean, ByVal Tipo_Btn As Integer)
        If Btn = True Then
            If Tipo_Btn = 1 Then
                btnVendedor.Checked = False
                btnCliente.Checked = False
                btnVale.Checked = False
                btnCupon.Checked = False
                btnEliminarCupon.Checked = False
                lbGeneral.Text = "Producto: "
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Buscar_Producto
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = False
                busGeneral.Editar = False
                btnEditarCliente.Visible = False
                busGeneral.Flag_Sede_Central = False
            ElseIf Tipo_Btn = 2 Then
                btnProducto.Checked = False
                btnCliente.Checked = False
                btnVale.Checked = False
                btnCupon.Checked = False
                btnEliminarCupon.Checked = False
                lbGeneral.Text = "Vendedor: "
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.BuscarVendedor
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = False
                busGeneral.Editar = False
                btnEditarCliente.Visible = False
                busGeneral.Flag_Sede_Central = False
            ElseIf Tipo_Btn = 3 Then
                btnProducto.Checked = False
                btnVendedor.Checked = False
                btnVale.Checked = False
                btnCupon.Checked = False
                btnEliminarCupon.Checked = False
                lbGeneral.Text = "Cliente: "
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Buscar_Cliente
                busGeneral.Filtro = "a.tipo_persona=1"
                busGeneral.Agregar = True
                busGeneral.Editar = True
                btnEditarCliente.Visible = True
                busGeneral.Flag_Sede_Central = False
            ElseIf Tipo_Btn = 4 Then
                btnProducto.Checked = False
                btnVendedor.Checked = False
                btnCliente.Checked = False
                btnVale.Checked = False
                btnCupon.Checked = False
                btnEliminarCupon.Checked = False
                lbGeneral.Text = "Personal: "
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Buscar_Personal
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = False
                busGeneral.Editar = False
                btnEditarCliente.Visible = False
                busGeneral.Flag_Sede_Central = True
            End If
            ' The setting is converted implicitly to Boolean, so it must hold text such as "True"
            ' or "False". In touch mode the UcLetras popup takes the input; otherwise the search
            ' box is cleared and focused.
            If ConfigurationManager.AppSettings("flag_touch_panel") Then
                UcLetras.EditValue = ""
                UcLetras.Visible = True
                UcLetras.popTexto.ShowPopup()
            Else
                busGeneral.popTexto.EditValue = ""
                busGeneral.Focus()
            End If
        Else
            ' Labels and points payment are refreshed before the reset. The reset uses a product
            ' filter that excludes flag_icbper and flag_inafecto 'S' items, unlike mode 1, which
            ' clears the filter. btnVale and the coupon buttons are not changed here.
            Actualizar_Labels()
            ActualizaPagoPuntosGaldabex()
            btnProducto.Checked = True
            btnVendedor.Checked = False
            btnCliente.Checked = False
            lbGeneral.Text = "Producto: "
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Buscar_Producto
            busGeneral.Filtro = "flag_icbper <>'S' And p.flag_inafecto <>'S' "
            busGeneral.Agregar = False
            busGeneral.Editar = False
            btnEditarCliente.Visible = False
            busGeneral.Flag_Sede_Central = False
            UcLetras.EditValue = ""
            UcLetras.Visible = False
            busGeneral.popTexto.EditValue = ""
            busGeneral.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The loop stops at the first row flagged "S", so acumulable ends as "S" if any row has "S",
    ''' otherwise as the last row's value, or as "N" when no promotions are returned. Only an exact
    ''' "N" loads customer promotions with Aux_Codigo; any other value loads them with 0.
    ''' </summary>
    Sub promocionesCruzadas()
        Dim blPromocionesCruzadas As New PromocionesCruzadas_BL
        Dim acumulable As String = "N"
        TBPromocionesCruzadas = blPromocionesCruzadas.PromocionesCruzadasVigentes(ConfigurationManager.AppSettings("idsucursal"))
        For Each row As DataRow In TBPromocionesCruzadas.Rows
            acumulable = row("flag_acumulable")
            If acumulable = "S" Then
                Exit For
            End If
        Next
        'Cargar las promociones cruzadas del cliente
        If acumulable.Equals("N") Then
            TBPromocionesCruzadasClientes = blPromocionesCruzadas.PromocionesCruzadasClientes(Aux_Codigo)
        Else
            TBPromocionesCruzadasClientes = blPromocionesCruzadas.PromocionesCruzadasClientes(0)
        End If
    End Sub
End Class
