' Saves the edits of a product form. Grabar validates the input and copies the control values into
' the edited row drowEdit. It then adds TBCodigos rows for each checked colour other than the
' original, and when a channel list is given, one row for each colour and channel pair. Next it
' copies the shared style fields to the TBCodigos rows of the same style, found by the original
' season, category, line and style name. Last, it deletes the edited row if its colour no longer
' equals ColorOriginal. generico and validar run before any copying, and canalOrigen,
' LineaOriginal, EstiloOriginal and idEliminadas are form state read or written here.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data

Partial Public Class ProductoBA
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub Grabar()
        Try
            Call generico()

            Dim validar As Boolean = Me.validar

            ' validar returns True when the input fails, so a failing check leaves drowEdit
            ' untouched and the form open.
            If validar = True Then
                Exit Sub
            End If

            ' Here codigo_padre is always padre plus secuencia; the sibling rows further down use
            ' a rule that can skip the suffix.
            drowEdit("codigo_padre") = txtPadre.EditValue & txtSecuencia.EditValue

            drowEdit("coleccion") = txtColeccion.EditValue

            drowEdit("idtemporada") = cboTemporada.Codigo
            drowEdit("temporada") = cboTemporada.Descripcion

            drowEdit("idcategoria") = cbCategoria.EditValue
            drowEdit("categoria") = cbCategoria.Text

            drowEdit("idsubcategoria") = cbSubCategoria.EditValue
            drowEdit("subcategoria") = cbSubCategoria.Text

            drowEdit("codigo_marca") = cbMarca.EditValue
            drowEdit("marca") = cbMarca.Text

            drowEdit("idlinea") = cbLinea.EditValue
            drowEdit("linea") = cbLinea.Text

            drowEdit("idsublinea") = cbSubLinea.EditValue
            drowEdit("sublinea") = cbSubLinea.Text

            drowEdit("idmaterial") = cbMaterial.EditValue
            drowEdit("material") = cbMaterial.Text

            ' The flag is reused. An unset supplier or client leaves the row's previous id and
            ' name in place instead of writing Nothing.
            validar = cboProveedor.Codigo Is Nothing

            If validar = False Then
                drowEdit("idproveedor") = cboProveedor.Codigo
                drowEdit("proveedor") = cboProveedor.Descripcion
            End If

            validar = cboCliente.Codigo Is Nothing

            If validar = False Then
                drowEdit("idcliente") = cboCliente.Codigo
                drowEdit("cliente") = cboCliente.Descripcion
            End If

            drowEdit("idtipotrabajo") = cboCaracterísticaTipoProducto.Codigo
            drowEdit("tipo") = cboCaracterísticaTipoProducto.Descripcion


            drowEdit("descripcion") = txtProducto2.EditValue

            drowEdit("nombre_estilo") = txtNombreProducto.EditValue

            drowEdit("raya_print_solido") = cbRayaPrintSolido.EditValue
            drowEdit("flag_core") = cbCoreNocore.EditValue
            drowEdit("lifecycle") = cbLifecycle.EditValue
            drowEdit("ranking_vta_color") = cbRankingVtaColor.EditValue
            drowEdit("mesa") = cbMesa.EditValue

            drowEdit("evento") = txtEvento.EditValue

            drowEdit("pvp") = txtPVP.EditValue

            drowEdit("tallas") = cbTallas.Text
            drowEdit("tallas") = cbTallas.EditValue

            drowEdit("curva") = txtCurva.EditValue

            ' Code 896 yields LOCAL, and any other code yields IMPORTADO.
            If cboHecho.Codigo = 896 Then
                drowEdit("origen") = "LOCAL"
            Else
                drowEdit("origen") = "IMPORTADO"
            End If

            Dim canal As String = cbCanal.EditValue.ToString

            ' An empty ColorOriginal becomes "0" so the Select filters below remain valid
            ' expressions and the final colour comparison has a value.
            If ColorOriginal = "" Then
                ColorOriginal = "0"
            End If

            ' A value longer than one character is handled as a comma-separated channel list. A
            ' single entry such as "12" also lands here and splits into one item.
            If cbCanal.EditValue.ToString().Length > 1 Then

                Dim canales As DataTable = Canal_BL.traerCanales

                'solo canales elegidos coloca el color nuevo y primero
                Dim flagOriginal As String = "N"

                ' Example: ColorOriginal "7", canal "3,5", colours 7 and 9 checked. Colour 9
                ' produces two new rows, one for channel 3 and one for channel 5.
                For Each item As DataRow In TBColores.Select("ok=True and iditem <> " & ColorOriginal)

                    'SOLO CASOS: se agregan todos los canales
                    '1 Solo ha elegido para una sola linea mas de un canal
                    '2 Ha decidido cambiar el color
                    flagOriginal = "S"
                    For Each item2 As String In canal.Split(","c)
                        Dim nrowCodigos As DataRow = TBCodigos.NewRow
                        Dim nrowCanales As DataRow = canales.Select("idcanal=" & item2.Trim).FirstOrDefault

                        For Each column As DataColumn In TBCodigos.Columns
                            If column.ColumnName = "idplan_ba" Then
                                ' The max is recomputed for each new row against a table that
                                ' already holds the rows added so far, so each added id is one
                                ' higher than the last.
                                nrowCodigos("idplan_ba") = TBCodigos.Compute("max(idplan_ba)", "") + 1
                                Continue For
                            End If

                            ' Reaching any of these four columns writes the colour, channel and
                            ' warehouse fields from the colour row and the channel lookup. Every
                            ' other column is copied from drowEdit.
                            If column.ColumnName = "color" Or column.ColumnName = "idcolor" Or column.ColumnName = "idcanal" Or column.ColumnName = "canal" Then
                                nrowCodigos("idcolor") = item("iditem")
                                nrowCodigos("color") = item("item")
                                nrowCodigos("idcanal") = item2.Trim
                                nrowCodigos("canal") = nrowCanales("canal")
                                nrowCodigos("idalmacen") = nrowCanales("idalmacen")
                                nrowCodigos("almacen") = nrowCanales("almacen")
                                Continue For
                            End If

                            nrowCodigos(column.ColumnName) = drowEdit(column.ColumnName)
                        Next

                        TBCodigos.Rows.Add(nrowCodigos)
                    Next

                Next

                ' flagOriginal is still "N" only when no checked colour differs from the original.
                ' In that case the original colour is spread to the newly chosen channels.
                If flagOriginal = "N" Then
                    'SOLO CASOS: se graba el color original con canales modificados
                    'cualquiera de los canales
                    'porque solo se modifica un canal

                    For Each itemColor As DataRow In TBColores.Select("ok=True and iditem = " & ColorOriginal)
                        flagOriginal = "S"
                        For Each item2 As String In canal.Split(","c)
                            ' Example: canalOrigen "3" and canal "3,5" add one row, for channel 5.
                            ' The channel the row already has is skipped.
                            If canalOrigen <> item2 Then
                                Dim nrowCodigos As DataRow = TBCodigos.NewRow
                                Dim nrowCanales As DataRow = canales.Select("idcanal=" & item2.Trim).FirstOrDefault

                                For Each column As DataColumn In TBCodigos.Columns
                                    If column.ColumnName = "idplan_ba" Then
                                        nrowCodigos("idplan_ba") = TBCodigos.Compute("max(idplan_ba)", "") + 1
                                        Continue For
                                    End If

                                    If column.ColumnName = "color" Or column.ColumnName = "idcolor" Or column.ColumnName = "idcanal" Or column.ColumnName = "canal" Then
                                        nrowCodigos("idcolor") = itemColor("iditem")
                                        nrowCodigos("color") = itemColor("item")
                                        nrowCodigos("idcanal") = item2.Trim
                                        nrowCodigos("canal") = nrowCanales("canal")
                                        nrowCodigos("idalmacen") = nrowCanales("idalmacen")
                                        nrowCodigos("almacen") = nrowCanales("almacen")
                                        Continue For
                                    End If

                                    nrowCodigos(column.ColumnName) = drowEdit(column.ColumnName)
                                Next

                                TBCodigos.Rows.Add(nrowCodigos)
                            End If
                        Next
                    Next
                End If


            Else

                ' With one channel, each checked non-original colour gets one new row, and its
                ' channel and warehouse columns are copied from drowEdit.
                For Each item As DataRow In TBColores.Select("ok=True and iditem <> " & ColorOriginal)
                    Dim nrowCodigos As DataRow = TBCodigos.NewRow

                    For Each column As DataColumn In TBCodigos.Columns
                        If column.ColumnName = "idplan_ba" Then
                            nrowCodigos("idplan_ba") = TBCodigos.Compute("max(idplan_ba)", "") + 1
                            Continue For
                        End If

                        If column.ColumnName = "color" Or column.ColumnName = "idcolor" Then
                            nrowCodigos("idcolor") = item("iditem")
                            nrowCodigos("color") = item("item")
                            Continue For
                        End If


                        nrowCodigos(column.ColumnName) = drowEdit(column.ColumnName)
                    Next
                    TBCodigos.Rows.Add(nrowCodigos)
                Next
            End If

            ' Rows of the same style are found by the original name; line is matched by its
            ' original value. Single quotes in the name are doubled inside the filter.
            For Each itemCodigo As DataRow In TBCodigos.Select("idtemporada=" & cboTemporada.Codigo & " and idcategoria=" & cbCategoria.EditValue & " and idlinea=" & LineaOriginal & " and nombre_estilo='" & (EstiloOriginal & "").Replace("'", "''") & "'")

                ' If the last three characters of padre already equal secuencia, padre is kept.
                ' Otherwise secuencia is appended. Example: padre "AB123" with secuencia "123"
                ' gives "AB123", and with "045" gives "AB123045". A padre shorter than three
                ' characters makes Substring throw, which ends in the Catch.
                itemCodigo("codigo_padre") = IIf(txtPadre.EditValue.ToString.Substring(txtPadre.EditValue.ToString.Length - 3, 3) = txtSecuencia.EditValue, txtPadre.EditValue, txtPadre.EditValue & txtSecuencia.EditValue)


                ' The edited line, sub-line, supplier, subcategory, material, name and price are
                ' spread to every matched row, including rows just added.
                itemCodigo("idlinea") = drowEdit("idlinea")
                itemCodigo("linea") = drowEdit("linea")

                itemCodigo("idsublinea") = drowEdit("idsublinea")
                itemCodigo("sublinea") = drowEdit("sublinea")

                itemCodigo("idproveedor") = drowEdit("idproveedor")
                itemCodigo("proveedor") = drowEdit("proveedor")

                itemCodigo("subcategoria") = drowEdit("subcategoria")
                itemCodigo("idsubcategoria") = drowEdit("idsubcategoria")

                itemCodigo("idmaterial") = drowEdit("idmaterial")
                itemCodigo("material") = drowEdit("material")

                itemCodigo("nombre_estilo") = drowEdit("nombre_estilo")
                itemCodigo("pvp") = drowEdit("pvp")

            Next


            ' When the original colour is still checked, drowEdit takes its id and name. This
            ' keeps it equal to ColorOriginal for the test below.
            For Each itemColor As DataRow In TBColores.Select("ok=True and iditem = " & ColorOriginal)

                drowEdit("idcolor") = itemColor("iditem")
                drowEdit("color") = itemColor("item")

            Next

            ' A mismatch means the edited row's colour now differs from the original. Its id is
            ' appended to the comma-terminated idEliminadas list and the row is deleted. The new
            ' rows were already copied from it above.
            If ColorOriginal <> drowEdit("idcolor") Then
                idEliminadas = idEliminadas & drowEdit("idplan_ba").ToString & ","
                drowEdit.Delete()
            End If

            ' Setting Tag to "1" is the only success marker this method leaves on the form before
            ' it closes.
            Me.Tag = "1"

            Me.Close()

        Catch ex As Exception
            ' Any exception in the steps above is shown as an alert with its message, and the form
            ' stays open.
            AlertControl1.Show(Me, "Error",
                                   "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
