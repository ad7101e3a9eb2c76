' Builds and saves a stock exit document for the point of sale. Inicio binds the shared detail
' table `tabla` to the grid and, through Validar_PtoVta, fills the store fields that the ticket
' later prints. busProducto adds scanned products to that table or raises their quantity, after
' stock checks controlled by app settings; Eliminar removes rows from it. Grabar checks the rows
' and asks for confirmation. GrabarKardex then copies the header and rows into the shared entity
' `BE`, Kardex_POS_BL.Nuevo saves it, and ImprimirTicket_SalidaAlmacen writes a text ticket from
' `tabla` and `BE.Fecha`. So Inicio must run first, and GrabarKardex must run before the ticket.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.IO
Imports System.Configuration

Partial Public Class SalidaProductos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Inicio()

        ' The table returned here becomes the shared `tabla` that every other method reads or
        ' edits. The grid is bound to the same object, so row changes show up after a RefreshData.
        tabla = Documento_Caja_BL.Listar_Todos_Detalles(0)
        GridControl1.DataSource = tabla
        GridView2.BestFitColumns()

        ' The logo loads only when the setting is non-empty and the file exists, so a missing or
        ' mistyped path just leaves the picture blank instead of throwing. Image.FromFile keeps
        ' the file open until the image is disposed.
        If ConfigurationManager.AppSettings("ruta_logocomercial_pos") <> "" Then
            If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
            End If
        End If

        ' Defaults to the current date and time. GrabarKardex copies this value into BE.Fecha,
        ' which also supplies the date printed on the ticket.
        deFecha.EditValue = Now

        Validar_PtoVta()
    End Sub

    Public Sub Validar_PtoVta()
        ' These fields hold the header text for the ticket. They are blanked before the reload.
        Codigo_Almacen_PtoVta = ""
        Nombre_Tienda_PtoVta = ""
        Razon_Social_PtoVta = ""
        RUC_PtoVta = ""
        Direccion_PtoVta = ""
        Telefono_PtoVta = ""
        Doc_Part_Sal_PtoVta = ""

        BEPtoVenta = Parametro_Punto_Venta_BL.Obtener(False)
        ' The warehouse code also presets busAlmacen, and GrabarKardex uses busAlmacen as the
        ' document's warehouse.
        Codigo_Almacen_PtoVta = BEPtoVenta.Codigo_Almacen
        busAlmacen.Codigo = Codigo_Almacen_PtoVta
        Nombre_Tienda_PtoVta = BEPtoVenta.Nombre_Tienda
        Razon_Social_PtoVta = BEPtoVenta.Razon_Social
        RUC_PtoVta = BEPtoVenta.RUC
        Direccion_PtoVta = BEPtoVenta.Direccion1
        Telefono_PtoVta = BEPtoVenta.Telefono
        ' GrabarKardex stores this as BE.Codigo_Documento.
        Doc_Part_Sal_PtoVta = BEPtoVenta.Doc_Part_Sal

    End Sub

    Public Sub DatosProducto(ByVal codigo_producto As String)

        ' Codigo_UniMed, Flag_No_Kardex_Prod and Desc_Prod are read by busProducto right after
        ' this call: the flag for the kardex check, the other two to build a new grid row.
        Codigo_UniMed = ""
        Flag_No_Kardex_Prod = ""
        Desc_Prod = ""

        lbCodigo.Text = ""
        lbProducto.Text = ""
        lbUM.Text = ""
        lbColor.Text = ""
        lbDisenio.Text = ""
        lbMarca.Text = ""
        lbModelo.Text = ""
        lbTemporada.Text = ""
        lbCategoria.Text = ""
        lbLinea.Text = ""
        lbSubLinea.Text = ""

        BEProd = Producto_POS_BL.Obtener(codigo_producto)

        Codigo_UniMed = BEProd.Codigo_UniMed
        Flag_No_Kardex_Prod = BEProd.Flag_No_Kardex
        Desc_Prod = BEProd.Producto

        lbCodigo.Text = BEProd.Codigo_Producto
        lbProducto.Text = BEProd.Producto
        lbUM.Text = BEProd.UniMed
        lbColor.Text = BEProd.Color
        lbDisenio.Text = BEProd.Diseno
        lbMarca.Text = BEProd.Marca
        lbTemporada.Text = BEProd.Temporada
        lbCategoria.Text = BEProd.Categoria
        lbLinea.Text = BEProd.Linea
        lbSubLinea.Text = BEProd.SubLinea

        ' Picture choice: an empty setting or a bare "\" falls back to the commercial logo.
        ' Otherwise the path is concatenated directly, so a setting of C:\fotos\ with code P001
        ' looks for C:\fotos\P001.JPG, and the setting must end in a separator. If neither file
        ' exists, the previous picture stays on screen.
        If ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then

            If ConfigurationManager.AppSettings("ruta_logocomercial_pos") <> "" Then
                If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                    ' Disposing the old image before replacing it releases its file handle and
                    ' memory.
                    If peFoto.Image IsNot Nothing Then peFoto.Image.Dispose()
                    peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                End If
            End If

        Else

            If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_productos_pos") & codigo_producto & ".JPG") Then
                If peFoto.Image IsNot Nothing Then peFoto.Image.Dispose()
                peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_productos_pos") & codigo_producto & ".JPG")
            Else

                If ConfigurationManager.AppSettings("ruta_logocomercial_pos") <> "" Then
                    If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                        If peFoto.Image IsNot Nothing Then peFoto.Image.Dispose()
                        peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    End If
                End If

            End If
        End If

        ' The labels are only made visible once a product has been loaded.
        lbCodigo.Visible = True
        lbProducto.Visible = True
        lbUM.Visible = True
        lbColor.Visible = True
        lbDisenio.Visible = True
        lbMarca.Visible = True
        lbModelo.Visible = True
        lbTemporada.Visible = True
        lbCategoria.Visible = True
        lbLinea.Visible = True
        lbSubLinea.Visible = True

    End Sub

    Public Sub busProducto(ByVal Codigo As String)

        DatosProducto(Codigo)

        ' Products flagged "S" never reach the table, so they cannot be part of a saved exit.
        If Flag_No_Kardex_Prod = "S" Then
            AlertControl1.Show(Me, "Error", "El Producto no mueve Kardex", "error", My.Resources.problema)
            Exit Sub
        End If

        Dim dr As DataRow
        Dim Cant As Decimal = 0

        ' At most one row per product is expected. Cant keeps the matched row's quantity from
        ' before the increment and stays 0 when no row matched.
        For Each dr In tabla.Rows
            If dr("codigo_producto") = Codigo Then
                Cant = dr("cantidad")

                ' The stock check applies only when exits without stock are disallowed ("N") and
                ' the configured user is not "Q". It requires stock minus the quantity already
                ' listed to be above zero, i.e. one more unit must exist. For example, with stock
                ' 3: quantity 2 gives 1 and is raised to 3, but the next scan gives 0 and is
                ' denied.
                If ConfigurationManager.AppSettings("flag_permite_salidas_sin_stock_pos") = "N" And ConfigurationManager.AppSettings("usuario_id") <> "Q" Then
                    Dim StockVerificar As Decimal
                    Dim StockTotal As Decimal

                    StockVerificar = Varios_BL.ObenerStock(ConfigurationManager.AppSettings("codigo_almacen_pos"), Codigo)
                    StockTotal = StockVerificar - Cant

                    If StockTotal <= 0 Then
                        AlertControl1.Show(Me, "Operación denegada", "Producto sin stock en el almacen.", "", My.Resources.problema)

                        StockTotal = 0
                        StockVerificar = 0
                        Cant = 0
                        Exit Sub
                    End If
                End If

                dr("cantidad") += 1

            End If
        Next

        ' This check runs again after the loop. For a new product Cant is 0, so it only needs
        ' stock above zero. For an existing row it repeats the loop's test with the quantity from
        ' before the increment.
        If ConfigurationManager.AppSettings("flag_permite_salidas_sin_stock_pos") = "N" And ConfigurationManager.AppSettings("usuario_id") <> "Q" Then
            Dim StockVerificar As Decimal
            Dim StockTotal As Decimal

            StockVerificar = Varios_BL.ObenerStock(ConfigurationManager.AppSettings("codigo_almacen_pos"), Codigo)
            StockTotal = StockVerificar - Cant

            If StockTotal <= 0 Then
                AlertControl1.Show(Me, "Operación denegada", "Producto sin stock en el almacen.", "", My.Resources.problema)

                StockTotal = 0
                StockVerificar = 0
                Cant = 0
                Exit Sub
            End If

        End If

        ' Cant = 0 is taken to mean no matching row, so a fresh row is added with quantity 1 and
        ' price 0.
        If Cant = 0 Then

            Dim nRowD As DataRow

            nRowD = tabla.NewRow
            ' Numbered from 1 as one more than the highest number in the list. Grabar finds the
            ' grid row handle from the row's position in the table.
            nRowD("codigo_detalle") = Val(tabla.Compute("MAX(codigo_detalle)", "").ToString()) + 1
            nRowD("codigo_producto") = Codigo
            nRowD("producto") = Desc_Prod
            nRowD("cantidad") = 1
            nRowD("precio_unitario") = 0.0
            nRowD("codigo_unimed") = Codigo_UniMed

            tabla.Rows.Add(nRowD)
            GridView2.RefreshData()
            GridView2.BestFitColumns()
        End If

    End Sub

    ''' <summary>
    ''' Nothing is saved with an empty table or with any row at quantity 0.
    ''' </summary>
    Public Sub Grabar()

        Dim CanRow As Integer = tabla.Rows.Count

        If CanRow <= 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar la salida", "error", My.Resources.problema)
            Exit Sub
        End If

        Dim dr As DataRow

        For Each dr In tabla.Rows
            If dr("cantidad") = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                ' GetRowHandle turns the row's index in the table into a grid handle. The quantity
                ' cell is then focused and opened for editing so the user can type the missing
                ' value.
                GridView2.FocusedRowHandle = GridView2.GetRowHandle(tabla.Rows.IndexOf(dr))
                GridView2.FocusedColumn = GridView2.Columns("cantidad")
                GridView2.ShowEditor()
                Exit Sub
            End If

        Next

        Dim Mensaje As New Mensaje_Confirmacion

        Mensaje.Titulo = "Guia de Salida"
        Mensaje.Mensaje = "¿Desea Generar la Guia de Salida?"
        Mensaje.ShowDialog()

        ' Saving needs both Tag "1" and Respuesta True. Any other outcome leaves the form open
        ' with its rows intact.
        If Mensaje.Tag = "1" Then

            If Mensaje.Respuesta = True Then

                If GrabarKardex() = True Then

                    ' Nuevo returns the new document number, and 0 is treated as a failed save. On
                    ' success the ticket prints and the form closes.
                    Dim NroDoc As Integer = Kardex_POS_BL.Nuevo(BE)

                    If NroDoc = 0 Then
                        AlertControl1.Show(Me, "Error", "No se grabo la Salida", "error", My.Resources.problema)
                    Else

                        AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Doc. Salida : 001-" & NroDoc, "Ok", My.Resources.ok)

                        Ticket(NroDoc)

                        Me.Close()

                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns False without setting BE.Detalles when any row fails the stock check. Grabar then
    ''' skips the save.
    ''' </summary>
    Public Function GrabarKardex() As Boolean

        BE.Codigo_Almacen = busAlmacen.Codigo
        BE.Codigo_Documento = Doc_Part_Sal_PtoVta
        BE.Fecha = deFecha.EditValue
        BE.Glosa = txtComentario.EditValue
        BE.Nombre = "PUNTO DE VENTA - SALIDA DE PRODUCTOS"

        BE.Codigo_Movimiento = ""
        BE.Tipo_Mov_I_S = "S"
        BE.Codigo_Inventario = 0

        ' contador is a class field. Resetting it here makes the detail sequences start at 1 on
        ' every call, even after an earlier failed attempt.
        contador = 0
        Dim listadetalle As New List(Of Kardex_POS_BE.DetalleBE)
        Dim ListaD As Kardex_POS_BE.DetalleBE
        Dim dr As DataRow

        Dim StockVerificar As Decimal

        For Each dr In tabla.Rows
            ListaD = New Kardex_POS_BE.DetalleBE

            contador = contador + 1
            ListaD.Secuencia = contador
            ' Every detail line gets the same movement code from busMovimiento, while the header's
            ' Codigo_Movimiento stays blank.
            ListaD.Codigo_Movimiento = busMovimiento.Codigo
            ListaD.Fecha = BE.Fecha
            ListaD.Codigo_UniMed = dr("codigo_unimed")

            If ConfigurationManager.AppSettings("flag_permite_salidas_sin_stock_pos") = "N" And ConfigurationManager.AppSettings("usuario_id") <> "Q" Then
                ' Stock is read for the warehouse in the codigo_almacen_pos setting. Unlike
                ' busProducto, this test only fails when quantity is greater than stock, so stock
                ' 5 with quantity 5 passes and quantity 6 is denied.
                StockVerificar = Varios_BL.ObenerStock(ConfigurationManager.AppSettings("codigo_almacen_pos"), dr("codigo_producto"))

                If dr("cantidad") > StockVerificar Then
                    AlertControl1.Show(Me, "Operación denegada", dr("codigo_producto") + " - Producto sin stock en el almacen.", "", My.Resources.problema)
                    StockVerificar = 0
                    Return False
                End If

            End If


            ListaD.Cantidad = dr("cantidad")
            ListaD.Precio_Unitario = dr("precio_unitario")
            ListaD.Codigo_Producto = dr("codigo_producto")

            listadetalle.Add(ListaD)
        Next
        BE.Detalles = listadetalle

        Return True
    End Function

    Public Sub Eliminar()

        ' Val of an empty or missing focused cell is 0, so the delete path runs only when a row
        ' with a positive codigo_detalle is focused.
        If Val(GridView2.GetFocusedRowCellValue("codigo_detalle")) > 0 Then
            Dim Mensaje As New Mensaje_Confirmacion

            Mensaje.Titulo = "Eliminar"
            Mensaje.Mensaje = "Eliminar el Producto : " & GridView2.GetFocusedRowCellValue("producto")

            Mensaje.ShowDialog()

            If Mensaje.Tag = "1" Then
                If Mensaje.Respuesta = True Then

                    Dim remove As String = GridView2.GetFocusedRowCellValue("producto")

                    Dim FoundRows As DataRow()

                    ' Entrar el criterio de seleccion de las filas a borrar
                    FoundRows = tabla.Select("codigo_detalle='" & GridView2.GetFocusedRowCellValue("codigo_detalle") & "'")

                    ' Recorrer cada fila y marcarla para borrar
                    Dim fila As DataRow
                    For Each fila In FoundRows
                        ' Delete only marks each row. The AcceptChanges below removes it, so later
                        ' loops over tabla.Rows do not hit deleted rows, whose fields cannot be
                        ' read.
                        fila.Delete()
                    Next

                    AlertControl1.Show(Me, "Eliminacion", "Se elimino el Producto: " & remove, "ok", My.Resources.ok)

                End If
            End If
            Mensaje.Dispose()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

        ' Runs on every path, including a cancelled dialog or no selection. That is harmless,
        ' since no rows changed there.
        tabla.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()

    End Sub

    Public Sub Ticket(ByVal ID As String)

        ' Users other than "Q" print straight to the printer without a prompt. For user "Q",
        ' answering No still writes the text file but does not send it.
        If ConfigurationManager.AppSettings("usuario_id") <> "Q" Then
            ImprimirTicket_SalidaAlmacen(ID, True)
            Exit Sub
        End If

        Dim Mensaje As New Mensaje_Confirmacion

        Mensaje.Titulo = "Imprimir"
        Mensaje.Mensaje = "Desea imprimir el Doc. Salida : 001-" & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")

        Mensaje.ShowDialog()

        If Mensaje.Tag = "1" Then
            If Mensaje.Respuesta = True Then
                ImprimirTicket_SalidaAlmacen(ID, True)
            Else
                ImprimirTicket_SalidaAlmacen(ID, False)
            End If
        End If
        Mensaje.Dispose()

    End Sub

    Public Sub ImprimirTicket_SalidaAlmacen(ByVal NroDoc As Integer, ByVal Imprimir As Boolean)

        Try

            ' The ticket is 40 characters wide, and every padded line and separator uses this
            ' width.
            Dim Cuenta As Integer = 40
            Dim Total As Integer

            Randomize()

            ' Randomize seeds from the timer and Rnd returns a value in [0, 1), so names look like
            ' 0.7055475.txt. The folder setting must end in a separator.
            Dim archivoTXT As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"

            Dim escrito As StreamWriter = File.CreateText(archivoTXT)

            ' Printer control sequences open and close the body. They are written as their own
            ' lines in the text file.
            escrito.WriteLine(Chr(27) & Chr(33) & Chr(17))
            escrito.WriteLine(Centrar_Impresion(Nombre_Tienda_PtoVta, Cuenta))
            escrito.WriteLine(Chr(27) & Chr(64))

            escrito.WriteLine(Centrar_Impresion(Razon_Social_PtoVta, Cuenta))
            escrito.WriteLine(Centrar_Impresion("RUC : " & RUC_PtoVta, Cuenta))

            escrito.WriteLine(Centrar_Impresion(Direccion_PtoVta, Cuenta))
            escrito.WriteLine(Centrar_Impresion("TELF. : " & Telefono_PtoVta, Cuenta))

            escrito.WriteLine(StrDup(Cuenta, "="))

            escrito.WriteLine(Centrar_Impresion("COMPROBANTE DE SALIDA DE ALMACEN", Cuenta))

            escrito.WriteLine(StrDup(Cuenta, "="))

            escrito.WriteLine(StrDup(Cuenta, " "))

            ' Pads the number to seven digits, so 42 prints as 001-0000042, while the confirmation
            ' alert in Grabar shows 001-42.
            escrito.WriteLine(("Doc. Salida    : 001-" & Format(NroDoc, "0000000")).PadRight(Cuenta))
            escrito.WriteLine(("Fecha          : " & BE.Fecha.Date).PadRight(Cuenta))

            escrito.WriteLine(StrDup(Cuenta, "="))

            ' Column layout: 33 characters of description, two spaces and 5 for quantity, for 40
            ' in all.
            escrito.WriteLine(Centrar_Impresion("Descripcion", 33).PadRight(33) & "  " & "Cant.".PadLeft(5))

            escrito.WriteLine(StrDup(Cuenta, "="))

            For Each dr As DataRow In tabla.Rows

                escrito.WriteLine((dr("codigo_producto").ToString).PadRight(Cuenta))

                ' Names longer than 33 characters are cut to 33. Format "n" adds group separators
                ' and the culture's default decimals, so 3 becomes 3.00. Wider values are not cut
                ' and push the line past 40 characters.
                If dr("producto").ToString.Length > 33 Then
                    escrito.WriteLine(dr("producto").Substring(0, 33).ToString.PadRight(33) & "  " & Format(dr("cantidad"), "n").PadLeft(5))
                    ' Total is an Integer, so each quantity is converted as it is added.
                    Total += dr("cantidad")
                Else
                    escrito.WriteLine(dr("producto").ToString.PadRight(33) & "  " & Format(dr("cantidad"), "n").PadLeft(5))
                    Total += dr("cantidad")
                End If

            Next

            escrito.WriteLine(StrDup(Cuenta, "="))
            escrito.WriteLine(Centrar_Impresion("Total de Productos: " & Total, Cuenta))

            escrito.WriteLine(StrDup(Cuenta, "="))
            escrito.WriteLine("")
            escrito.WriteLine("Recibido por: ")
            escrito.WriteLine(StrDup(Cuenta, "_"))
            escrito.WriteLine("")
            escrito.WriteLine("Entregado por: ")
            escrito.WriteLine(StrDup(Cuenta, "_"))
            escrito.WriteLine("")
            ' 22 characters for the user and 16 for the date and time, right-aligned. "H:mm"
            ' pads the minutes, so 09:05 prints as 9:05.
            escrito.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BE.Fecha.Date & " " & Format(BE.Fecha, "H:mm")).PadLeft(16))

            escrito.WriteLine(Chr(27) & Chr(100) & Chr(8))
            escrito.WriteLine(Chr(27) & Chr(105))
            escrito.Close()

            If Imprimir = True Then
                ' Shell sends the file to the configured port with the print command, in a hidden
                ' window and without waiting. The form then blocks for three seconds before Grabar
                ' closes it. The text file is not deleted afterwards.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & archivoTXT & """", AppWinStyle.Hide, False, -1)
                Threading.Thread.Sleep(3000)

            End If


        Catch ex As Exception
            ' Any error here, such as a missing folder, only shows an alert. The document was
            ' already saved by Nuevo.
            AlertControl1.Show(Me, "Error", ex.Message)
        End Try


    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file. Adding the suffix gives a second name, such
        ' as tmp1A2B.tmp_Salida_Mercaderia.xls, and the export goes there. Process.Start opens it
        ' with whatever program is associated with .xls.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_Salida_Mercaderia.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo)

    End Sub

    Public Sub Importar()

    End Sub


End Class
