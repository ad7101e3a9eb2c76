' Adds ticket printing and navigation actions to the internal warehouse movement edit form.
' ImprimirTicket builds a 40-column text receipt from configuration settings, the header controls
' and the rows of TB. It then passes the file to a business-layer ticket printer or sends it to a
' port with the shell print command. ImprimerTicket fills placeholders in a printer template taken
' from a printer record and prints it, and the ticket button calls it twice, once for the order
' and once for the guide. Other handlers open the product kardex, the accounting voucher and the
' audit view from the BE entity and the focused grid row, and validaUsuario shows or hides buttons
' by user access.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports System.IO
Imports DevExpress.XtraBars
Imports System.Configuration

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the receipt to a uniquely named text file under the configured print folder, then
    ''' prints it. With electronic invoicing enabled the file is always sent to ImpresionTicket_BL.
    ''' Otherwise it is sent to the port only when Imprimir is True, so passing False just leaves
    ''' the file on disk.
    ''' </summary>
    Public Sub ImprimirTicket(Imprimir As Boolean)
        Try
            Dim Caracteres As Integer = 40
            Dim Cantidad_Total As Decimal
            Dim line As DataRow
            Randomize()
            ' Rnd returns a Single between 0 and 1, so the name ends in something like
            ' 0.7055475.txt; Randomize reseeds first so repeated calls give different names.
            Dim fichero As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            ' The Using block closes the file before the printing step below, so the printer never
            ' reads a half-written ticket.
            Using sw As StreamWriter = File.CreateText(fichero)
            'Cabecera del Ticket
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Caracteres))
            sw.WriteLine("")
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Caracteres))
            sw.WriteLine(Centrar_Impresion("RUC : " + ConfigurationManager.AppSettings("ruc_pos"), Caracteres))
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Caracteres))
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos2"), Caracteres))
            sw.WriteLine(Centrar_Impresion("TELF. : " + ConfigurationManager.AppSettings("telefono_pos"), Caracteres))
            'Cuerpo del Ticket
            sw.WriteLine(StrDup(Caracteres, "="))
            ' Only codes 005 and 008 (exit) and 007 (entry) print a title; any other document code
            ' leaves just the two separator lines.
            Select Case _Codigo_Documento
                Case "005", "008"
                    sw.WriteLine(Centrar_Impresion("COMPROBANTE DE SALIDA DE ALMACEN", Caracteres))
                Case "007"
                    sw.WriteLine(Centrar_Impresion("COMPROBANTE DE INGRESO DE ALMACEN", Caracteres))
            End Select
            sw.WriteLine(StrDup(Caracteres, "="))
            sw.WriteLine(StrDup(Caracteres, " "))
            sw.WriteLine(("Serie Impr. Nro. : " + ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(Caracteres))
            sw.WriteLine(("Almacén   : " + cbAlmacen.Text).PadRight(Caracteres))
            ' The "0000000" format pads the document number to seven digits, so 45 prints as
            ' 0000045.
            sw.WriteLine(("Nro Doc   : " + Format(txtNumero_documento.EditValue, "0000000")).PadRight(Caracteres))
            sw.WriteLine(("Fecha     : " & deFechaEmision.EditValue).PadRight(Caracteres))
            sw.WriteLine(StrDup(Caracteres, "="))

            ' The column layout is 33 characters of description, two spaces and 5 for quantity,
            ' which adds up to the 40-character width.
            sw.WriteLine(Centrar_Impresion("Descripcion", 33).PadRight(33) + "  " + "Cant.".PadLeft(5))
            sw.WriteLine(StrDup(Caracteres, "="))
            '-Imprimiendo Productos
            For Each line In TB.Rows
                ' The product code takes its own line above the description and quantity line.
                sw.WriteLine(line("codigo_producto").ToString.PadRight(Caracteres))
                ' Descriptions longer than 33 characters are cut to 33 so the quantity column
                ' stays aligned. The "n" format gives two decimals, so 12 prints as 12.00. PadLeft
                ' never truncates, so quantities wider than five characters push the line past 40.
                If line("producto").ToString.Length > 33 Then
                    sw.WriteLine(line("producto").Substring(0, 33).ToString.PadRight(33) + "  " + Format(line("cantidad"), "n").PadLeft(5))
                    Cantidad_Total += line("cantidad")
                Else
                    sw.WriteLine(line("producto").ToString.PadRight(33) + "  " + Format(line("cantidad"), "n").PadLeft(5))
                    Cantidad_Total += line("cantidad")
                End If
            Next
            sw.WriteLine(StrDup(Caracteres, "="))
            ' The total is the plain sum of cantidad over every row in TB, so rows of 2 and 3.5
            ' give 5.5.
            sw.WriteLine(Centrar_Impresion("Total de Productos: " & Cantidad_Total, Caracteres))
            sw.WriteLine(StrDup(Caracteres, "="))
            sw.WriteLine("")
            sw.WriteLine("Recibido por: ")
            sw.WriteLine(StrDup(Caracteres, "_"))
            sw.WriteLine("")
            sw.WriteLine("Entregado por: ")
            sw.WriteLine(StrDup(Caracteres, "_"))
            sw.WriteLine("")
            ' The user id is padded to 22 and the date plus current time to 16, giving a
            ' 38-character footer line.
            sw.WriteLine(("Usuario: " + ConfigurationManager.AppSettings("usuario_id")).PadRight(22) + (BE.Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(16))
            sw.WriteLine("")
            sw.Close()
            End Using
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim ImpresoraTermica As New ImpresionTicket_BL
                ImpresoraTermica.ImprimirTicket(fichero, "", 1)
            Else
                If Imprimir Then
                    ' Shell is called without waiting, so it returns as soon as the print command
                    ' starts; the sleep below then holds the caller for three seconds.
                    Shell("print /d:" + ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + fichero + """", AppWinStyle.Hide)
                    Threading.Thread.Sleep(3000)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", ex.Message)
        End Try
    End Sub

    Private Sub busAuxiliar_Load(sender As Object, e As EventArgs) Handles busAuxiliar.Load
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub

    Public Sub Kardex_Producto()
        Dim frm As New KardexProducto
        Dim Fecha_F As Date
        ' A product code must be in the focused grid row. Otherwise only an alert is shown.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            frm.MdiParent = Me.MdiParent
            frm.Codigo_Almacen = cbAlmacen.EditValue
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_producto")
            Fecha_F = CDate(deFechaEmision.EditValue)
            ' The kardex range runs from the first day of the emission month to the emission date
            ' itself, so an emission on the 17th covers the 1st through the 17th of that month.
            frm.Fecha_Ini = CDate("01/" & Fecha_F.Month & "/" & Fecha_F.Year)
            frm.Fecha_Fin = Fecha_F
            frm.Costos = requiere_costo
            If frm.Visible Then
                frm.Focus()
                frm.Cargar_Datos()
            Else
                frm.Show()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnVerAsiento_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub
    Public Sub Ver_Asiento()
        ' A voucher id of zero or less means no accounting entry is linked, and nothing happens.
        If BE.idvoucher > 0 Then
            For Each frmChild As Form In Me.MdiParent.MdiChildren
                ' Open voucher windows are found by their Tag. If one is already open for this
                ' voucher it is focused instead of opening a duplicate.
                If frmChild.Tag = "ASIENTO-" & BE.idvoucher Then
                    frmChild.Focus()
                    Exit Sub
                End If
            Next
            Dim frm As New Tran_Voucher_Edit
            frm.Id_Registro = BE.idvoucher
            frm.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            frm.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            frm.Codigo_Libro = "021"
            ' This Tag is the key the loop above matches, so later calls find this window.
            frm.Tag = ("ASIENTO-" & BE.idvoucher)
            frm.MdiParent = Me.MdiParent
            frm.Show()
        End If
    End Sub
    Public Sub validaUsuario()
        Try
            ' origenForm picks which program's access rights decide whether the voucher and audit
            ' buttons are shown. Values other than 1, 2 or 3 leave the buttons as they are.
            Select Case origenForm
                Case 1
                    '// FORM DE NOTA INTERNA DEL ACCESORIO ACCESORIOS
                    btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.NOTA_INTERNA_ACCESORIO, Definiciones.eTipoAcceso.VER_ASIENTO), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.NOTA_INTERNA_ACCESORIO, Definiciones.eTipoAcceso.AUDITORIA), BarItemVisibility.Always, BarItemVisibility.Never)
                Case 2
                    '// FORM DE NOTA INTERNA DEL SISTEMA
                    btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.NOTA_INTERNA_SISTEMA, Definiciones.eTipoAcceso.VER_ASIENTO), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.NOTA_INTERNA_ACCESORIO, Definiciones.eTipoAcceso.AUDITORIA), BarItemVisibility.Always, BarItemVisibility.Never)
                Case 3
                    '// FORM DE NOTA INTERNA DE CARPINTERIA
                    btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.NOTA_INTERNA_CARPINTERIA, Definiciones.eTipoAcceso.VER_ASIENTO), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.NOTA_INTERNA_ACCESORIO, Definiciones.eTipoAcceso.AUDITORIA), BarItemVisibility.Always, BarItemVisibility.Never)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    Public Sub auditoria()
        ' Only a positive audit id opens the audit view. Otherwise the user is told to select a
        ' record.
        If BE.IdAuditoria > 0 Then
            Util.Auditoria(BE.IdAuditoria)
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' Takes a printer template from BEImpresora.Codigo, fills its placeholders and sends the
    ''' result to BEImpresora.Ruta.
    ''' </summary>
    Public Sub ImprimerTicket(BEImpresora As Impresoras_BE, tipo As String, nroDocumento As String)
        Try
            Dim Columnas As Integer
            Dim Txt_Impresora As String
            Dim NroImpresora As Integer
            Dim ValorAnchoPapel As String

            Dim CadenaTicket, Ticket, Cabecera As String
            Randomize()
            CadenaTicket = ""
            Txt_Impresora = ""
            Ticket = ""
            Cabecera = Nothing
            CadenaTicket = Nothing
            Dim sw As StreamWriter = Nothing

            Txt_Impresora = BEImpresora.Codigo

            'Llamada a Imprimir Rotulo BARRAS
            Dim RutaTempo As String = System.IO.Path.GetTempPath
            ' CInt of Rnd times 999999 gives an integer file name from 0 to 999999 in the user's
            ' temp folder.
            Dim fichero As String = RutaTempo & CInt(Rnd() * 999999) & ".txt"
            sw = File.CreateText(fichero)
            Cabecera = Txt_Impresora

            Dim IsA4 As Boolean = (BEImpresora.Cantidad_columnas = 1)
            If IsA4 Then
                NroImpresora = 1
            End If

            Dim TituloDoc As String
            ' An order ("P") gets title width 350 and barcode width 300. Any other tipo is treated
            ' as a remission guide with widths 300 and 250.
            If tipo = "P" Then
                TituloDoc = "PEDIDO"
                Cabecera = Replace(Cabecera, "@ANCHOTITULO", "350")
                Cabecera = Replace(Cabecera, "@ANCHOBARRA", "300")
            Else
                TituloDoc = "GUIA DE REMISION"
                Cabecera = Replace(Cabecera, "@ANCHOTITULO", "300")
                Cabecera = Replace(Cabecera, "@ANCHOBARRA", "250")
            End If
            Cabecera = Replace(Cabecera, "@TITULO", TituloDoc)
            Cabecera = Replace(Cabecera, "@NRODOCUMENTO", nroDocumento)
            ' The recipient name comes from the auxiliary lookup control and the address from the
            ' entity's delivery address. Placeholders absent from the template are simply not
            ' replaced.
            Cabecera = Replace(Cabecera, "@NOMBRE", busAuxiliar.Descripcion)
            Cabecera = Replace(Cabecera, "@DIRECCION", BE.Direccion_entrega)

            ' CadenaTicket was set to Nothing, and VB concatenation treats Nothing as an empty
            ' string, so the result is just the filled template.
            CadenaTicket = CadenaTicket & Cabecera

            sw.Write(CadenaTicket)
            sw.Flush()
            sw.Close()
            sw.Dispose()

            ' Here Shell waits for the print command to finish, for up to 5000 ms, before the next
            ' block reuses the variables.
            Shell("print /d:" & BEImpresora.Ruta & " """ & fichero & """", vbHide, True, 5000)

            '//Imprimiendo Rotulo
            CadenaTicket = ""
            ' The extra label block prints only for the TORVOVO credential.
            If CredencialSistema = eCredencial.TORVOVO Then

                ' This file name has no folder, so it is created relative to the process working
                ' directory rather than the temp folder.
                fichero = CInt(Rnd() * 999999) & ".txt"
                sw = File.CreateText(fichero)

                ' A fixed command block with no placeholders, sent as-is to the same printer path.
                CadenaTicket = "^Q40,0,0 " & Chr(13) & Chr(10) &
                                "^W100" & Chr(13) & Chr(10) &
                                "^AT" & Chr(13) & Chr(10) &
                                "^L" & Chr(13) & Chr(10) &
                                "Dy2-me-dd " & Chr(13) & Chr(10) &
                                "Th:m:s" & Chr(13) & Chr(10) &
                                "~D01,01,05,12,00,00 " & Chr(13) & Chr(10) &
                                "AD,72,96,1,1,0,0,Manufactured Date: ^D ^T " & Chr(13) & Chr(10) &
                                "AD,72,190,1,1,0,0,Expiration Date: ^D+0005.12" & Chr(13) & Chr(10)

                sw.Write(CadenaTicket)
                sw.Flush()
                sw.Close()
                sw.Dispose()

                Shell("print /d:" & BEImpresora.Ruta & " """ & fichero & """", vbHide, True, 5000)
            End If

            fichero = Nothing
            CadenaTicket = Nothing
            sw = Nothing

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnImprimirTicket_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImprimirTicket.ItemClick

        Dim BEImpresora As Impresoras_BE
        BEImpresora = New Impresoras_BE
        ' Both tickets use the printer record with id 17, printed first for the order number and
        ' then for the guide number.
        BEImpresora = BLimpresora.traerimpresoraPoriD(17)
        ImprimerTicket(BEImpresora, "P", BE.IDORDER.ToString)
        ImprimerTicket(BEImpresora, "G", BE.Numero_Guia)
    End Sub

    Private Sub cboAlmacenDestino_EditValueChanged(sender As Object, e As EventArgs) Handles cboAlmacenDestino.EditValueChanged
        If cbAlmacen.EditValue = cboAlmacenDestino.EditValue Then
            AlertControl1.Show(Me, "Error", "El almacén destino no debe ser igual al almacén origen", "Distribuidora Ejemplo", My.Resources.problema)
            ' Resetting the destination to 0 raises this handler again. That second pass shows no
            ' alert unless the origin warehouse is also 0.
            cboAlmacenDestino.EditValue = 0
        End If
    End Sub
End Class
