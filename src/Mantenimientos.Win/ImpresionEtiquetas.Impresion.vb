' Prints product labels by filling a text template with values from each checked row of the table
' TB and sending the result to a printer with the Windows print command. The template, the column
' count and the printer path all come from the first row of cboImpresora.Tabla. The import handler
' must run first, because it loads TB and adds the ok column that impresion filters on. The
' XtraTabControl1 tab that is selected when impresion runs decides which row columns feed each
' placeholder. The remaining handler resets the price-list combos and switches their search type.
Imports System.IO
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ImpresionEtiquetas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds one job per checked row and prints it right away. Any exception stops the remaining
    ''' rows and shows the message in AlertControl1.
    ''' </summary>
    Public Sub impresion()
        Dim CommandScript_pre As StreamWriter = Nothing
        Try
            ' Seeds Rnd so the temporary file names at the start of each iteration differ between
            ' runs.
            Randomize()

            Dim r As String = ""

            Dim th As String = ""
            Dim formato2 As String = ""

            Dim _commandScript_Pre As String = ""

            Dim name_call_pre As String = Nothing
            Dim script_pre As String = Nothing

            ' Every row uses this same template. Each row starts from an unmodified copy of it at
            ' the formato2 = th assignment.
            th = cboImpresora.Tabla.Rows(0).Item("codigo") 'thermal


            ' The Boolean True is concatenated as the text True, so the filter becomes ok='True'
            ' and keeps only rows the user checked.
            For Each dr As DataRow In TB.Select("ok='" & True & "'")

                ' The name is a random integer from 0 to 999999 in the user's temp folder, and
                ' each row gets its own file.
                name_call_pre = Path.GetTempPath() & CType(Rnd() * 999999, Integer) & ".txt"
                CommandScript_pre = File.CreateText(name_call_pre)

                formato2 = th

                Dim cantidadOriginal As Integer
                ' The row quantity is divided by the number of label columns so that one printed
                ' strip carries several labels. With one column the quantity is used unchanged.
                If cboImpresora.Tabla.Rows(0).Item("cantidad_columnas") = 1 Then
                    cantidadOriginal = dr.Item("cantidad")
                ElseIf cboImpresora.Tabla.Rows(0).Item("cantidad_columnas") = 2 Then
                    If dr.Item("cantidad") <= 2 Then
                        cantidadOriginal = dr.Item("cantidad")
                    ElseIf dr.Item("cantidad") > 2 Then
                        ' The halved quantity is rounded up, so 7 gives 4 and 5 gives 3.
                        cantidadOriginal = Math.Ceiling(dr.Item("cantidad") / 2)
                    End If
                ElseIf cboImpresora.Tabla.Rows(0).Item("cantidad_columnas") = 3 Then
                    ' With three columns, 1 or 2 gives 1, 6 gives 2, 4 gives 2, 8 gives 4, 9 gives
                    ' 3 and 7 gives 3. Even counts round to the nearest integer, odd counts round up.
                    If dr.Item("cantidad") <= 2 Then
                        cantidadOriginal = 1
                    ElseIf dr.Item("cantidad") Mod 2 = 0 Then
                        If dr.Item("cantidad") Mod 3 = 0 Then
                            cantidadOriginal = dr.Item("cantidad") / 3
                        Else
                            ' A count that is even, above two and not a multiple of three gets a
                            ' third plus one, and assigning it to the Integer rounds to the
                            ' nearest integer: 4 gives 1.33+1, which becomes 2, and 14 gives
                            ' 4.67+1, which becomes 6.
                            cantidadOriginal = (dr.Item("cantidad") / 3) + 1
                        End If
                    ElseIf dr.Item("cantidad") > 2 Then
                        cantidadOriginal = Math.Ceiling(dr.Item("cantidad") / 3)
                    End If
                End If

                ' @CANTIDAD is replaced with the per-column quantity worked out above, not the raw
                ' row quantity.
                formato2 = Replace(formato2, "@CANTIDAD", cantidadOriginal)
                formato2 = Replace(formato2, "@CODIGO_PRODUCTO", dr.Item("codigo_producto"))

                ' An @ANCHO1 marker is followed by a 9-character start and length pair. For
                ' example, (005,020) gives pt = "(005,020)", pe = 5 after the first character is
                ' dropped, and ps = 20, because Val stops at the closing bracket. Only the last
                ' occurrence is parsed.
                Dim pp As Integer = formato2.LastIndexOf("@ANCHO1")
                Dim pt As String
                ' pe and ps are reset to 0 for each row. Without an @ANCHO1 marker, @PRODUCTO1
                ' therefore becomes an empty string.
                Dim pe As Integer = 0
                Dim ps As Integer = 0
                Dim ingnes As Integer
                If pp <> -1 Then
                    Dim re() As String
                    pt = formato2.Substring(pp + 7, 9)
                    re = pt.Split(",")
                    pe = Val(re(0).Substring(1, re(0).Length - 1))
                    ps = Val(re(1))

                    'VALIDACIONES PARA LA LONGITUD DEL STRING(PRODUCTO1)
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        ingnes = Len(dr.Item("producto"))
                    Else
                        ingnes = Len(dr.Item("descripcion"))
                    End If

                    'Cantidad de Palabras disponible
                    If pe >= ingnes Then
                        pe = 0
                        ps = 0
                    End If

                    'Si la cantidad se sobrepasa
                    If pe + ps >= ingnes Then
                        ps = ingnes - pe
                    End If
                    'FIN

                End If

                ' Removes every copy of the marker and its pair so that the printer never receives
                ' them.
                formato2 = Replace(formato2, "@ANCHO1" & pt, "")

                'codign del caprturado
                If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                    formato2 = Replace(formato2, "@PRODUCTO1", CStr(dr.Item("producto")).Substring(pe, ps).Trim)
                Else
                    formato2 = Replace(formato2, "@PRODUCTO1", CStr(dr.Item("descripcion")).Substring(pe, ps).Trim)
                End If

                'PRIMERA COLUMNA
                pp = formato2.LastIndexOf("@ANCHO2")
                If pp <> -1 Then
                    Dim re() As String
                    pt = formato2.Substring(pp + 7, 9)
                    re = pt.Split(",")
                    pe = Val(re(0).Substring(1, re(0).Length - 1))
                    ps = Val(re(1))

                    'VALIDACIONES PARA LA LONGITUD DEL STRING(PRODUCTO1)
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        ingnes = Len(dr.Item("producto"))
                    Else
                        ingnes = Len(dr.Item("descripcion"))
                    End If

                    'Cantidad de Palabras disponible
                    If pe >= ingnes Then
                        pe = 0
                        ps = 0
                    End If

                    'Si la cantidad se sobrepasa
                    If pe + ps >= ingnes Then
                        ps = ingnes - pe
                    End If
                    'FIN

                    formato2 = Replace(formato2, "@ANCHO2" & pt, "")

                    'codign del caprturado
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        formato2 = Replace(formato2, "@PRODUCTO2", CStr(dr.Item("producto")).Substring(pe, ps).Trim)
                    Else
                        formato2 = Replace(formato2, "@PRODUCTO2", CStr(dr.Item("descripcion")).Substring(pe, ps).Trim)
                    End If

                End If

                'SEGUNDA COLUNMA
                pp = formato2.LastIndexOf("@ANCHO3")
                If pp <> -1 Then

                    Dim re() As String
                    pt = formato2.Substring(pp + 7, 9)
                    re = pt.Split(",")
                    pe = Val(re(0).Substring(1, re(0).Length - 1))
                    ps = Val(re(1))

                    'VALIDACIONES PARA LA LONGITUD DEL STRING(PRODUCTO1)
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        ingnes = Len(dr.Item("producto"))
                    Else
                        ingnes = Len(dr.Item("descripcion"))
                    End If

                    'Cantidad de Palabras disponible
                    If pe >= ingnes Then
                        pe = 0
                        ps = 0
                    End If

                    'Si la cantidad se sobrepasa
                    If pe + ps >= ingnes Then
                        ps = ingnes - pe
                    End If
                    'FIN

                    formato2 = Replace(formato2, "@ANCHO3" & pt, "")

                    'codign del caprturado
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        formato2 = Replace(formato2, "@PRODUCTO3", CStr(dr.Item("producto")).Substring(pe, ps).Trim)
                    Else
                        formato2 = Replace(formato2, "@PRODUCTO3", CStr(dr.Item("descripcion")).Substring(pe, ps).Trim)
                    End If


                End If

                'CUARTA COLUMNA
                pp = formato2.LastIndexOf("@ANCHO4")
                If pp <> -1 Then

                    Dim re() As String
                    pt = formato2.Substring(pp + 7, 9)
                    re = pt.Split(",")
                    pe = Val(re(0).Substring(1, re(0).Length - 1))
                    ps = Val(re(1))

                    'VALIDACIONES PARA LA LONGITUD DEL STRING(PRODUCTO1)
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        ingnes = Len(dr.Item("producto"))
                    Else
                        ingnes = Len(dr.Item("descripcion"))
                    End If

                    'Cantidad de Palabras disponible
                    If pe >= ingnes Then
                        pe = 0
                        ps = 0
                    End If

                    'Si la cantidad se sobrepasa
                    If pe + ps >= ingnes Then
                        ps = ingnes - pe
                    End If
                    'FIN

                    formato2 = Replace(formato2, "@ANCHO4" & pt, "")
                    ' This piece reads the column of the selected tab.
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        formato2 = Replace(formato2, "@PRODUCTO4", CStr(dr.Item("producto")).Substring(pe, ps).Trim)
                    Else
                        formato2 = Replace(formato2, "@PRODUCTO4", CStr(dr.Item("descripcion")).Substring(pe, ps).Trim)
                    End If
                End If

                pp = formato2.LastIndexOf("@ANCHO5")
                If pp <> -1 Then
                    Dim re() As String
                    pt = formato2.Substring(pp + 7, 9)
                    re = pt.Split(",")
                    pe = Val(re(0).Substring(1, re(0).Length - 1))
                    ps = Val(re(1))

                    'VALIDACIONES PARA LA LONGITUD DEL STRING(PRODUCTO1)
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        ingnes = Len(dr.Item("producto"))
                    Else
                        ingnes = Len(dr.Item("descripcion"))
                    End If

                    'Cantidad de Palabras disponible
                    If pe >= ingnes Then
                        pe = 0
                        ps = 0
                    End If

                    'Si la cantidad se sobrepasa
                    If pe + ps >= ingnes Then
                        ps = ingnes - pe
                    End If
                    'FIN

                    formato2 = Replace(formato2, "@ANCHO5" & pt, "")

                    'codign del caprturado
                    If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                        formato2 = Replace(formato2, "@PRODUCTO5", CStr(dr.Item("producto")).Substring(pe, ps).Trim)
                    Else
                        formato2 = Replace(formato2, "@PRODUCTO5", CStr(dr.Item("descripcion")).Substring(pe, ps).Trim)
                    End If

                End If

                ' On the first tab the row carries its own currency symbol and the full set of
                ' product fields. Null columns become empty strings, and @EMPRESA comes from the
                ' norritia_empresa app setting.
                If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                    formato2 = Replace(formato2, "@PRECIO", dr.Item("simbolo_moneda") & " " & Format(dr.Item("precio"), "0.00"))
                    formato2 = Replace(formato2, "@PROVEEDOR", IIf(IsDBNull(dr.Item("proveedor")) = True, "", dr.Item("proveedor")))
                    formato2 = Replace(formato2, "@MARCA", IIf(IsDBNull(dr.Item("marca")) = True, "", dr.Item("marca")))
                    formato2 = Replace(formato2, "@CATEGORIA", IIf(IsDBNull(dr.Item("categoria")) = True, "", dr.Item("categoria")))
                    formato2 = Replace(formato2, "@LINEA", IIf(IsDBNull(dr.Item("linea")) = True, "", dr.Item("linea")))
                    formato2 = Replace(formato2, "@COLOR", IIf(IsDBNull(dr.Item("color")) = True, "", dr.Item("color")))
                    formato2 = Replace(formato2, "@TALLA", IIf(IsDBNull(dr.Item("talla")) = True, "", dr.Item("talla")))
                    formato2 = Replace(formato2, "@CODIGO_BARRAS", IIf(IsDBNull(dr.Item("codigo_barras")) = True, "", dr.Item("codigo_barras")))
                    formato2 = Replace(formato2, "@VARIABLE1", txtVariable1.EditValue)
                    formato2 = Replace(formato2, "@DESCRIPCION_COMPLEMENTARIA", IIf(IsDBNull(dr.Item("descripcion_complementaria")) = True, "", dr.Item("descripcion_complementaria")))
                    formato2 = Replace(formato2, "@ORDEN_PRODUCCION", IIf(IsDBNull(dr.Item("orden_produccion")) = True, "", dr.Item("orden_produccion")))
                    formato2 = Replace(formato2, "@EMPRESA", System.Configuration.ConfigurationManager.AppSettings("norritia_empresa"))
                Else
                    ' On the other tab the price uses the pvp column with a fixed S/. prefix. Only
                    ' color, size and company are filled, and company comes from the row, so other
                    ' placeholders stay in the text.
                    formato2 = Replace(formato2, "@PRECIO", "S/. " & Format(dr.Item("pvp"), "0.00"))
                    formato2 = Replace(formato2, "@COLOR", IIf(IsDBNull(dr.Item("color")) = True, "", dr.Item("color")))
                    formato2 = Replace(formato2, "@TALLA", IIf(IsDBNull(dr.Item("talla")) = True, "", dr.Item("talla")))
                    formato2 = Replace(formato2, "@EMPRESA", IIf(IsDBNull(dr.Item("empresa")) = True, "", dr.Item("empresa")))

                End If


                ' The buffer is cleared after each row, so every file holds exactly one row's
                ' label.
                _commandScript_Pre &= formato2

                ' The writer is closed before print runs so that the whole label is on disk when
                ' print reads the file.
                CommandScript_pre.Write(_commandScript_Pre)
                CommandScript_pre.Flush()
                CommandScript_pre.Close()
                CommandScript_pre.Dispose()

                ' Shell waits up to 5000 ms for print to finish, then moves on even if it is still
                ' running. The file is deleted once print has finished.
                If Shell("print /d:" & cboImpresora.Tabla.Rows(0).Item("ruta") & " """ & name_call_pre & """", AppWinStyle.Hide, True, 5000) = 0 Then File.Delete(name_call_pre)

                ' If the wait times out, Shell returns the process id instead of 0, and the
                ' temporary file is left in place.
                _commandScript_Pre = ""
            Next

            ' Only when CredencialSistema equals 135, one extra fixed job is sent after all rows:
            ' a command script with manufactured and expiration date lines.
            If General.CredencialSistema = 135 Then
                ' This name has no folder, so the file is created in the current working directory
                ' rather than in the temp folder.
                name_call_pre = CType(Rnd() * 999999, Integer) & ".txt"

                CommandScript_pre = File.CreateText(name_call_pre)

                _commandScript_Pre = "^Q40,0,0 " & vbCrLf &
                    "^W100" & vbCrLf &
                    "^AT" & vbCrLf &
                    "^L" & vbCrLf &
                    "Dy2-me-dd " & vbCrLf &
                    "Th:m:s" & vbCrLf &
                    "~D01,01,05,12,00,00 " & vbCrLf &
                    "AD,72,96,1,1,0,0,Manufactured Date: ^D ^T " & vbCrLf &
                    "AD,72,190,1,1,0,0,Expiration Date: ^D+0005.12" & vbCrLf


                CommandScript_pre.Write(_commandScript_Pre)
                CommandScript_pre.Flush()
                CommandScript_pre.Close()
                CommandScript_pre.Dispose()

                Shell("print /d:" & cboImpresora.Tabla.Rows(0).Item("ruta") & " """ & name_call_pre & """", AppWinStyle.Hide, True, 5000)
            End If

            name_call_pre = Nothing
            script_pre = Nothing
            CommandScript_pre = Nothing

        Catch ex As Exception
            ' Disposes the writer when a failure happens between creating and closing a file, so
            ' the file handle is released.
            If CommandScript_pre IsNot Nothing Then CommandScript_pre.Dispose()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Both combos are cleared first so that a value chosen under the old search type does not
    ''' carry over.
    ''' </summary>
    Private Sub chkListaPreciosIntegrado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkListaPreciosIntegrado.CheckedChanged
        cboListaPrecios.Limpiar()
        cboTipoPrecio.Limpiar()

        ' A checked box makes cboListaPrecios search the integrated price lists, and an unchecked
        ' box makes it search the regular ones.
        If chkListaPreciosIntegrado.EditValue Then
            cboListaPrecios.TipoBusqueda = General.eBusqueda_Nuevo.ListaPreciosIntegrado
        Else
            cboListaPrecios.TipoBusqueda = General.eBusqueda_Nuevo.lista_precios
        End If
    End Sub

    ''' <summary>
    ''' Loads label rows from the ImportarEtiquetas dialog into the grid and into TB, the table
    ''' impresion reads.
    ''' </summary>
    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick

        Dim change As New ImportarEtiquetas
        change.ShowDialog()

        ' The dialog signals a completed import by setting its Tag to "1". Any other value leaves
        ' the grid and TB unchanged.
        If change.Tag = "1" Then

            Dim DT As New DataTable
            Dim dr As DataRow
            ' DT refers to the same table as change.Tabla, so the ok column added next is also
            ' present in the grid source and in TB.
            DT = change.Tabla

            DT.Columns.Add("ok", GetType(Boolean))

            ' Every imported row starts unchecked, so nothing prints until the user ticks rows in
            ' the grid.
            For Each dr In DT.Rows
                dr.Item("ok") = False
            Next

            gcProductos2.DataSource = change.Tabla
            gvProducto2.BestFitColumns()
            ' Replaces the previous TB, so labels from an earlier import are no longer printed.
            TB = change.Tabla

        End If

    End Sub

End Class
