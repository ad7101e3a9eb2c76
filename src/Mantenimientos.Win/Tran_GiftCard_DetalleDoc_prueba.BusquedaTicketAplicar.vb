' Covers several steps of a point-of-sale sale form: taking a customer and a product chosen
' through busGeneral, loading the form's starting data, and printing vouchers for unused gift card
' or credit note balances. Bus_Cliente and Bus_Producto read busGeneral.Codigo and the first row
' of busGeneral.Tabla, so that row must already hold the chosen record; both end by calling
' Validar_Panel_Producto(False, 0). Cargar_Datos fills Tabla, which the grid shows and
' Bus_Producto extends, and Tabla_FPV, which the two print methods scan. Each print method writes
' a text file of printer control sequences and text lines and can send it to a configured port.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid
Imports System.IO
Imports System.Configuration

Partial Public Class Tran_GiftCard_DetalleDoc_prueba
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Bus_Cliente()

        ' Reads row 0 directly, so an empty busGeneral.Tabla raises an exception here, and with no
        ' Try the caller receives it.
        Aux_Codigo = busGeneral.Codigo
        Aux_Desc = busGeneral.Tabla.Rows(0).Item("persona")
        Aux_Identidad = busGeneral.Tabla.Rows(0).Item("numero_identidad")
        Aux_Tipo_Identidad = busGeneral.Tabla.Rows(0).Item("tipo_identidad")

        DockPanel2.Text = Aux_Desc

        Dim frm As New Onomastico

        ' Because And is used rather than AndAlso, the cumpleanio column is read even when the
        ' setting is not "S".
        If ConfigurationManager.AppSettings("flag_saludo_onomastico_pos") = "S" And
           busGeneral.Tabla.Rows(0).Item("cumpleanio") <> "" Then

            ' An exact match compares against today as two-digit day, slash, two-digit month, for
            ' example "05/03" on 5 March.
            If busGeneral.Tabla.Rows(0).Item("cumpleanio") = Now.Day.ToString("00") & "/" & Now.Month.ToString("00") Then
                frm.Cumpleanio = busGeneral.Tabla.Rows(0).Item("cumpleanio")
                frm.ShowDialog()
            Else

                ' The leap year 2000 is appended, e.g. "05/03/2000", relying on CDate reading day
                ' first in the current culture, and the date is then moved to the current year.
                ' AddYears turns "29/02" into 28 February in non-leap years.
                If Now.Date > CDate(busGeneral.Tabla.Rows(0).Item("cumpleanio") & "/2000").AddYears(Now.Year - 2000).Date Then
                    ' When this year's birthday has already passed, days elapsed are compared with
                    ' dias_despues_onomastico_pos. Example: birthday 05/03, today 08/03 gives 3
                    ' days.
                    If Math.Abs(DateDiff(DateInterval.Day, Now, CDate(busGeneral.Tabla.Rows(0).Item("cumpleanio") & "/2000").AddYears(Now.Year - 2000))) <= CDbl(ConfigurationManager.AppSettings("dias_despues_onomastico_pos")) Then
                        ' The same greeting form is shown from each of the three branches, always
                        ' with the raw day/month text.
                        frm.Cumpleanio = busGeneral.Tabla.Rows(0).Item("cumpleanio")
                        frm.ShowDialog()
                    End If
                Else
                    ' When the birthday is still ahead, days remaining are compared with
                    ' dias_antes_onomastico_pos.
                    If Math.Abs(DateDiff(DateInterval.Day, CDate((busGeneral.Tabla.Rows(0).Item("cumpleanio") & "/2000")).AddYears(Now.Year - 2000), Now)) <= CDbl(ConfigurationManager.AppSettings("dias_antes_onomastico_pos")) Then
                        frm.Cumpleanio = busGeneral.Tabla.Rows(0).Item("cumpleanio")
                        frm.ShowDialog()
                    End If
                End If
            End If

        End If

        ' Reached on every path, whether or not the greeting appeared.
        Validar_Panel_Producto(False, 0)

    End Sub

    Public Sub Bus_Producto()
        Dim Row As DataRow
        ' A product already in the detail is not added twice: its quantity rises by one and the
        ' method returns. Scanning one code three times gives one row with cantidad 3.
        For Each Row In Tabla.Rows
            If Row("codigo_producto") = busGeneral.Codigo Then
                Row("cantidad") = Row("cantidad") + 1

                Actualizar(busGeneral.Codigo)
                Validar_Panel_Producto(False, 0)
                Exit Sub
            End If
        Next

        ' Called before the new row exists, with the chosen code and the codigo_producto column of
        ' the search result.
        Datos_Producto(busGeneral.Codigo, busGeneral.Tabla.Rows(0).Item("codigo_producto"))

        ' A new line starts at quantity 1 with zero prices, discounts and stock; Actualizar runs
        ' only after the row is in Tabla.
        Dim Fila As DataRow = Tabla.NewRow
        Fila("codigo_producto") = busGeneral.Codigo
        Fila("flag_inafecto") = busGeneral.Tabla.Rows(0).Item("flag_inafecto")
        Fila("producto") = busGeneral.Descripcion
        Fila("codigo_unimed") = busGeneral.Tabla.Rows(0).Item("codigo_unimed")
        Fila("cantidad") = 1
        Fila("cantidad_regalo") = 0
        Fila("precio_unitario") = 0.0
        Fila("precio_unitario_real") = 0.0
        Fila("porc_descuento") = 0.0
        Fila("porc_descuento_real") = 0.0
        Fila("stock_fecha") = 0
        Fila("stock") = 0
        Fila("flag_no_kardex") = busGeneral.Tabla.Rows(0).Item("flag_no_kardex")

        Tabla.Rows.Add(Fila)
        ' Without RefreshData the bound grid would not show the row just added.
        GridView2.RefreshData()
        GridView2.BestFitColumns()

        Actualizar(busGeneral.Codigo)

        Validar_Panel_Producto(False, 0)
    End Sub

    Public Sub Cargar_Datos()
        Try

            lbTienda.Caption = ConfigurationManager.AppSettings("nombre_tienda_pos")
            ' CDec parses the setting in the current culture and "n3" shows three decimals, so 3.7
            ' appears as "3.700"; an unparseable value jumps to the Catch.
            lbTipoCambio.Caption = "Tipo de Cambio : " & Format(CDec(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n3")

            ' Printing depends on this table: Tabla_FPV is what both voucher methods loop over.
            Tabla_FPV = DocumentoVenta_BL.Listar_Todos_Movimientos(0, Nothing, Nothing)

            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            cbMoneda.EditValue = "01"

            ' An empty path or a missing file both leave the logo unchanged.
            If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
            Else
                Dim Existe As Boolean = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                If Existe = True Then
                    peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                Else
                End If
            End If

            ' Bus_Producto adds rows to this same object, which is why the grid reflects them.
            Tabla = DocumentoVenta_BL.Listar_Todos_Detalles(0)
            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()

            ' Presets busGeneral with search type 30 and the code from codigo_adelanto_pos.
            busGeneral.TipoBusqueda = 30
            busGeneral.Filtro = ""
            busGeneral.Codigo = ConfigurationManager.AppSettings("codigo_adelanto_pos")

            ' Default customer values hold until Bus_Cliente replaces them.
            Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos")
            Aux_Desc = "CLIENTES VARIOS"
            Aux_Identidad = ""
            Vend_Codigo = 0

            Validar_Panel_Producto(False, 0)
        Catch ex As Exception
            ' Any failure stops the remaining loading steps and shows the exception message in an
            ' alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Imprimir_Ticket_Gift_Card_Aplicar(Imprimir As Boolean)

        Try
            ' Forty columns is the width used for centering, padding and the separator lines.
            Dim Ancho As Integer = 40
            Randomize()
            ' The name is the folder setting joined directly with Rnd() and ".txt", for example a
            ' value like 0.7055475; the setting must therefore end with a path separator.
            ' Randomize seeds from the timer so repeated calls get different names.
            Dim ArchivoTexto As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            Using w As StreamWriter = File.CreateText(ArchivoTexto)

            For Each Row As DataRow In Tabla_FPV.Rows
                ' Only rows paid with the configured gift card code and a positive gift_diferencia
                ' produce a voucher; several rows give several vouchers in one file, and none
                ' gives an empty file.
                If Row("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And Row("gift_diferencia") > 0.0 Then


                    ' Sequences beginning with Chr(27) (ESC) are printer commands written as their
                    ' own lines around the text.
                    w.WriteLine(Chr(27) & Chr(33) & Chr(17))
                    w.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho))
                    w.WriteLine(Chr(27) & "@")
                    w.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Ancho))
                    w.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), Ancho))
                    w.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Ancho))
                    w.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), Ancho))
                    w.WriteLine(StrDup(Ancho, "="))
                    w.WriteLine(Definiciones.Centrar_Impresion("GIFT CARD POR APLICAR", Ancho))
                    w.WriteLine(StrDup(Ancho, "="))
                    w.WriteLine(StrDup(Ancho, " "))
                    ' PadRight fills to 40 characters but does not cut longer values.
                    w.WriteLine(("GIFT CARD : " & Row("gift_card")).PadRight(Ancho))
                    w.WriteLine(("FECHA     : " & Row("gift_fecha")).PadRight(Ancho))
                    ' Format "n" uses the current culture with two decimals, so 1234.5 prints as
                    ' "1,234.50" under en-US settings.
                    w.WriteLine(("IMPORTE   : " & ConfigurationManager.AppSettings("moneda_mn") & " " & Format(Row("gift_diferencia"), "n")).PadRight(Ancho))
                    w.WriteLine(StrDup(Ancho, " "))
                    w.WriteLine(Definiciones.Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", Ancho))
                    w.WriteLine(Definiciones.Centrar_Impresion("EN SU PROXIMA COMPRA", Ancho))
                    ' The closing sequences are written per voucher, so each block ends on its
                    ' own.
                    w.WriteLine(Chr(27) & Chr(100) & Chr(8))
                    w.WriteLine(Chr(27) & Chr(105))

                End If

            Next

            End Using

            If Imprimir Then
                ' The path is quoted so spaces survive; Shell returns without waiting, so the
                ' three-second sleep gives the print command time to read the file. With Imprimir
                ' False, the file is only written.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & """" & ArchivoTexto & """", AppWinStyle.Hide)
                System.Threading.Thread.Sleep(3000)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Same layout as the gift card voucher, but selects credit note rows and prints the nc_
    ''' columns under a different title.
    ''' </summary>
    Public Sub Imprimir_Ticket_Nota_Credito_Aplicar(Imprimir As Boolean)

        Try
            Dim Ancho As Integer = 40
            Randomize()
            Dim ArchivoTexto As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            Using w As StreamWriter = File.CreateText(ArchivoTexto)

            For Each Row As DataRow In Tabla_FPV.Rows
                ' The payment code here is the fixed "004" rather than a setting; nc_diferencia
                ' must be positive.
                If Row("codigo_forma_pagoventa") = "004" And Row("nc_diferencia") > 0.0 Then


                    w.WriteLine(Chr(27) & Chr(33) & Chr(17))
                    w.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho))
                    w.WriteLine(Chr(27) & "@")
                    w.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Ancho))
                    w.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), Ancho))
                    w.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Ancho))
                    w.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), Ancho))
                    w.WriteLine(StrDup(Ancho, "="))
                    w.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO POR APLICAR", Ancho))
                    w.WriteLine(StrDup(Ancho, "="))
                    w.WriteLine(StrDup(Ancho, " "))
                    ' The document number is printed after the fixed prefix "NC ".
                    w.WriteLine(("DOC : NC " & Row("nc_documento")).PadRight(Ancho))
                    w.WriteLine(("FECHA   : " & Row("nc_fecha")).PadRight(Ancho))
                    w.WriteLine(("IMPORTE : " & ConfigurationManager.AppSettings("moneda_mn") & " " & Format(Row("nc_diferencia"), "n")).PadRight(Ancho))
                    w.WriteLine(StrDup(Ancho, " "))
                    w.WriteLine(Definiciones.Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", Ancho))
                    w.WriteLine(Definiciones.Centrar_Impresion("EN SU PROXIMA COMPRA", Ancho))
                    w.WriteLine(Chr(27) & Chr(100) & Chr(8))
                    w.WriteLine(Chr(27) & Chr(105))

                End If

            Next

            End Using

            If Imprimir Then
                ' As with the gift card voucher, the file stays on disk after printing.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & """" & ArchivoTexto & """", AppWinStyle.Hide)
                System.Threading.Thread.Sleep(3000)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
