' Prints the documents for an internal stock-movement form and opens related screens from its
' toolbar. ImprimirTicket writes a 40-column ticket from app settings, the form's header controls
' and the detail rows in TB. It then hands the ticket to ImpresionTicket_BL or to the Windows
' print command. ImprimerTicket fills a printer's stored template and prints it. The other
' handlers open the kardex or accounting-voucher form from the current record (BE, deFechaEmision,
' cbAlmacen) and set toolbar visibility from user permissions. Errors are caught and shown through
' AlertControl1 instead of being raised to the caller.
Imports System.IO
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the ticket as a text file: a centred store header, a title chosen by document code,
    ''' detail lines, a total and signature lines. Imprimir is only checked when IsFacElectronica is
    ''' not "1".
    ''' </summary>
    Public Sub ImprimirTicket(ByVal Imprimir As Boolean)
        Dim Total_Productos As Decimal
        Dim objWriter As System.IO.StreamWriter = Nothing
        Try
            Dim Ancho As Integer = 40
            Randomize()
            ' The config folder is concatenated directly, so it must end with a path separator.
            ' Randomize seeds Rnd from the timer, and the file name is Rnd's text, such as
            ' "0.7055475.txt". File.CreateText overwrites a file of the same name.
            Dim rutaTemporal As String = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & CStr(Rnd()) & ".txt"
            objWriter = System.IO.File.CreateText(rutaTemporal)

            objWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho))
            objWriter.WriteLine("")
            objWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"), Ancho))
            objWriter.WriteLine(Definiciones.Centrar_Impresion("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"), Ancho))
            objWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"), Ancho))
            objWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"), Ancho))
            objWriter.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"), Ancho))
            objWriter.WriteLine(StrDup(Ancho, "="))

            ' A code other than 005, 007 or 008 prints no title, so the two "=" rules come out
            ' back to back.
            Select Case _Codigo_Documento
                Case "005", "008"
                    objWriter.WriteLine(Definiciones.Centrar_Impresion("COMPROBANTE DE SALIDA DE ALMACEN", Ancho))
                Case "007"
                    objWriter.WriteLine(Definiciones.Centrar_Impresion("COMPROBANTE DE INGRESO DE ALMACEN", Ancho))
            End Select
            objWriter.WriteLine(StrDup(Ancho, "="))

            objWriter.WriteLine(StrDup(Ancho, " "))

            objWriter.WriteLine(("Serie Impr. Nro. : " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(Ancho))
            objWriter.WriteLine(("Almacén   : " & cbAlmacen.Text).PadRight(Ancho))
            ' The "0000000" format zero-pads a numeric value to seven digits, so 123 prints as
            ' 0000123.
            objWriter.WriteLine(("Nro Doc   : " & Format(txtNumero_documento.EditValue, "0000000")).PadRight(Ancho))
            objWriter.WriteLine(("Fecha     : " & deFechaEmision.EditValue).PadRight(Ancho))

            objWriter.WriteLine(StrDup(Ancho, "="))
            ' Column layout: 33 characters of description, 2 spaces and 5 of quantity, which adds
            ' up to Ancho (40).
            objWriter.WriteLine(Definiciones.Centrar_Impresion("Descripcion", 33).PadRight(33) & "  " & "Cant.".PadLeft(5))
            objWriter.WriteLine(StrDup(Ancho, "="))
            For Each row As DataRow In TB.Rows
                ' Each item takes two lines: its code alone, then its description with the
                ' quantity.
                objWriter.WriteLine(row("codigo_producto").ToString.PadRight(Ancho))
                ' Names longer than 33 characters are cut to 33 so the quantity column stays
                ' aligned. PadLeft(5) only pads, so a formatted quantity such as 100.00 (six
                ' characters) pushes the line past 40 columns.
                If row("producto").ToString.Length > 33 Then
                    objWriter.WriteLine(row("producto").Substring(0, 33).ToString.PadRight(33) & "  " & Format(row("cantidad"), "n").PadLeft(5))
                    ' The running total is a Decimal, so a fractional cantidad is kept. It counts
                    ' units, not lines.
                    Total_Productos += row("cantidad")
                Else
                    objWriter.WriteLine(row("producto").ToString.PadRight(33) & "  " & Format(row("cantidad"), "n").PadLeft(5))
                    Total_Productos += row("cantidad")
                End If
            Next

            objWriter.WriteLine(StrDup(Ancho, "="))
            ' The total uses the default Decimal text with no format, so rows of 3.5 and 2 print
            ' "5.5".
            objWriter.WriteLine(Definiciones.Centrar_Impresion("Total de Productos: " & Total_Productos, Ancho))

            objWriter.WriteLine(StrDup(Ancho, "="))
            objWriter.WriteLine("")
            objWriter.WriteLine("Recibido por: ")
            objWriter.WriteLine(StrDup(Ancho, "_"))
            objWriter.WriteLine("")
            objWriter.WriteLine("Entregado por: ")
            objWriter.WriteLine(StrDup(Ancho, "_"))
            objWriter.WriteLine("")
            ' Left part is padded to 22 characters and right part to 16. The time is the current
            ' clock, while the date comes from BE.Fecha.
            objWriter.WriteLine(("Usuario: " & System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BE.Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(16))

            objWriter.WriteLine("")
            ' The file is closed here so its content is on disk before the path is handed to a
            ' printer. The later Dispose in Finally does nothing on an already-closed writer.
            objWriter.Close()
            ' With "1", the business-logic printer receives the file whatever Imprimir says. If
            ' the setting is missing, Equals is called on Nothing and the exception ends in the
            ' alert below.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim objImpTicket As New ImpresionTicket_BL
                objImpTicket.ImprimirTicket(rutaTemporal, "", 1)
            Else
                If Imprimir Then
                    ' The quoted path allows spaces. Shell here does not wait for the command, so
                    ' the three-second pause keeps the method from returning before print has been
                    ' started on the file.
                    Shell("print /d:" & System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & rutaTemporal & """", AppWinStyle.Hide)
                    System.Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' Any failure, including a missing config key, only shows its message; a partly
            ' written file stays on disk.
            AlertControl1.Show(Me, "Error", ex.Message)
        Finally
            If objWriter IsNot Nothing Then objWriter.Dispose()
        End Try
    End Sub

    Private Sub busAuxiliar_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnVerKardex_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub

    ''' <summary>
    ''' Opens the kardex for the focused grid product. The range runs from the first of the emission
    ''' month to the emission date; month 3 of year Y gives the start text "01/3/Y".
    ''' </summary>
    Sub Kardex_Producto()
        Dim FE As Date
        Dim frm As New KardexProducto
        ' With no focused row the cell value is Nothing, which compares equal to "" in this
        ' comparison, so the error alert is shown.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            frm.MdiParent = MdiParent
            frm.Codigo_Almacen = cbAlmacen.EditValue
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_producto")

            FE = deFechaEmision.EditValue

            frm.Fecha_Ini = "01/" & FE.Month & "/" & FE.Year
            frm.Fecha_Fin = FE
            frm.Costos = requiere_costo

            If frm.Visible = True Then
                frm.Focus()
                frm.Cargar_Datos()
            Else
                frm.Show()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", _
                                    "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnVerAsiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub

    ''' <summary>
    ''' Only runs when the record has a voucher. It first looks for an open MDI child tagged
    ''' "ASIENTO-&lt;id&gt;" and focuses it. Otherwise it opens a new one with accounting year and
    ''' month taken from the emission date.
    ''' </summary>
    Sub Ver_Asiento()
        If BE.idvoucher > 0 Then
            For Each childForm As Form In Me.MdiParent.MdiChildren
                If childForm.Tag = "ASIENTO-" & BE.idvoucher Then
                    childForm.Focus()
                    Exit Sub
                End If
            Next
            Dim frm As Tran_Voucher_Edit
            frm = New Tran_Voucher_Edit()

            frm.Id_Registro = BE.idvoucher
            frm.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            frm.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            frm.Codigo_Libro = "021"

            ' The tag set here is what the loop above matches, so a second click focuses this form
            ' instead of opening another.
            frm.Tag = "ASIENTO-" & BE.idvoucher
            frm.MdiParent = Me.MdiParent
            frm.Show()
        End If
    End Sub

#Region "Auditoria"
    ''' <summary>
    ''' The values 0 and 1 are DevExpress BarItemVisibility Always and Never. The voucher button
    ''' follows the add permission of the originating program. In all three cases the audit button
    ''' checks the MovInternos audit permission, and any other origin leaves both buttons unchanged.
    ''' </summary>
    Sub validaUsuario()
        Try
            Select Case (Me.origenForm)
                Case Definiciones.eOrigenFormulario.MovInternos
                    btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.MovInternos, Definiciones.eTipoAcceso.Adicionar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.MovInternos, Definiciones.eTipoAcceso.Auditoria), 0, 1)

                Case Definiciones.eOrigenFormulario.MovAlmacen
                    btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.MovAlmacen, Definiciones.eTipoAcceso.Adicionar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.MovInternos, Definiciones.eTipoAcceso.Auditoria), 0, 1)

                Case Definiciones.eOrigenFormulario.OrdenProduccion
                    btnVerAsiento.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenProduccion, Definiciones.eTipoAcceso.Adicionar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.MovInternos, Definiciones.eTipoAcceso.Auditoria), 0, 1)

            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    ''' <summary>
    ''' Opens the audit view only for a record that has an audit id; otherwise it asks the user to
    ''' select one.
    ''' </summary>
    Sub auditoria()
        If (BE.IdAuditoria > 0) Then
            Util.Auditoria(BE.IdAuditoria)
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)

        End If
    End Sub
#End Region

    ''' <summary>
    ''' The printer's Codigo is a template. Placeholders are replaced by plain text substitution,
    ''' and the result is written to a temp file sent to the printer's Ruta.
    ''' </summary>
    Public Sub ImprimerTicket(ByVal BEImpresora As Impresoras_BE, ByVal tipo As String, ByVal nroDocumento As String)
        Try
            Randomize()
            Dim strText As String = ""
            Dim strCodImp As String = ""
            Dim strTicket As String = ""

            Dim strRutaImpresion As String
            Dim objWriter As System.IO.StreamWriter
            strCodImp = BEImpresora.Codigo
            ' CInt rounds to the nearest integer, so a Rnd value of 0.25 gives 249999.75 and the
            ' file name 250000.txt in the user's temp folder.
            strRutaImpresion = System.IO.Path.GetTempPath & CStr(CInt(Rnd() * 999999)) & ".txt"
            objWriter = System.IO.File.CreateText(strRutaImpresion)

            strTicket = strCodImp

            Dim titulo As String
            ' Any tipo other than "P" takes the guide branch with the narrower widths.
            If tipo = "P" Then
                titulo = "PEDIDO"
                strTicket = Replace(strTicket, "@ANCHOTITULO", "350")
                strTicket = Replace(strTicket, "@ANCHOBARRA", "300")
            Else
                titulo = "GUIA DE REMISION"
                strTicket = Replace(strTicket, "@ANCHOTITULO", "300")
                strTicket = Replace(strTicket, "@ANCHOBARRA", "250")
            End If

            strTicket = Replace(strTicket, "@TITULO", titulo)

            strTicket = Replace(strTicket, "@NRODOCUMENTO", nroDocumento)
            strTicket = Replace(strTicket, "@DIRECCION", BE.Direccion_entrega)
            strText = strText & strTicket
            objWriter.Write(strText)
            objWriter.Flush()
            objWriter.Close()
            objWriter.Dispose()

            ' Wait is True with a 5000 ms timeout, so the form blocks up to five seconds while the
            ' print command runs.
            Shell("print /d:" & BEImpresora.Ruta & " """ & strRutaImpresion & """", AppWinStyle.Hide, True, 5000)

            strText = ""
            ' For this credential value a second job with fixed content goes to the same printer.
            ' Its file has no folder, so it is created in the current working directory.
            If CInt(General.CredencialSistema) = 135 Then
                strRutaImpresion = CStr(CInt(Rnd() * 999999)) & ".txt"
                objWriter = System.IO.File.CreateText(strRutaImpresion)
                ' Fixed printer command text with no placeholders, sent unchanged.
                strText = "^Q40,0,0 " & vbCrLf _
                    & "^W100" & vbCrLf _
                    & "^AT" & vbCrLf _
                    & "^L" & vbCrLf _
                    & "Dy2-me-dd " & vbCrLf _
                    & "Th:m:s" & vbCrLf _
                    & "~D01,01,05,12,00,00 " & vbCrLf _
                    & "AD,72,96,1,1,0,0,Manufactured Date: ^D ^T " & vbCrLf _
                    & "AD,72,190,1,1,0,0,Expiration Date: ^D+0005.12" & vbCrLf
                objWriter.Write(strText)
                objWriter.Flush()
                objWriter.Close()
                objWriter.Dispose()
                Shell("print /d:" & BEImpresora.Ruta & " """ & strRutaImpresion & """", AppWinStyle.Hide, True, 5000)
            End If

            strRutaImpresion = Nothing
            strText = Nothing
            objWriter = Nothing
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Prints two tickets on printer record 17: the order number first, then the guide number. Each
    ''' call catches its own errors, so a failed first ticket still lets the second be attempted.
    ''' </summary>
    Private Sub btnImprimirTicket_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirTicket.ItemClick
        Dim BE_Impresora As New Impresoras_BE

        ' The new instance above is replaced by the fetched printer record.
        BE_Impresora = BLimpresora.traerimpresoraPoriD(17)
        ImprimerTicket(BE_Impresora, "P", BE.IDORDER.ToString)


        ImprimerTicket(BE_Impresora, "G", BE.Numero_Guia)
    End Sub
End Class
