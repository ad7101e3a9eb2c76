' Records a goods receipt into a warehouse: scanned products build up rows in the shared table
' tabla, Grabar turns them into a kardex entry and saves it, and the saved number is printed as a
' 40-column ticket. Inicio must run first, because Validar_PtoVta fills the point-of-sale fields
' that GrabarKardex and the ticket header read. busProducto depends on DatosProducto having just
' set Codigo_UniMed, Flag_No_Kardex_Prod and Desc_Prod for the same code. GrabarKardex fills BE,
' and both Kardex_POS_BL.Nuevo and the ticket's dates read it afterwards. With Option Strict Off,
' the DataRow values below are compared and added through late binding without explicit casts.
Option Strict Off
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System
Imports System.IO
Imports System.Threading

Imports System.Configuration
Imports DevExpress.XtraGrid
Imports System.Collections.Generic

Imports DevExpress.XtraGauges.Win.Base

Imports DevExpress.XtraGauges
Imports DevExpress.XtraGauges.Core
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win.Gauges

Partial Public Class IngresoProductos
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Declaraciones"


#End Region

#Region "Grilla"
    Private Sub GridView2_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        ' Each change of selection shows the focused row's product in the labels and photo box,
        ' through the same routine that busProducto uses before it adds a row.
        DatosProducto(CStr(GridView2.GetFocusedRowCellValue("codigo_producto")))
    End Sub

#End Region

#Region "Botones"

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    
#End Region

#Region "Buscadores"

    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        ' An empty code adds nothing to the grid.
        If busGeneral.Codigo <> "" Then
            If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ProductosenAlmacen Then

                busProducto(busGeneral.Codigo)

            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Productos_BuscadorGeneral Then
                busProducto(busGeneral.Codigo)
            End If
        Else
            If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ProductosenAlmacen Then
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Productos_BuscadorGeneral
            End If
        End If

        ' After every lookup, whatever its outcome, the search goes back to warehouse products and
        ' its code is cleared, so the next scan starts from an empty box.
        busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ProductosenAlmacen

        busGeneral.Codigo = Nothing
        busGeneral.Focus()

    End Sub


#End Region

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub Tran_SalidaProductos_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        busGeneral.Focus()
    End Sub

#Region "Gestion"
    Public Sub Inicio()
        ' Movements coded '04' are kept out of the movement picker.
        busMovimiento.Filtro = "codigo_movimiento<>'04'"
        ' The table loaded for id 0 becomes tabla. Its columns codigo_detalle, codigo_producto,
        ' producto, cantidad, precio_unitario and codigo_unimed are the ones busProducto fills and
        ' Grabar, GrabarKardex and the ticket read.
        tabla = Documento_Caja_BL.Listar_Todos_Detalles(0)
        GridControl1.DataSource = tabla
        GridView2.BestFitColumns()

        ' The shop logo stands in for a product photo until a product is chosen. It is loaded only
        ' when the setting names a file that exists.
        If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
        Else
            If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                peFoto.Image = System.Drawing.Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
            Else
            End If
        End If

        deFecha.EditValue = Now


        Validar_PtoVta()

        busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ProductosenAlmacen
        busGeneral.Focus()

    End Sub
#End Region


    Public Sub Validar_PtoVta()
        ' Everything is blanked first, so a value from an earlier call never survives into this
        ' load.
        Codigo_Almacen_PtoVta = ""
        Nombre_Tienda_PtoVta = ""
        Razon_Social_PtoVta = ""
        RUC_PtoVta = ""
        Direccion_PtoVta = ""
        Telefono_PtoVta = ""
        Doc_Part_Ing_PtoVta = ""

        ' The warehouse shown here becomes BE.Codigo_Almacen when saving, and Doc_Part_Ing becomes
        ' the document code of the receipt.
        BEPtoVenta = Parametro_Punto_Venta_BL.Obtener(False)


        Codigo_Almacen_PtoVta = BEPtoVenta.Codigo_Almacen
        busAlmacen.Codigo = Codigo_Almacen_PtoVta

        Nombre_Tienda_PtoVta = BEPtoVenta.Nombre_Tienda
        Razon_Social_PtoVta = BEPtoVenta.Razon_Social
        RUC_PtoVta = BEPtoVenta.RUC
        Direccion_PtoVta = BEPtoVenta.Direccion1
        Telefono_PtoVta = BEPtoVenta.Telefono
        Doc_Part_Ing_PtoVta = BEPtoVenta.Doc_Part_Ing

    End Sub

    Public Sub DatosProducto(ByVal codigo_producto As String)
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

        ' The unit, no-kardex flag and description kept here are what busProducto copies into a
        ' new row right after this call.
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


        ' An empty folder setting, or one that is just "\", means products have no photos and the
        ' logo is shown. Otherwise the photo is the setting followed directly by the code and
        ' ".JPG", so the setting needs its trailing separator, and the logo is used again when
        ' that file is missing.
        If ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then
            If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
            Else
                If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                    ' The previous image is disposed before it is replaced, so each refresh does
                    ' not leave an open image behind.
                    If peFoto.Image IsNot Nothing Then peFoto.Image.Dispose()
                    peFoto.Image = System.Drawing.Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                Else
                End If
            End If
        Else
            If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_productos_pos") & codigo_producto & ".JPG") Then
                If peFoto.Image IsNot Nothing Then peFoto.Image.Dispose()
                peFoto.Image = System.Drawing.Image.FromFile(ConfigurationManager.AppSettings("ruta_productos_pos") & codigo_producto & ".JPG")
            Else
                If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                Else
                    If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                        If peFoto.Image IsNot Nothing Then peFoto.Image.Dispose()
                        peFoto.Image = System.Drawing.Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    Else
                    End If
                End If
            End If
        End If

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

        ' A code already in the grid only gains one unit: scanning the same product three times
        ' gives one row with quantity 3, and DatosProducto is not called again.
        For Each row As DataRow In tabla.Rows
            If row.Item("codigo_producto") = Codigo Then
                row.Item("cantidad") = row.Item("cantidad") + 1
                Exit Sub
            End If
        Next


        DatosProducto(Codigo)

        ' Products flagged "S" do not move the kardex, so they are refused and no row is added.
        If Flag_No_Kardex_Prod = "S" Then
            AlertControl1.Show(Me, "Error", "El Producto no mueve Kardex", "error", My.Resources.problema)
        Else


            Dim drNew As DataRow = tabla.NewRow
            ' The new detail number is the largest so far plus one. On an empty table Compute
            ' returns DBNull, its text is "" and Val gives 0, so the first row gets 1. Rows 1, 2
            ' and 5 give 6, because deleted numbers are never reused.
            drNew.Item("codigo_detalle") = Val(tabla.Compute("MAX(codigo_detalle)", "").ToString()) + 1
            drNew.Item("codigo_producto") = Codigo
            drNew.Item("producto") = Desc_Prod
            drNew.Item("cantidad") = 1
            drNew.Item("precio_unitario") = 0.0
            drNew.Item("codigo_unimed") = Codigo_UniMed

            tabla.Rows.Add(drNew)

            GridView2.RefreshData()
            GridView2.BestFitColumns()
        End If

    End Sub

    Public Sub Grabar()

        Dim cant As Integer
        cant = tabla.Rows.Count
        If cant <= 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar el Ingreso", "error", My.Resources.problema)
            busGeneral.Focus()
        Else



            For Each row As DataRow In tabla.Rows
                ' The first row with a zero quantity stops the save. Its cell is focused and
                ' opened for editing, with the table index mapped to the grid's row handle.
                If row.Item("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    GridView2.FocusedRowHandle = GridView2.GetRowHandle(tabla.Rows.IndexOf(row))
                    GridView2.FocusedColumn = GridView2.Columns("cantidad")
                    GridView2.ShowEditor()
                    Exit Sub
                End If
            Next


            ' Both a warehouse and a movement are needed, since the movement code goes on every
            ' detail line.
            If busAlmacen.Codigo = Nothing Or busMovimiento.Codigo = Nothing Then
                AlertControl1.Show(Me, "Error", "Faltan datos por ingresar aun", "error", My.Resources.problema)
            Else
                Dim msg As New Mensaje_Confirmacion
                msg.Titulo = "Guia de Ingreso"
                msg.Mensaje = "¿Desea Generar la Guia de Ingreso?"
                msg.ShowDialog()
                ' The save goes ahead only when the dialog's Tag is "1" and its answer is yes.
                If msg.Tag = "1" Then
                    If msg.Respuesta = True Then

                        Dim resultado As Integer
                        ' BE must be filled from the grid before Nuevo saves it.
                        GrabarKardex()
                        resultado = Kardex_POS_BL.Nuevo(BE)


                        ' A result of 0 is taken as a failed save. Any other value is the new
                        ' document number, shown as "001-" plus the number and passed on to the
                        ' ticket.
                        If resultado = 0 Then
                            AlertControl1.Show(Me, "Error", "No se grabo el Ingreso", "error", My.Resources.problema)
                        Else
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Doc. Ingreso : 001-" & resultado, "Ok", My.Resources.ok)

                            Ticket(resultado)
                            ' The form closes after the ticket whether or not printing worked,
                            ' because ImprimirTicket_IngresoAlmacen catches its own errors.
                            Me.Close()
                        End If

                    End If
                End If

            End If

        End If

    End Sub

    Public Sub GrabarKardex()

        BE.Codigo_Almacen = busAlmacen.Codigo
        BE.Codigo_Documento = Doc_Part_Ing_PtoVta
        BE.Fecha = CDate(deFecha.EditValue)
        BE.Glosa = CStr(txtComentario.EditValue)

        BE.Nombre = "PUNTO DE VENTA - INGRESO DE PRODUCTOS"

        ' The header carries an empty movement code. The chosen movement goes on each detail
        ' instead, and "I" marks the entry as incoming.
        BE.Codigo_Movimiento = ""

        BE.Tipo_Mov_I_S = "I"

        BE.Codigo_Inventario = 0

        ' contador numbers the details 1, 2, 3 in grid order as Secuencia. Every detail takes the
        ' header's date.
        contador = 0
        Dim detalle As Kardex_POS_BE.DetalleBE
        Dim listadetalles As New List(Of Kardex_POS_BE.DetalleBE)
        For Each row As DataRow In tabla.Rows

            detalle = New Kardex_POS_BE.DetalleBE
            contador = contador + 1
            detalle.Secuencia = contador
            detalle.Codigo_Movimiento = busMovimiento.Codigo
            detalle.Fecha = BE.Fecha
            detalle.Codigo_UniMed = CStr(row("codigo_unimed"))
            detalle.Cantidad = CDec(row("cantidad"))
            detalle.Precio_Unitario = CDec(row("precio_unitario"))
            detalle.Codigo_Producto = CStr(row("codigo_producto"))
            listadetalles.Add(detalle)
        Next

        BE.Detalles = listadetalles

    End Sub


    Public Sub Eliminar()

        ' A focused detail number above 0 is read as a selected row. With no row focused, Val of
        ' the empty value gives 0 and the error alert is shown.
        If Val(GridView2.GetFocusedRowCellValue("codigo_detalle")) > 0 Then
            Dim msg As New Mensaje_Confirmacion
            Dim nomprod As String
            msg.Titulo = "Eliminar"
            msg.Mensaje = "Eliminar el Producto : " & GridView2.GetFocusedRowCellValue("producto")

            msg.ShowDialog()

            If msg.Tag = "1" Then
                If msg.Respuesta = True Then
                    nomprod = CStr(GridView2.GetFocusedRowCellValue("producto"))


                    ' Rows are found by their detail number, not by grid position, so the right
                    ' row is removed even when the grid is sorted.
                    Dim dr As DataRow() = tabla.Select("codigo_detalle='" & GridView2.GetFocusedRowCellValue("codigo_detalle") & "'")
                    For Each row As DataRow In dr
                        row.Delete()
                    Next

                    AlertControl1.Show(Me, "Eliminacion", "Se elimino el Producto: " & nomprod, "ok", My.Resources.ok)
                End If

            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

        ' AcceptChanges turns the marked deletions into real removals, so later loops over
        ' tabla.Rows do not meet deleted rows.
        tabla.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()

    End Sub


#Region "Impresion Ticket"

    Public Sub Ticket(ByVal ID As String)

        ' Only the user "Q" chooses between printing and leaving the ticket as a file. Every other
        ' user always prints. For "Q", closing the dialog without an answer (Tag not "1") writes
        ' no ticket at all.
        If ConfigurationManager.AppSettings("usuario_id") = "Q" Then

            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Imprimir"
            msg.Mensaje = "Desea imprimir el Doc. Ingreso : 001-" & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
            msg.ShowDialog()
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then
                    ImprimirTicket_IngresoAlmacen(CInt(ID), True)
                Else
                    ImprimirTicket_IngresoAlmacen(CInt(ID), False)
                End If
            End If
        Else
            ImprimirTicket_IngresoAlmacen(CInt(ID), True)
        End If


    End Sub

#End Region

#Region "Impresion Ticket 2"


    Public Sub ImprimirTicket_IngresoAlmacen(ByVal NroDoc As Integer, ByVal Imprimir As Boolean)

        Try


            Dim tamano_linea_x_defecto As Integer = 40
            Dim total_productos As Integer

            Dim f As String
            Dim t As StreamWriter

            Randomize()

            ' The file name is the folder setting with a random fraction from Rnd and ".txt" added
            ' directly after it. The setting therefore needs its trailing separator, and the file
            ' stays in that folder whether or not it is printed.
            f = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            t = File.CreateText(f)


            ' The lines written as ESC/POS commands are ESC ! 17 before the shop name and ESC @,
            ' which resets the printer, before the rest. WriteLine adds a line break after each of
            ' them.
            t.WriteLine(Chr(27) & Chr(33) & Chr(17))
            t.WriteLine(Definiciones.Centrar_Impresion(Nombre_Tienda_PtoVta, CType(tamano_linea_x_defecto, Short)))
            t.WriteLine(Chr(27) & Chr(64))
            t.WriteLine(Definiciones.Centrar_Impresion(Razon_Social_PtoVta, CType(tamano_linea_x_defecto, Short)))
            t.WriteLine(Definiciones.Centrar_Impresion("RUC : " & RUC_PtoVta, CType(tamano_linea_x_defecto, Short)))
            t.WriteLine(Definiciones.Centrar_Impresion(Direccion_PtoVta, CType(tamano_linea_x_defecto, Short)))
            t.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & Telefono_PtoVta, CType(tamano_linea_x_defecto, Short)))
            t.WriteLine(StrDup(tamano_linea_x_defecto, "="))

            t.WriteLine(Definiciones.Centrar_Impresion("COMPROBANTE DE INGRESO A ALMACEN", CType(tamano_linea_x_defecto, Short)))

            t.WriteLine(StrDup(tamano_linea_x_defecto, "="))
            t.WriteLine(StrDup(tamano_linea_x_defecto, " "))

            ' The receipt number is padded to seven digits: document 45 prints as "Doc. Ingreso
            ' : 001-0000045".
            t.WriteLine((String.Concat("Doc. Ingreso   : 001-", Format(NroDoc, "0000000"))).padRight(tamano_linea_x_defecto))
            t.WriteLine(("Fecha          : " & BE.Fecha.Date).padRight(tamano_linea_x_defecto))

            t.WriteLine(StrDup(tamano_linea_x_defecto, "="))

            ' Detail lines are 33 characters of description, two spaces and a 5-wide quantity, 40
            ' in all. Each product takes two lines, its code first and then its description.
            t.WriteLine(Definiciones.Centrar_Impresion("Descripcion", 33).padRight(33) & "  " & "Cant.".PadLeft(5))
            t.WriteLine(StrDup(tamano_linea_x_defecto, "="))

            For Each row As DataRow In tabla.Rows
                t.WriteLine(row.Item("codigo_producto").ToString.padRight(tamano_linea_x_defecto))

                If row.Item("producto").ToString.Length > 33 Then
                    ' Descriptions longer than 33 characters are cut, with no continuation line.
                    ' Format "n" prints the quantity with two decimals, so 3 becomes "3.00".
                    t.WriteLine(row.Item("producto").Substring(0, 33).ToString.padRight(33) & "  " & Format(row.Item("cantidad"), "n").PadLeft(5))
                    ' total_productos adds up the quantities of all rows, not the number of rows.
                    total_productos = total_productos + row.Item("cantidad")

                Else
                    t.WriteLine(row.Item("producto").ToString.PadRight(33) & "  " & Format(row.Item("cantidad"), "n").PadLeft(5))
                    total_productos = total_productos + row.Item("cantidad")

                End If

              

            Next


            t.WriteLine(StrDup(tamano_linea_x_defecto, "="))
            t.WriteLine(Definiciones.Centrar_Impresion("Total de Productos: " & total_productos, CType(tamano_linea_x_defecto, Short)))

            t.WriteLine(StrDup(tamano_linea_x_defecto, "="))

            t.WriteLine("")
            t.WriteLine("Recibido por: ")
            t.WriteLine(StrDup(tamano_linea_x_defecto, "_"))
            t.WriteLine("")
            t.WriteLine("Entregado por: ")
            t.WriteLine(StrDup(tamano_linea_x_defecto, "_"))
            t.WriteLine("")
            ' The user name padded to 22 and the date and time padded to 16 fill 38 of the 40
            ' columns.
            t.WriteLine((String.Concat("Usuario: ", ConfigurationManager.AppSettings("usuario_id"))).PadRight(22) & (BE.Fecha.Date & " " & Format(BE.Fecha, "H:mm")).PadLeft(16))

            ' ESC d 8 feeds eight lines so the text clears the cutter, and ESC i then cuts the
            ' paper.
            t.WriteLine(Chr(27) & Chr(100) & Chr(8)) 'feed = lineas
            t.WriteLine(Chr(27) & Chr(105)) 'corte papel
            t.Close()


            If Imprimir = True Then
                ' Printing runs the Windows print command, in a hidden window, with the device
                ' named by puerto_impresion_pos. The calling thread then waits three seconds.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & f & """", AppWinStyle.Hide)
                Thread.Sleep(3000)
            End If


        Catch ex As Exception
            ' Any failure here, such as a missing folder or a bad setting, is only shown in an
            ' alert and is not passed to the caller.
            AlertControl1.Show(Me, "Error", ex.Message)
        End Try

    End Sub

#End Region

    Public Sub Exportar()
        ' GetTempFileName creates an empty temporary file; the export is written to that name with
        ' "_Ingreso_Mercaderia.xls" added, and then opened with the program associated with that
        ' extension.
        Dim rutatemp As String = My.Computer.FileSystem.GetTempFileName + "_Ingreso_Mercaderia.xls"

        GridView2.ExportToXls(rutatemp)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        System.Diagnostics.Process.Start(rutatemp)
    End Sub

    Public Sub Importar()

    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnImportar_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Importar()
    End Sub
End Class
