' Builds the text files used to print a gift-card sale, and checks the form before saving.
' Imprimir_Fiscal writes a sectioned key=value file for the fiscal printer from the item rows in
' Tabla, the payment rows in Tabla_FPV and the stored document's comment. Imprimir_Ticket_Gift_POS
' writes a 40-column plain ticket and can send it to the configured port. Validar and
' Validar_Documento stop at the first failed rule with an alert, and customer failures reopen the
' client search through Validar_Panel_Producto. Grabar_Detalle copies Tabla into BE.Detalles, and
' the form-level fields (Tabla, BE, Aux_*, P_*, S_Total) are shared by all of them.
Imports DevExpress.XtraEditors

Imports System.IO
Imports System.Threading

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraTreeList.Nodes

Imports Utilitarios
Imports System.Configuration

Partial Public Class Tran_GiftCard_DetalleDoc_prueba
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Metodos & Funciones"

    ''' <summary>
    ''' Writes a fiscal sale file with the sections Encabezado, Item, Descuentos, Pagos and Cerrar
    ''' Boleta. Any exception, such as a short NroDoc, a missing folder or a failed lookup, is shown
    ''' through AlertControl1 and not rethrown.
    ''' </summary>
    Public Sub Imprimir_Fiscal(ByVal NroDoc As String)

        Try
            Dim Tamaño_Linea As Integer = 40

            Dim Nombre_Archivo As String

            ' The name keeps NroDoc from index 7 onward. For example "B001-0000123" gives "00123"
            ' and the file "D0012301.txt". A NroDoc shorter than 7 characters throws, and one of
            ' exactly 7 gives "D01.txt".
            Nombre_Archivo = "D" & NroDoc.Substring(7) & "01.txt"

            ' The folder setting is joined by plain concatenation, so it must end with a path
            ' separator. CreateText overwrites an existing file with the same name, so reprinting
            ' a document replaces its earlier file.
            Using sw As StreamWriter = File.CreateText(ConfigurationManager.AppSettings("ruta_impresion_fiscal_pos") & Nombre_Archivo)

            sw.WriteLine("[BOLETA DE VENTA]")

            'CABECERA
            sw.WriteLine("[Encabezado]")
            sw.WriteLine("<Encabezado_01>=" & ConfigurationManager.AppSettings("nombre_tienda_pos"))
            '------------------------------------------------------------------------Direccion_Tienda----- CAMBIAR PROPIEDAD
            sw.WriteLine("<Encabezado_02>=" & "")
            sw.WriteLine("<Encabezado_03>=" & "")
            sw.WriteLine("<Encabezado_04>=" & "")
            sw.WriteLine("<Encabezado_05>=" & "")
            sw.WriteLine("<Encabezado_06>=" & "")
            sw.WriteLine("<Encabezado_07>=" & "")
            sw.WriteLine("<Encabezado_08>=" & "")
            sw.WriteLine("<Encabezado_09>=" & "")
            '-------------------------------------------------------------------------------------------------
            sw.WriteLine("<Encabezado_10>=" & "TICKET  " & NroDoc)
            '---------------------------------------------------------------------------------------------------

            'DETALLE 
            sw.WriteLine("[Item]")

            Dim N_Linea As Integer = 0
            Dim Precio_Unitario_SIN As Decimal

            ' Each Tabla row becomes one item block, numbered in row order. Grabar_Detalle numbers
            ' the same rows the same way.
            For Each Fila As DataRow In Tabla.Rows

                ' The unit price has the percentage discount applied. With redondea_igv_pos = "S"
                ' (exact, upper case) it is rounded to a whole number. For example, 50.70 at 10%
                ' gives 45.63, which is printed as 46000 when rounded and 45630 when not.
                ' Math.Round rounds halves to even, so 45.5 gives 46 and 46.5 gives 46.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Precio_Unitario_SIN = Math.Round(Fila("precio_unitario") - ((Fila("porc_descuento") / 100) * Fila("precio_unitario")))
                Else
                    Precio_Unitario_SIN = Fila("precio_unitario") - ((Fila("porc_descuento") / 100) * Fila("precio_unitario"))
                End If

                N_Linea = N_Linea + 1

                ' The item number is zero-padded to three digits: "001", "002" and so on. From
                ' 1000 it prints four digits.
                sw.WriteLine("TIPOITEM=" & N_Linea.ToString("000"))
                sw.WriteLine("IMPUESTO=0")
                sw.WriteLine("<Descripcionextra1>=" & Fila("producto"))
                sw.WriteLine("<Descripcionextra2>=")
                sw.WriteLine("<Descripcionextra3>=")
                sw.WriteLine("<Descripcionextra4>=")
                sw.WriteLine("<Descripcionextra5>=")
                sw.WriteLine("<Descripcion>=" & Fila("codigo_producto"))
                sw.WriteLine("<Cantidad>=" & Fila("cantidad"))
                ' The price is written with three implied decimals, so 45.60 is written as "45600"
                ' and a whole 46 as "46000".
                sw.WriteLine("<PrecioUnitario>=" & Math.Round(Precio_Unitario_SIN * 1000))
                ' The tax rate is rounded to a whole number and "00" is appended. An igv setting
                ' of 18 prints "1800".
                sw.WriteLine("<TasadeImpuestos>=" & Math.Round(CDec(ConfigurationManager.AppSettings("igv"))) & "00")
                '--------------------------------------------------------------------------------------------------------------
                sw.WriteLine(StrDup(Tamaño_Linea, " "))

            Next
            'DESCUENTOS--------------------------------------------
            sw.WriteLine("[Descuentos]")
            ' The discount section is left empty because the discount is already applied to each
            ' unit price above.
            sw.WriteLine("<DetalleDescuento>=")
            sw.WriteLine("<MontoDescuento>=")

            'PAGOS--------------------------------------------
            sw.WriteLine("[Pagos]")
            ' These accumulators are form fields, so they are cleared here. Otherwise totals from
            ' an earlier call would be added to this sale's payments.
            P_Efectivo = Nothing
            P_NC = Nothing
            P_Gift = Nothing
            P_TC = Nothing
            P_Cheque = Nothing

            P_Personal = Nothing
            P_Vale = Nothing

            ' The checks run in this order, and each row is counted only in the first bucket it
            ' matches. A row with code "001" and flag_credito "S" counts as cash. Rows that match
            ' nothing are not counted.
            If Tabla_FPV.Rows.Count > 0 Then
                For Each Fila_Pago As DataRow In Tabla_FPV.Rows
                    If Fila_Pago("codigo_forma_pagoventa") = "001" Then
                        P_Efectivo += Fila_Pago("importe_total")
                    ElseIf Fila_Pago("codigo_forma_pagoventa") = "004" Then
                        P_NC += Fila_Pago("importe_total")
                    ElseIf Fila_Pago("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        P_Gift += Fila_Pago("importe_total")
                    ElseIf Fila_Pago("flag_credito") = "S" Then
                        P_TC += Fila_Pago("importe_total")
                    ElseIf Fila_Pago("flag_cheque") = "S" Then
                        P_Cheque += Fila_Pago("importe_total")
                    ElseIf Fila_Pago("flag_venta_personal") = "S" Then
                        P_Personal += Fila_Pago("importe_total")
                    ElseIf Fila_Pago("flag_vale") = "S" Then
                        P_Vale += Fila_Pago("importe_total")
                    End If
                Next
            End If

            ' Payment slots 01 to 05 are always written. A slot gets its type number and amount
            ' only when its total is above zero, and is left empty otherwise. Amounts use the same
            ' three implied decimals as prices, so 120.50 becomes 120500.
            If P_Efectivo > 0 Then
                'Este nro en 1:efectivo 2:cheque 3:tarj. cre/deb 4:tickets 5:vale
                sw.WriteLine("<Pago_01>=" & "1")
                sw.WriteLine("<MontoPago_01>=" & Math.Round(P_Efectivo * 1000))
            Else
                sw.WriteLine("<Pago_01>=" & "")
                sw.WriteLine("<MontoPago_01>=" & "")
            End If

            If P_Cheque > 0 Then
                'Este nro en 1:efectivo 2:cheque 3:tarj. cre/deb 4:tickets 5:vale
                sw.WriteLine("<Pago_02>=" & "2")
                sw.WriteLine("<MontoPago_02>=" & Math.Round(P_Cheque * 1000))
            Else
                sw.WriteLine("<Pago_02>=" & "")
                sw.WriteLine("<MontoPago_02>=" & "")
            End If

            If P_TC > 0 Then
                'Este nro en 1:efectivo 2:cheque 3:tarj. cre/deb 4:tickets 5:vale
                sw.WriteLine("<Pago_03>=" & "3")
                sw.WriteLine("<MontoPago_03>=" & Math.Round(P_TC * 1000))
            Else
                sw.WriteLine("<Pago_03>=" & "")
                sw.WriteLine("<MontoPago_03>=" & "")
            End If

            ' Slot 04 is always written empty.
            sw.WriteLine("<Pago_04>=" & "")
            sw.WriteLine("<MontoPago_04>=" & "")

            If P_Gift > 0 Then
                'Este nro en 1:efectivo 2:cheque 3:tarj. cre/deb 4:tickets 5:vale
                sw.WriteLine("<Pago_05>=" & "5")
                sw.WriteLine("<MontoPago_05>=" & Math.Round(P_Gift * 1000))
            Else
                sw.WriteLine("<Pago_05>=" & "")
                sw.WriteLine("<MontoPago_05>=" & "")
            End If

            sw.WriteLine("[Cerrar Boleta]")
            sw.WriteLine("<Cortapapel>=" & "1")
            sw.WriteLine("<NumerolineaPieboleta_01>=" & "1")

            BEDocumento = Documento_BL.Obtener_POS(BE.Codigo_Documento)
            If BEDocumento.Comentario <> "" Then
                Dim Datos() As String = BEDocumento.Comentario.Split("|")
                If Datos.Length >= 3 Then
                    sw.WriteLine("<Descripciondereemplazo_01>=" & Datos(0))
                    sw.WriteLine("<NumerolineaPieboleta_02>=" & "2")
                    sw.WriteLine("<Descripciondereemplazo_02>=" & Datos(1))
                    sw.WriteLine("<NumerolineaPieboleta_03>=" & "3")
                    sw.WriteLine("<Descripciondereemplazo_03>=" & " " & Datos(2)) 'No eliminar el espacio
                ElseIf Datos.Length = 2 Then
                    sw.WriteLine("<Descripciondereemplazo_01>=" & Datos(0))
                    sw.WriteLine("<NumerolineaPieboleta_02>=" & "2")
                    sw.WriteLine("<Descripciondereemplazo_02>=" & Datos(1))
                    sw.WriteLine("<NumerolineaPieboleta_03>=" & "3")
                    sw.WriteLine("<Descripciondereemplazo_03>=")
                ElseIf Datos.Length = 1 Then
                    sw.WriteLine("<Descripciondereemplazo_01>=" & Datos(0))
                    sw.WriteLine("<NumerolineaPieboleta_02>=" & "2")
                    sw.WriteLine("<Descripciondereemplazo_02>=")
                    sw.WriteLine("<NumerolineaPieboleta_03>=" & "3")
                    sw.WriteLine("<Descripciondereemplazo_03>=")
                End If
            End If
            ' The end marker is the file's last line.
            sw.WriteLine("<Fin>")

            End Using

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Writes a plain 40-column gift-card ticket to a new file. When Imprimir is True it also sends
    ''' the file to the printer port. The file is written in both cases and is not deleted
    ''' afterwards.
    ''' </summary>
    Public Sub Imprimir_Ticket_Gift_POS(ByVal Imprimir As Boolean)
        Try


            Dim Tamaño_Linea As Integer = 40 'RECORDAR AL REALIZAR PAGO EN CHEQUES SE REDUCE EL LIMITE DE VALOR A IMPRIMIR, LAS RAZONES NO SON NETAMENTE CLARAS PERO PUEDE DEVERBE A CODIFICACION EN LAS IMPRESORAS
            Dim Nombre_Archivo As String

            ' Randomize seeds Rnd from the timer. The file name is the Single value itself, such
            ' as "0.7055475.txt", and its decimal separator follows the current culture.
            Randomize()
            Nombre_Archivo = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"

            Using sw As StreamWriter = File.CreateText(Nombre_Archivo)

            ' CABECERA
            sw.WriteLine(ChrW(27) & "!" & Chr(17))
            ' Each header line goes through Centrar_Impresion with the 40-character width cast to
            ' Short.
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), CShort(Tamaño_Linea)))

            sw.WriteLine(ChrW(27) & "@")

            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), CShort(Tamaño_Linea)))

            sw.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), CShort(Tamaño_Linea)))
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), CShort(Tamaño_Linea)))
            sw.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), CShort(Tamaño_Linea)))

            ' Separator lines are drawn at the full line width so they match the header width.
            sw.WriteLine(StrDup(Tamaño_Linea, "="))
            sw.WriteLine(Centrar_Impresion("GIFT CARD", CShort(Tamaño_Linea)))
            sw.WriteLine(StrDup(Tamaño_Linea, "="))
            sw.WriteLine(StrDup(Tamaño_Linea, " "))



            'DETALLE 
            sw.WriteLine(("Nro. GIFT  : " & txtGiftCard.EditValue).ToString.PadRight(Tamaño_Linea))
            ' The detail lines are padded to 40 characters. PadRight never truncates, so a long
            ' card number, name or amount makes its line longer. VB's string form of a Date omits
            ' the time when it is midnight, so .Date prints only the date.
            sw.WriteLine(("FECHA      : " & BEGiftPos.Fecha.Date).ToString.PadRight(Tamaño_Linea))
            sw.WriteLine(("MONEDA     : " & cbMoneda.text).ToString.PadRight(Tamaño_Linea))
            ' The "n" format adds group separators and two decimals under the current culture, so
            ' 1500 prints as "1,500.00" in en-US.
            sw.WriteLine(("IMPORTE    : " & Format(txtImporteTotal.EditValue, "n")).ToString.PadRight(Tamaño_Linea))
            sw.WriteLine(("A NOMBRE DE: " & txtBeneficiario.EditValue).ToString.PadRight(Tamaño_Linea))
            sw.WriteLine(StrDup(Tamaño_Linea, " "))

            ' Widths 22 + 16 = 38 fit the 40-character line. PadRight and PadLeft never truncate,
            ' so a long usuario_id makes the line longer than 40. The "H:mm" format pads the
            ' minutes, so 09:05 prints as "9:05".
            sw.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BEGiftPos.Fecha.Date & " " & Format(BEGiftPos.Fecha, "H:mm")).PadLeft(16))
            sw.WriteLine(Chr(27) & "d" & Chr(8))
            sw.WriteLine(Chr(27) & "i")
            End Using


            If Imprimir Then
                ' The print command runs hidden, and with Wait = False, Shell returns at once. The
                ' file name is quoted so paths with spaces work. The 3-second Sleep then blocks
                ' the calling thread before the method returns.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + Nombre_Archivo + """", AppWinStyle.Hide, False)

                Thread.Sleep(3000)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Btn = True switches the shared search box to sellers (Tipo_Btn 2) or clients (3), and clears
    ''' the other toggle so only one stays checked. Any other Tipo_Btn value only runs the input
    ''' part below. Btn = False always restores client search and hides UcLetras. Validar_Documento
    ''' uses (True, 3) to ask for a client and (False, 0) to reset after a cancel.
    ''' </summary>
    Public Sub Validar_Panel_Producto(ByVal Btn As Boolean, ByVal Tipo_Btn As Integer)
        If Btn = True Then
            If Tipo_Btn = 2 Then 'Vendedor
                btnCliente.Checked = False

                lbGeneral.Text = "Vendedor: "

                busGeneral.TipoBusqueda = 34
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = False
                busGeneral.Editar = False

            ElseIf Tipo_Btn = 3 Then 'Cliente
                btnVendedor.Checked = False

                lbGeneral.Text = "Cliente: "

                busGeneral.TipoBusqueda = 23 'Todos los clientes
                busGeneral.Filtro = "a.tipo_persona=1"
                busGeneral.Agregar = True
                busGeneral.Editar = True

            End If

            ' The string setting is converted to Boolean for this comparison, so it must parse as
            ' one, such as "True" or "False". A value like "S" throws an InvalidCastException, and
            ' nothing in this method catches it.
            If ConfigurationManager.AppSettings("flag_touch_panel") = True Then
                UcLetras.EditValue = ""
                UcLetras.Visible = True
                UcLetras.popTexto.ShowPopup()
            Else
                busGeneral.popTexto.EditValue = ""
                busGeneral.Focus()
            End If
        Else
            Actualizar_Labels()

            btnVendedor.Checked = False
            lbGeneral.Text = "Cliente: "

            busGeneral.TipoBusqueda = 23 'Todos los clientes
            busGeneral.Filtro = "a.tipo_persona=1"

            busGeneral.Agregar = True
            busGeneral.Editar = True

            UcLetras.EditValue = ""
            UcLetras.Visible = False

            busGeneral.popTexto.EditValue = ""
            busGeneral.Focus()

        End If
    End Sub

    ''' <summary>
    ''' The checks run in order: total, then beneficiary, then card number. The first failure shows
    ''' an alert, moves focus to the field and returns False.
    ''' </summary>
    Public Function Validar() As Boolean

        Actualizar_Labels()

        ' S_Total is converted with CDbl, so a total of 0 or less fails, and so does a value that
        ' does not convert.
        If CDbl(S_Total) > 0 Then

        Else
            AlertControl1.Show(Me, "Error", "El Total debe ser mayor a cero", "error", My.Resources.Resources.problema)
            txtImporteTotal.Focus()
            Return False
        End If

        ' EditValue is an Object. VB treats Nothing as equal to "", so an empty editor fails here
        ' too. A name made only of spaces passes, unlike the card number, which is trimmed.
        If txtBeneficiario.EditValue = "" Then
            AlertControl1.Show(Me, "Error", "Ingrese el Nombre de la Persona Beneficiario", "error", My.Resources.Resources.problema)
            txtBeneficiario.Focus()
            Return False
        End If

        If Trim(txtGiftCard.EditValue) = "" Then
            AlertControl1.Show(Me, "Error", "Ingrese el Gift Card", "error", My.Resources.Resources.problema)
            txtGiftCard.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Code "001" requires a real client (not the configured default auxiliary) with identity type
    ''' "01". Code "002" requires type "02" or "03", plus an identity number above a configured
    ''' amount. Code "" asks the user for the document type. Any other code returns True with no
    ''' checks.
    ''' </summary>
    Public Function Validar_Documento(ByVal Cod_Doc As String) As Boolean

        If Cod_Doc = "001" Then 'Factura
            If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If

            If Aux_Tipo_Identidad <> "01" Then 'BASE_MASTER
                AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C.", "error", My.Resources.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If
        ElseIf Cod_Doc = "002" Then 'Boleta    
            ' Even the default auxiliary client must have identity type "02" or "03" to pass this
            ' check.
            If Aux_Tipo_Identidad <> "02" And Aux_Tipo_Identidad <> "03" Then 'BASE_MASTER
                AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI o R.U.T", "error", My.Resources.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If

            Actualizar_Labels()

            If ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then
                ' The setting is compared numerically with S_Total. With a limit of 700, a total
                ' of 750 requires an identity number and 700 does not. The default auxiliary
                ' client has its identity cleared first, so it always needs one above the limit.
                If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                        Aux_Identidad = ""
                    End If
                    If Aux_Identidad = "" Then
                        AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/  " & Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.Resources.problema)

                        ' A quick-client dialog collects a name and identity. Tag "1" means it was
                        ' accepted, and the new values are kept in Aux_Desc and Aux_Identidad.
                        Dim Ventana As New VentaRapidaCliente
                        Ventana.Auxiliar = Aux_Desc
                        Ventana.ShowDialog()

                        If Ventana.Tag = "1" Then
                            Aux_Desc = Ventana.Auxiliar
                            Aux_Identidad = Ventana.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    End If
                End If
            End If

        Else 'Ninguno

            ' Only an empty code starts the interactive flow: choose the type, validate it, enter
            ' the manual number and date, then confirm.
            If Cod_Doc = "" Then

                Dim F_Documento As New FacturaBoleta
                F_Documento.ShowDialog()

                If F_Documento.Tag = "1" Then
                    ' The chosen type is stored in the form's Codigo_Documento. The nested call
                    ' receives "001" or "002", so it never reaches this branch again. A type other
                    ' than those two skips validation and goes straight to the manual-document
                    ' dialog.
                    Codigo_Documento = F_Documento.Codigo_Documento

                    If Codigo_Documento = "001" Then
                        If Not Validar_Documento("001") Then
                            Return False
                        End If

                    ElseIf Codigo_Documento = "002" Then
                        If Not Validar_Documento("002") Then
                            Return False
                        End If
                    End If

                    Dim DocManual As New DocManual
                    DocManual.Codigo_Documento = Codigo_Documento
                    DocManual.ShowDialog()

                    ' On acceptance, the manual date and number are kept in form fields. Any
                    ' cancel along this path resets the client panel and returns False.
                    If DocManual.Tag = "1" Then
                        Fecha_DocManual = DocManual.Fecha
                        Documento_Manual = DocManual.Documento

                        ' For a type other than "001" or "002", Tipo_Doc stays empty and the
                        ' prompt reads "Desea generar la Nº ...".
                        Dim Tipo_Doc As String = ""
                        If Codigo_Documento = "001" Then
                            Tipo_Doc = "Factura "
                        ElseIf Codigo_Documento = "002" Then
                            Tipo_Doc = "Boleta de Venta "
                        End If

                        Dim Confirmacion As New Mensaje_Confirmacion
                        Confirmacion.Titulo = "Advertencia"
                        Confirmacion.Mensaje = "Desea generar la " & Tipo_Doc & "Nº " & Documento_Manual

                        Confirmacion.ShowDialog()
                        ' Tag "1" only means the dialog was answered, and Respuesta holds the yes
                        ' or no. A "no", or closing the dialog any other way, cancels.
                        If Confirmacion.Tag = "1" Then
                            If Not Confirmacion.Respuesta Then
                                Validar_Panel_Producto(False, 0)
                                Return False
                            End If
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    Else
                        Validar_Panel_Producto(False, 0)
                        Return False
                    End If
                Else
                    Validar_Panel_Producto(False, 0)
                    Return False
                End If

            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' Builds a new detail list and replaces BE.Detalles with it. Lines are numbered from 1 in
    ''' Tabla order, matching the item numbers that Imprimir_Fiscal prints.
    ''' </summary>
    Public Sub Grabar_Detalle()

        Dim N_Linea As Integer = 0
        Dim Det_BE As DocumentoVenta_BE.DetalleBE
        Dim Lista As New List(Of DocumentoVenta_BE.DetalleBE)

        For Each Fila As DataRow In Tabla.Rows
            Det_BE = New DocumentoVenta_BE.DetalleBE

            N_Linea = N_Linea + 1
            Det_BE.Codigo_Detalle = N_Linea

            Det_BE.Codigo_Producto = Fila("codigo_producto")
            Det_BE.Cantidad = Fila("cantidad")
            Det_BE.Precio_Unitario = Fila("precio_unitario")
            Det_BE.Porcentaje_Descuento = Fila("porc_descuento")
            ' The "n" format produces a culture-formatted string rounded to two decimals. A
            ' subtotal of 118 with tax 18 gives "100.00", and 1234.567 gives "1,234.57" in en-US.
            ' The property receives that string, not the raw number.
            Det_BE.Importe_SubTotal = Format(Fila("importe_subtotal") - Fila("importe_impuesto"), "n") 'Le quito el igv
            Det_BE.Importe_Impuesto = Format(Fila("importe_impuesto"), "n")
            Det_BE.Importe_Total = Format(Fila("importe_total"), "n")
            Det_BE.Cantidad_Regalo = Fila("cantidad_regalo")

            Det_BE.Precio_Unitario_Real = Fila("precio_unitario_real")
            Det_BE.Porc_Descuento_Real = Fila("porc_descuento_real")

            Lista.Add(Det_BE)

        Next

        ' The whole collection is replaced, so calling this twice does not duplicate lines.
        BE.Detalles = Lista

    End Sub

#End Region

End Class
