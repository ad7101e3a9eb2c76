' Builds and prints the paper documents for the part form, and handles the toolbar actions that
' open related windows and audit data. ImprimirTicket writes a 40-column warehouse receipt to a
' text file from app settings, form fields and the rows of TB, then hands the file to the
' electronic-invoicing logic or to the Windows print command. ImprimerTicket fills a printer's
' stored template with the order or guide data, prints it, and for one system credential prints a
' second fixed command file. Toolbar handlers open the product kardex or the accounting voucher as
' MDI children, and validaUsuario sets button visibility from access rights.
Imports System.Configuration
Imports TelviZo.BusinessEntities

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Propiedades"


    ''' <summary>
    ''' The Imprimir flag only matters on the plain print path; when electronic invoicing is on, the
    ''' file is always handed to the business layer.
    ''' </summary>
    Public Sub ImprimirTicket(ByVal Imprimir As Boolean)
        Dim intanchoMaximo As Integer
        Dim rutaCompletaArchivo As String
        Dim Cantidad_Total As Decimal
        Dim streamWriter As System.IO.StreamWriter = Nothing
        Try
            intanchoMaximo = 40
            Randomize()
            ' The file name is the configured folder text followed directly by the text of a
            ' random Single, so the setting must end with a folder separator for the file to land
            ' inside that folder.
            rutaCompletaArchivo = ConfigurationManager.AppSettings("ruta_impresion_pos") & CStr(Rnd()) & ".txt"
            streamWriter = System.IO.File.CreateText(rutaCompletaArchivo)

            streamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"), intanchoMaximo))
            streamWriter.WriteLine("")
            streamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"), intanchoMaximo))
            streamWriter.WriteLine(Definiciones.Centrar_Impresion("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"), intanchoMaximo))
            streamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"), intanchoMaximo))
            streamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"), intanchoMaximo))
            streamWriter.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"), intanchoMaximo))
            streamWriter.WriteLine(StrDup(intanchoMaximo, "="))
            ' Document codes other than these three write no title line, leaving the two separator
            ' rows back to back.
            Select Case _Codigo_Documento
                Case "005", "008"
                    streamWriter.WriteLine(Definiciones.Centrar_Impresion("COMPROBANTE DE SALIDA DE ALMACEN", intanchoMaximo))
                Case "007"
                    streamWriter.WriteLine(Definiciones.Centrar_Impresion("COMPROBANTE DE INGRESO DE ALMACEN", intanchoMaximo))
            End Select
            streamWriter.WriteLine(StrDup(intanchoMaximo, "="))
            streamWriter.WriteLine(StrDup(intanchoMaximo, " "))
            streamWriter.WriteLine(("Serie Impr. Nro. : " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(intanchoMaximo))
            streamWriter.WriteLine(("Almacén   : " & cbAlmacen.Text).PadRight(intanchoMaximo))
            ' The "0000000" format pads the document number to seven digits, so 152 prints as
            ' 0000152.
            streamWriter.WriteLine(("Nro Doc   : " & Format(txtNumero_documento.EditValue, "0000000")).PadRight(intanchoMaximo))
            streamWriter.WriteLine(("Fecha     : " & deFechaEmision.EditValue).PadRight(intanchoMaximo))
            streamWriter.WriteLine(StrDup(intanchoMaximo, "="))
            ' Column layout used by every item row: 33 characters of description, two spaces and a
            ' 5-character quantity, 40 in total.
            streamWriter.WriteLine(Definiciones.Centrar_Impresion("Descripcion", 33).PadRight(33) & "  " & ("Cant.").PadLeft(5))
            streamWriter.WriteLine(StrDup(intanchoMaximo, "="))


            For Each fila As DataRow In TB.Rows


                ' Each product takes two lines, its code on the first and its description with the
                ' quantity on the second.
                streamWriter.WriteLine(fila("codigo_producto").ToString.PadRight(intanchoMaximo))

                ' Descriptions longer than 33 characters are cut to the first 33 so the quantity
                ' column stays aligned.
                If fila("producto").ToString.Length > 33 Then


                    ' Format "n" adds group separators and decimals, and PadLeft never truncates,
                    ' so a quantity wider than five characters pushes that line past 40 columns.
                    streamWriter.WriteLine(fila("producto").Substring(0, 33).ToString.PadRight(33) & "  " & Format(fila("cantidad"), "n").PadLeft(5))
                    ' Cantidad_Total is a Decimal, so fractional quantities are kept in the
                    ' printed total.
                    Cantidad_Total = Cantidad_Total + fila("cantidad")
                Else
                    streamWriter.WriteLine(fila("producto").ToString.PadRight(33) & "  " & Format(fila("cantidad"), "n").PadLeft(5))
                    Cantidad_Total = Cantidad_Total + fila("cantidad")
                End If


            Next

            streamWriter.WriteLine(StrDup(intanchoMaximo, "="))
            ' Cantidad_Total is the sum of all row quantities, not a count of rows; three rows of
            ' 2, 1 and 0.5 print as a total of 3.5.
            streamWriter.WriteLine(Definiciones.Centrar_Impresion("Total de Productos: " & Cantidad_Total, intanchoMaximo))
            streamWriter.WriteLine(StrDup(intanchoMaximo, "="))


            streamWriter.WriteLine("")
            streamWriter.WriteLine("Recibido por: ")
            streamWriter.WriteLine(StrDup(intanchoMaximo, "_"))
            streamWriter.WriteLine("")
            streamWriter.WriteLine("Entregado por: ")
            streamWriter.WriteLine(StrDup(intanchoMaximo, "_"))
            streamWriter.WriteLine("")
            ' The user label is padded to 22 and the document date with the current time is
            ' right-aligned in 16, giving a 38-character footer line.
            streamWriter.WriteLine(("Usuario: " & System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) _
                    & (CStr(BE.Fecha.Date) & " " & Format(Now, "H:mm")).PadLeft(16))
            streamWriter.WriteLine("")


            ' The writer is closed before printing so the file is complete and no longer locked
            ' when another process reads it.
            streamWriter.Close()
            ' Setting value "1" sends the file to ImpresionTicket_BL; any other value falls back
            ' to the Windows print command on the configured port.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim TicketBL As New TelviZo.BusinessLogic.ImpresionTicket_BL
                TicketBL.ImprimirTicket(rutaCompletaArchivo, "", 1)
            Else
                If Imprimir Then
                    ' Shell runs without waiting, so the three-second sleep gives the print
                    ' command time to pick up the file.
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") _
                    & " """ & rutaCompletaArchivo & """", AppWinStyle.Hide, False)
                    System.Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' On failure the writer is closed so the partly written file is not left open, then
            ' the message is shown in an alert.
            If streamWriter IsNot Nothing Then streamWriter.Close()
            AlertControl1.Show(Me, "Error", ex.Message)
        End Try

    End Sub
    Private Sub busAuxiliar_Load(sender As Object, e As EventArgs) Handles busAuxiliar.Load

    End Sub

#End Region

#Region "Toolbar "

    Private Sub btnVerKardex_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub

    ''' <summary>
    ''' Opens the kardex for the product in the focused grid row, limited to the current warehouse
    ''' and to the period from the first of the emission month up to the emission date.
    ''' </summary>
    Public Sub Kardex_Producto()

        Dim frm As New KardexProducto


        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim _Fecha_Del_Sistema As Date
            frm.MdiParent = Me.MdiParent

            frm.Codigo_Almacen = cbAlmacen.EditValue
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_producto")
            _Fecha_Del_Sistema = deFechaEmision.EditValue
            ' The start date is built as text with no zero padding; an emission date in month 3
            ' gives "01/3/" followed by the year.
            frm.Fecha_Ini = "01/" + _Fecha_Del_Sistema.Month.ToString + "/" _
             + _Fecha_Del_Sistema.Year.ToString
            frm.Fecha_Fin = _Fecha_Del_Sistema

            ' requiere_costo decides whether the kardex shows costs.
            frm.Costos = requiere_costo

            If frm.Visible = True Then
                frm.Focus()
                frm.Cargar_Datos()
            Else
                frm.Show()
            End If
        Else
            ' Reached when the focused row has no product code.
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnVerAsiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub
    ''' <summary>
    ''' Opens the accounting voucher linked to this part, doing nothing when idvoucher is zero or
    ''' less.
    ''' </summary>
    Public Sub Ver_Asiento()
        If BE.idvoucher > 0 Then
            Dim frm As Tran_Voucher_Edit = Nothing

            ' A voucher window is recognised by its Tag "ASIENTO-" plus the voucher id, so one
            ' already open is focused instead of a second being created.
            For Each ChildForm As Form In Me.MdiParent.MdiChildren
                If ChildForm.Tag = "ASIENTO" & "-" & BE.idvoucher Then
                    ChildForm.Focus()
                    Return
                End If
            Next


            frm = New Tran_Voucher_Edit
            frm.Id_Registro = BE.idvoucher
            ' The accounting year and month come from the emission date, so the voucher opens in
            ' that period.
            frm.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            frm.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            frm.Codigo_Libro = "021"
            ' The Tag set here is the key that the search above matches on.
            frm.Tag = "ASIENTO" & "-" & BE.idvoucher
            frm.MdiParent = Me.MdiParent
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Sets the voucher and audit buttons from the user's access rights for the module that opened
    ''' the form.
    ''' </summary>
    Sub validaUsuario()

        Try

            ' Values of origenForm other than 1, 2 and 3 leave both buttons as they were.
            Select Case origenForm

                Case 1 'Proviene de Ventas
                    ' IIf gives 0 when the user has access and 1 otherwise, and that number is
                    ' assigned as the button's Visibility.
                    btnVerAsiento.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mantenimiento_Partediario_Ventas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.VerAsientos), 0, 1)
                    btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mantenimiento_Partediario_Ventas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria), 0, 1)
                Case 2 'Proviene de Compras
                    btnVerAsiento.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mantenimiento_Partediario_Entradas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.VerAsientos), 0, 1)
                    btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mantenimiento_Partediario_Ventas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria), 0, 1)

                Case 3 ' Proviene de Transferencia

                    btnVerAsiento.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Formatos_Personalizados_Transferencia, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.VerAsientos), 0, 1)
                    btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mantenimiento_Partediario_Ventas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria), 0, 1)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    ''' <summary>
    ''' Opens the audit trail for this record when it has an audit id above zero, otherwise shows an
    ''' alert.
    ''' </summary>
    Public Sub auditoria()
        If BE.IdAuditoria > 0 Then
            Util.Auditoria(BE.IdAuditoria)
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' The printer's Codigo field is used as a text template whose @ placeholders are replaced with
    ''' document data before the result is sent to the printer route.
    ''' </summary>
    Public Sub ImprimerTicket(BEImpresora As TelviZo.BusinessEntities.Impresoras_BE, tipo As String, nroDocumento As String)
        Try

            Dim RutaArchivo As String
            Dim cadena As String = ""
            Dim codigoImpresora As String = ""
            Dim tituloDocumento As String = ""
            Dim titulo As String

            Randomize()
            Dim sw As System.IO.StreamWriter = Nothing

            'grabamos el ticket en el file
            Dim streamWriter As System.IO.StreamWriter
            cadena = ""
            streamWriter = Nothing
            codigoImpresora = BEImpresora.Codigo

            'generamos el archivo aleatoriamente
            RutaArchivo = System.IO.Path.GetTempPath & CInt(Rnd() * 999999) & ".txt"
            streamWriter = System.IO.File.CreateText(RutaArchivo)

            tituloDocumento = codigoImpresora
            If BEImpresora.Cantidad_columnas = 1 Then
                Dim Columna As Integer = 1
            End If

            ' Tipo "P" prints an order with widths 350 and 300; any other value prints a shipping
            ' guide with widths 300 and 250.
            If tipo = "P" Then
                titulo = "PEDIDO"
                tituloDocumento = Replace(tituloDocumento, "@ANCHOTITULO", "350")
                tituloDocumento = Replace(tituloDocumento, "@ANCHOBARRA", "300")
            Else
                titulo = "GUIA DE REMISION"
                tituloDocumento = Replace(tituloDocumento, "@ANCHOTITULO", "300")
                tituloDocumento = Replace(tituloDocumento, "@ANCHOBARRA", "250")
            End If

            tituloDocumento = Replace(tituloDocumento, "@TITULO", titulo)
            tituloDocumento = Replace(tituloDocumento, "@NRODOCUMENTO", nroDocumento)
            ' Name and delivery address come from the selected auxiliary and the business entity,
            ' so both must be loaded before printing.
            tituloDocumento = Replace(tituloDocumento, "@NOMBRE", busAuxiliar.Descripcion)
            tituloDocumento = Replace(tituloDocumento, "@DIRECCION", BE.Direccion_entrega)

            cadena = cadena & tituloDocumento

            'grabamos todo
            streamWriter.Write(cadena)

            ' Flushing and closing before Shell makes sure the print command sees the whole
            ' template.
            streamWriter.Flush()
            streamWriter.Close()
            streamWriter.Dispose()
            'tenemos que imprimir el file
            Shell("print /d:" & BEImpresora.Ruta _
                   & " """ & RutaArchivo & """", AppWinStyle.Hide, True, 5000)
            cadena = ""
            'Configurar Bar
            If General.CredencialSistema = General.eCredencial.eSeldeTro Then

                'generamos el archivo aleatoriamente
                RutaArchivo = CInt(Rnd() * 999999) & ".txt"

                ' This file name has no folder, so it is created in the process's current
                ' directory.
                streamWriter = System.IO.File.CreateText(RutaArchivo)
                cadena = "^Q40,0,0 " & vbCrLf & "^W100" & vbCrLf & "^AT" & vbCrLf & "^L" & vbCrLf

                cadena = cadena & "Dy2-me-dd " & vbCrLf & "Th:m:s" & vbCrLf & "~D01,01,05,12,00,00 " & vbCrLf
                cadena = cadena & "AD,72,96,1,1,0,0,Manufactured Date: ^D ^T " & vbCrLf
                cadena = cadena & "AD,72,190,1,1,0,0,Expiration Date: ^D+0005.12" & vbCrLf


                'grabamos todo
                streamWriter.Write(cadena)

                streamWriter.Flush()
                streamWriter.Close()
                streamWriter.Dispose()
                Shell("print /d:" & BEImpresora.Ruta _
                           & " """ & RutaArchivo & """", AppWinStyle.Hide, True, 5000)
            End If

            RutaArchivo = Nothing
            cadena = Nothing
            streamWriter = Nothing
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Prints two documents in a row on printer 17: first the order ticket with the order id, then
    ''' the shipping guide with the guide number.
    ''' </summary>
    Private Sub btnImprimirTicket_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirTicket.ItemClick
        Dim beImpresoras As New TelviZo.BusinessEntities.Impresoras_BE
        beImpresoras = BLimpresora.traerimpresoraPoriD(17)
        Me.ImprimerTicket(beImpresoras, "P", BE.IDORDER.ToString)
        ImprimerTicket(beImpresoras, "G", BE.Numero_Guia)
    End Sub

#End Region

End Class
