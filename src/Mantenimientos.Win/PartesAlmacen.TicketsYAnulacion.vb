' Writes 40-column warehouse entry and exit tickets as text files with printer control codes, and
' can send them to a POS printer through the shell print command. It also voids the focused
' movement on the active tab and loads movement details into grids. The two ticket methods read
' the detail tables Tb_Ing_Det and Tb_Sal_Det. Buscar_Det_Ing and Buscar_Det_Sal fill those tables
' from the focused row of GridView2 and GridView1, so a detail load has to come before printing.
Imports Notificaciones
Imports System.IO
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Definiciones
Partial Public Class PartesAlmacen
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub ImprimirTicket_IngresoAlmacen(ByVal Fecha As Date, ByVal NroDoc As Integer, _
                                                  ByVal Imprimir As Boolean)

        ' Declared outside the Try so the Catch can close a file that was already opened when a
        ' later write fails.
        Dim fs As StreamWriter = Nothing
        Try
            ' The ticket width in characters. Every separator and padded line uses it, and item
            ' lines split it as 33 description, 2 spaces and 5 quantity.
            Dim Ancho As Integer = 40
            ' Sums units, not rows, and starts at 0.
            Dim total_prod As Integer

            Randomize()

            Dim path_pdf As String
            ' Randomize seeds Rnd from the timer. The name is the setting followed directly by the
            ' number's text, e.g. "0.7055475", giving "<setting>0.7055475.txt", so the setting
            ' must end in a folder separator for the file to land inside that folder.
            path_pdf = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"

            fs = File.CreateText(path_pdf)
            ' ESC ! selects a print mode for the store name line only; the ESC @ below resets the
            ' printer so the rest prints in the default mode.
            fs.WriteLine(Chr(27) + "!" + Chr(17))

            fs.WriteLine(Centrar_Impresion(Nombre_Tienda_PtoVta, Ancho))

            fs.WriteLine(Chr(27) + "@")

            fs.WriteLine(Centrar_Impresion(Razon_Social_PtoVta, Ancho))
            fs.WriteLine(Centrar_Impresion("RUC : " + RUC_PtoVta, Ancho))
            fs.WriteLine(Centrar_Impresion(Direccion_PtoVta, Ancho))
            fs.WriteLine(Centrar_Impresion("TELF. : " + Telefono_PtoVta, Ancho))

            fs.WriteLine(StrDup(Ancho, "="))

            fs.WriteLine(Centrar_Impresion("COMPROBANTE DE INGRESO A ALMACEN", Ancho))
            fs.WriteLine(StrDup(Ancho, "="))
            fs.WriteLine(StrDup(Ancho, " "))

            ' NroDoc 42 prints as "001-0000042"; the "001-" prefix is fixed text.
            fs.WriteLine(("Doc. Ingreso   : 001-" + Format(NroDoc, "0000000")).PadRight(Ancho))
            fs.WriteLine(("Fecha          : " & Fecha.Date).PadRight(Ancho))
            fs.WriteLine(StrDup(Ancho, "="))

            ' The header follows the item columns: 33 for the description, two spaces, then 5 for
            ' the quantity, 40 in all.
            fs.WriteLine(Centrar_Impresion("Descripcion", 33).PadRight(33) & "  " & "Cant.".PadLeft(5))
            fs.WriteLine(StrDup(Ancho, "="))

            ' Reads Tb_Ing_Det as Buscar_Det_Ing last loaded it; an empty table still prints the
            ' frame with a total of 0.
            For Each row As DataRow In Tb_Ing_Det.Rows

                ' The product code takes its own line; description and quantity follow on the
                ' next.
                fs.WriteLine(row("codigo_producto").ToString.PadRight(Ancho))

                ' Descriptions longer than 33 characters are cut to their first 33, and shorter
                ' ones are padded, so the quantity always starts at column 36. Both branches add
                ' the quantity to the total.
                If row("producto").ToString.Length > 33 Then
                    fs.WriteLine(row("producto").Substring(0, 33).ToString.PadRight(33) _
                & "  " & Format(row("cantidad"), "n").PadLeft(5))
                    ' Format "n" turns 5 into "5.00" under the current culture, which fits the
                    ' five columns. The sum is an Integer, so quantities are converted as they are
                    ' added, e.g. 2 and 3 give a total of 5.
                    total_prod += row("cantidad")
                Else
                    fs.WriteLine(row("producto").ToString.PadRight(33) _
                & "  " & Format(row("cantidad"), "n").PadLeft(5))
                    total_prod += row("cantidad")
                End If
            Next
            fs.WriteLine(StrDup(Ancho, "="))

            fs.WriteLine(Centrar_Impresion("Total de Productos: " & total_prod, Ancho))
            fs.WriteLine(StrDup(Ancho, "="))
            fs.WriteLine("")
            fs.WriteLine("Recibido por: ")
            fs.WriteLine(StrDup(Ancho, "_"))
            fs.WriteLine("")
            fs.WriteLine("Entregado por: ")
            fs.WriteLine(StrDup(Ancho, "_"))
            fs.WriteLine("")
            ' The user part is 22 characters and the date part 16, leaving 2 of the 40 columns
            ' unused. The format "H:mm" keeps the minutes' zero, e.g. 09:05 prints as 9:05.
            fs.WriteLine(("Usuario: " + System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & _
                         (Fecha.Date & " " & Format(Fecha, "H:mm")).PadLeft(16))

            ' ESC d 8 prints and feeds eight lines ahead of the cut command.
            fs.WriteLine(Chr(27) + Chr(100) + Chr(8))
            fs.WriteLine(Chr(27) + Chr(105))     'CORTA PAPEL EPSON

            ' Closed before printing so all text is flushed to disk before the print command reads
            ' the file.
            fs.Close()

            If Imprimir = True Then
                ' print /d: sends the file to the configured device. Shell returns without
                ' waiting, and the Sleep then blocks the form for three seconds. When Imprimir is
                ' False the file is still written and left on disk.
                Shell("print /d:" + System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + path_pdf + """")
                Threading.Thread.Sleep(3000)
            End If


        Catch ex As Exception

            ' Any failure, including file creation or a missing detail table, skips the rest of
            ' the ticket; the file is closed and the message is shown.
            If fs IsNot Nothing Then fs.Close()
            AlertControl1.Show(Me, "Error", ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Same layout and steps as the entry ticket. It differs only in the title, the document label
    ''' and its source table, Tb_Sal_Det, which Buscar_Det_Sal fills.
    ''' </summary>
    Public Sub ImprimirTicket_SalidaAlmacen(ByVal Fecha As Date, ByVal NroDoc As Integer, _
                                                  ByVal Imprimir As Boolean)

        Dim fs As StreamWriter = Nothing
        Try
            Dim Ancho As Integer = 40
            Dim total_prod As Integer

            Randomize()

            Dim path_pdf As String
            path_pdf = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"

            fs = File.CreateText(path_pdf)
            fs.WriteLine(Chr(27) + "!" + Chr(17))

            fs.WriteLine(Centrar_Impresion(Nombre_Tienda_PtoVta, Ancho))

            fs.WriteLine(Chr(27) + "@")

            fs.WriteLine(Centrar_Impresion(Razon_Social_PtoVta, Ancho))
            fs.WriteLine(Centrar_Impresion("RUC : " + RUC_PtoVta, Ancho))
            fs.WriteLine(Centrar_Impresion(Direccion_PtoVta, Ancho))
            fs.WriteLine(Centrar_Impresion("TELF. : " + Telefono_PtoVta, Ancho))

            fs.WriteLine(StrDup(Ancho, "="))

            fs.WriteLine(Centrar_Impresion("COMPROBANTE DE SALIDA DE ALMACEN", Ancho))
            fs.WriteLine(StrDup(Ancho, "="))
            fs.WriteLine(StrDup(Ancho, " "))

            fs.WriteLine(("Doc. Salida    : 001-" + Format(NroDoc, "0000000")).PadRight(Ancho))
            fs.WriteLine(("Fecha          : " & Fecha.Date).PadRight(Ancho))
            fs.WriteLine(StrDup(Ancho, "="))

            fs.WriteLine(Centrar_Impresion("Descripcion", 33).PadRight(33) & "  " & "Cant.".PadLeft(5))
            fs.WriteLine(StrDup(Ancho, "="))

            ' Reads Tb_Sal_Det as Buscar_Det_Sal last loaded it.
            For Each row As DataRow In Tb_Sal_Det.Rows

                fs.WriteLine(row("codigo_producto").ToString.PadRight(Ancho))

                If row("producto").ToString.Length > 33 Then
                    fs.WriteLine(row("producto").Substring(0, 33).ToString.PadRight(33) _
                & "  " & Format(row("cantidad"), "n").PadLeft(5))
                    total_prod += row("cantidad")
                Else
                    fs.WriteLine(row("producto").ToString.PadRight(33) _
                & "  " & Format(row("cantidad"), "n").PadLeft(5))
                    total_prod += row("cantidad")
                End If
            Next
            fs.WriteLine(StrDup(Ancho, "="))

            fs.WriteLine(Centrar_Impresion("Total de Productos: " & total_prod, Ancho))
            fs.WriteLine(StrDup(Ancho, "="))
            fs.WriteLine("")
            fs.WriteLine("Recibido por: ")
            fs.WriteLine(StrDup(Ancho, "_"))
            fs.WriteLine("")
            fs.WriteLine("Entregado por: ")
            fs.WriteLine(StrDup(Ancho, "_"))
            fs.WriteLine("")
            fs.WriteLine(("Usuario: " + System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & _
                         (Fecha.Date & " " & Format(Fecha, "H:mm")).PadLeft(16))

            fs.WriteLine(Chr(27) + Chr(100) + Chr(8))
            fs.WriteLine(Chr(27) + Chr(105))     'CORTA PAPEL EPSON

            fs.Close()

            If Imprimir = True Then
                Shell("print /d:" + System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + path_pdf + """")
                Threading.Thread.Sleep(3000)
            End If


        Catch ex As Exception

            ' As in the entry ticket, any failure stops the ticket, closes an open file and shows
            ' the message.
            If fs IsNot Nothing Then fs.Close()
            AlertControl1.Show(Me, "Error", ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Chooses the grid by tab: XtraTabPage1 voids entries from GridView2 and XtraTabPage2 voids
    ''' exits from GridView1. With any other tab selected nothing happens.
    ''' </summary>
    Public Sub Anular()

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' A movement number above 0 counts as a selected row; otherwise the message at the end
            ' of this branch is shown.
            If Val(GridView2.GetFocusedRowCellValue("codigo_guia_almacen")) > 0 Then

                ' Rows already in state "05" are skipped with no message.
                If GridView2.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                    ' Movements with either of these two codes are rejected as automatic before
                    ' any confirmation is asked.
                    If GridView2.GetFocusedRowCellValue("codigo_movimiento") = Mov_Ing_Dev_Venta_PtoVta _
                    Or GridView2.GetFocusedRowCellValue("codigo_movimiento") = Mov_Sal_Venta_PtoVta Then

                        AlertControl1.Show(Me, "Error", "No es posible anular un Movimiento Automatico", "error", My.Resources.problema)
                        Exit Sub
                    End If


                    Dim msg As New Mensaje_Confirmacion
                    msg.Titulo = "Anular"
                    msg.Mensaje = "¿Desea anular el Parte de Ingreso Nro. Mov. : " & GridView2.GetFocusedRowCellValue("codigo_guia_almacen")
                    msg.ShowDialog()

                    ' The void goes ahead only when the dialog's Tag is "1" and Respuesta is True;
                    ' any other outcome leaves the row untouched.
                    If msg.Tag = "1" Then
                        If msg.Respuesta Then
                            Dim num_mov As String
                            num_mov = GridView2.GetFocusedRowCellValue("codigo_guia_almacen")
                            ' Anula takes the selected warehouse and the movement number. On True
                            ' the success message uses the captured number and Buscar reloads the
                            ' list; on False only an error is shown.
                            If Kardex_POS_BL.Anula(cbAlmacen.EditValue, Val(GridView2.GetFocusedRowCellValue("codigo_guia_almacen"))) Then

                                AlertControl1.Show(Me, "Nuevo Registro", "Se anulo el Parte de Ingreso Nro. Mov. : " + num_mov, "Ok", My.Resources.ok)
                                Buscar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo el Parte de Ingreso", "error", My.Resources.problema)
                            End If

                        End If
                    End If

                End If


            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then

            ' Same checks, confirmation and void for the exit tab, using GridView1.
            If Val(GridView1.GetFocusedRowCellValue("codigo_guia_almacen")) > 0 Then

                If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                    If GridView1.GetFocusedRowCellValue("codigo_movimiento") = Mov_Ing_Dev_Venta_PtoVta _
                    Or GridView1.GetFocusedRowCellValue("codigo_movimiento") = Mov_Sal_Venta_PtoVta Then

                        AlertControl1.Show(Me, "Error", "No es posible anular un Movimiento Automatico", "error", My.Resources.problema)
                        Exit Sub
                    End If


                    Dim msg As New Mensaje_Confirmacion
                    msg.Titulo = "Anular"
                    msg.Mensaje = "¿Desea anular el Parte de Salida Nro. Mov. : " & GridView1.GetFocusedRowCellValue("codigo_guia_almacen")
                    msg.ShowDialog()

                    If msg.Tag = "1" Then
                        If msg.Respuesta Then
                            Dim num_mov As String
                            num_mov = GridView1.GetFocusedRowCellValue("codigo_guia_almacen")
                            If Kardex_POS_BL.Anula(cbAlmacen.EditValue, Val(GridView1.GetFocusedRowCellValue("codigo_guia_almacen"))) Then

                                AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Salida Nro. Mov. : " + num_mov, "Ok", My.Resources.ok)
                                Buscar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo el Parte de Salida", "error", My.Resources.problema)
                            End If

                        End If
                    End If

                End If


            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If


    End Sub

    Public Sub Buscar_Det_Ing()
        ' Loads the details of the focused entry row for the selected warehouse. Replacing
        ' Tb_Ing_Det also changes what ImprimirTicket_IngresoAlmacen prints.
        Tb_Ing_Det = Kardex_POS_BL.Listar_Todos_Detalles(Val(GridView2.GetFocusedRowCellValue("codigo_guia_almacen")), cbAlmacen.EditValue, False)
        GridControl3.DataSource = Tb_Ing_Det
        GridView3.BestFitColumns()
    End Sub

    Public Sub Buscar_Det_Sal()
        ' Loads the details of the focused exit row. Replacing Tb_Sal_Det also changes what
        ' ImprimirTicket_SalidaAlmacen prints.
        Tb_Sal_Det = Kardex_POS_BL.Listar_Todos_Detalles(Val(GridView1.GetFocusedRowCellValue("codigo_guia_almacen")), cbAlmacen.EditValue, False)
        GridControl4.DataSource = Tb_Sal_Det
        GridView4.BestFitColumns()
    End Sub

End Class
