' Handles three jobs for the retail quick-sale form: deciding which "buy M pay N" promotions apply
' to an item, removing a product line from the sale grid, and printing the sale document and its
' related tickets. ProcesaDescuento2 runs each active promotion motor through a chain of filters
' and returns a Descuento whose slots mark which M×N deals qualified. Eliminar changes the shared
' Tabla/TablaAgrupada tables, then always re-sorts them, reruns PromocionesMxN, rebinds the grid
' and calls Actualizar for every remaining row. Ticket reads app settings to decide whether each
' print is confirmed in a dialog or sent directly.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls

Imports System.Data.SqlClient
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Declaraciones de Data y Tablas"

#End Region

    ''' <summary>
    ''' Starts from a default Descuento and lets each qualifying "Compre M pague N" motor fill the
    ''' slot for its M/N pair, e.g. CANTIDAD_COMPRA 3 with CANTIDAD_PAGO 2 sets PRO_3x2 to "OK" with
    ''' that motor's id and text. When several motors pass with the same pair, the last one in the
    ''' list sets the id and text.
    ''' </summary>
    Public Function ProcesaDescuento2(ByVal params As ParametrosDescuento, Optional ByVal iditem As Integer = 0) As Descuento
        ' Valor por DEFAULT
        Dim rtn As New Descuento
        ' The active motors are copied into a local list, so a Nothing or empty PromocionesActivas
        ' gives an empty loop and the default Descuento is returned.
        Dim motoresActivos As New List(Of MotorPromociones_BE)

        If Not IsNothing(PromocionesActivas) AndAlso PromocionesActivas.Count > 0 Then
            motoresActivos.AddRange(PromocionesActivas)
        End If

        For Each m As MotorPromociones_BE In motoresActivos
            ' Motors of any other promotion type are skipped and leave rtn untouched.
            If m.TIPO_PROMOCION = "Compre M pague N" Then
                Dim flag_procede_descuento As Boolean = True

                'PROCESO DE DESCUENTO <Compre M pague N>

                '1) Si el motor tiene activo el Filtro de Temporada: 
                '   a) Primero Buscamos en la Tabla que mapea que la temporada este activada en la temporada actual
                '   b) Si NO es así, entonces no debe procesarse
                If m.PARAMETROS.FLAG_TEMPORADAS = "S" AndAlso flag_procede_descuento Then
                    Dim rows As DataRow()
                    ' The motor passes only if its season table holds a row for this motor and the
                    ' item's season id.
                    rows = General.PromocionesActivas_promParamCaractTable.Select("IDMOTOR=" & m.IDMOTOR & " AND IDITEM=" & params.TemporadaIdItem)

                    If rows.Count = 0 Then
                        flag_procede_descuento = False
                    End If
                End If

                If m.PARAMETROS.FLAG_CATEGORIAS = "S" AndAlso flag_procede_descuento Then
                    ' Category and line must both match one mapped row for this motor.
                    Dim rows = General.PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & m.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)

                    If rows.Count = 0 Then
                        flag_procede_descuento = False
                    End If
                End If

                If m.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" AndAlso flag_procede_descuento Then
                    ' A whitelisted product must appear with FLAG_LISTA_NEGRA=0. Matching uses the
                    ' parent product code, so every variant of a parent shares the result.
                    Dim rows = General.PromocionesActivas_promProdTable.Select("FLAG_LISTA_NEGRA=0 AND IDMOTOR=" & m.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")
                    If rows.Count = 0 Then
                        flag_procede_descuento = False
                    End If
                End If
                ' The blacklist works the other way round: any FLAG_LISTA_NEGRA=1 row for the
                ' parent code rejects the motor.
                If m.PARAMETROS.FLAG_LISTA_NEGRA = "S" AndAlso flag_procede_descuento Then
                    Dim rows = General.PromocionesActivas_promProdTable.Select("FLAG_LISTA_NEGRA=1 AND  IDMOTOR=" & m.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")
                    If rows.Count > 0 Then
                        flag_procede_descuento = False
                    End If
                End If

                If m.PARAMETROS.FLAG_MARCA = "S" AndAlso flag_procede_descuento Then
                    ' Passes if at least one of the motor's brands is accepted by
                    ' params.TieneMarcaParametrizada. A motor with no brands fails this check.
                    Dim tieneMarcaParametrizada As Boolean = m.MARCAS.Any(AddressOf params.TieneMarcaParametrizada)
                    If Not tieneMarcaParametrizada Then
                        flag_procede_descuento = False
                    End If
                End If

                If flag_procede_descuento Then
                    'PARAMETROS DE LA PROMOCION
                    rtn.TIPO_PROMOCION = m.TIPO_PROMOCION
                    ' Only the purchase quantities 2, 3 and 4 are handled. Any other
                    ' CANTIDAD_COMPRA leaves the slots as they are, apart from TIPO_PROMOCION.
                    Select Case m.CANTIDAD_COMPRA
                        Case 2
                            Select Case m.CANTIDAD_PAGO
                                Case 1
                                    rtn.PRO_2x1 = "OK"
                                    rtn.idmotor_2x1 = m.IDMOTOR
                                    rtn.glosa_descuento_2x1 = m.GLOSA
                                ' An unsupported pay quantity writes "NO" into every slot listed
                                ' here that an earlier motor in this loop has not set to "OK",
                                ' e.g. a 3x2 found before a 2x2 motor is kept.
                                Case Else
                                    If rtn.PRO_2x1 <> "OK" Then rtn.PRO_2x1 = "NO"
                                    If rtn.PRO_3x1 <> "OK" Then rtn.PRO_3x1 = "NO"
                                    If rtn.PRO_3x2 <> "OK" Then rtn.PRO_3x2 = "NO"
                                    If rtn.PRO_4x1 <> "OK" Then rtn.PRO_4x1 = "NO"
                                    If rtn.PRO_4x2 <> "OK" Then rtn.PRO_4x2 = "NO"
                                    If rtn.PRO_4x3 <> "OK" Then rtn.PRO_4x3 = "NO"
                            End Select
                        Case 3
                            Select Case m.CANTIDAD_PAGO
                                Case 2
                                    rtn.PRO_3x2 = "OK"
                                    rtn.idmotor_3x2 = m.IDMOTOR
                                    rtn.glosa_descuento_3x2 = m.GLOSA
                                Case 1
                                    rtn.PRO_3x1 = "OK"
                                    rtn.idmotor_3x1 = m.IDMOTOR
                                    rtn.glosa_descuento_3x1 = m.GLOSA
                                ' Unlike the 2-item branch, this writes "NO" to these five slots
                                ' even if an earlier motor set them to "OK". PRO_2x1 is not
                                ' touched.
                                Case Else
                                    rtn.PRO_3x1 = "NO"
                                    rtn.PRO_3x2 = "NO"
                                    rtn.PRO_4x1 = "NO"
                                    rtn.PRO_4x2 = "NO"
                                    rtn.PRO_4x3 = "NO"
                            End Select
                        Case 4
                            Select Case m.CANTIDAD_PAGO
                                Case 3
                                    rtn.PRO_4x3 = "OK"
                                    rtn.idmotor_4x3 = m.IDMOTOR
                                    rtn.glosa_descuento_4x3 = m.GLOSA
                                Case 2
                                    rtn.PRO_4x2 = "OK"
                                    rtn.idmotor_4x2 = m.IDMOTOR
                                    rtn.glosa_descuento_4x2 = m.GLOSA
                                Case 1
                                    rtn.PRO_4x1 = "OK"
                                    rtn.idmotor_4x1 = m.IDMOTOR
                                    rtn.glosa_descuento_4x1 = m.GLOSA
                                ' Writes "NO" to the three 4-item slots whatever an earlier motor
                                ' set there.
                                Case Else
                                    rtn.PRO_4x1 = "NO"
                                    rtn.PRO_4x2 = "NO"
                                    rtn.PRO_4x3 = "NO"
                            End Select
                    End Select

                Else
                    ' A rejected motor only records its id. With several rejected motors, the last
                    ' one evaluated stays in IDMOTOR.
                    rtn.IDMOTOR = m.IDMOTOR
                End If
            End If
        Next

        Return rtn
    End Function

    ''' <summary>
    ''' Deletes the focused product after the user confirms. The rows removed depend on its
    ''' flag_icbper and codigo_amarre values. Afterwards the sale table is always rebuilt, even if
    ''' the user cancels or nothing was selected.
    ''' </summary>
    Public Sub Eliminar()
        ' The delete and the refresh below both work on the grouped table, which is written back
        ' to TablaAgrupada at the end.
        Tabla = TablaAgrupada

        Dim codigo_amarre As String = ""
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            codigo_amarre = GridView2.GetFocusedRowCellValue("codigo_producto")
            Dim msgn As New Mensaje_Confirmacion

            msgn.Titulo = "Eliminar"
            msgn.Mensaje = "Eliminar el Producto : " & GridView2.GetFocusedRowCellValue("producto")
            msgn.ShowDialog()
            ' Respuesta is read only when the dialog's Tag is "1". Any other Tag skips the
            ' deletion, but the refresh below still runs.
            If msgn.Tag = "1" Then

                If msgn.Respuesta Then
                    ' These values are read before any rows are deleted, because the focused row
                    ' changes once the delete has run.
                    Dim codigo_padre_eliminado As Object = GridView2.GetFocusedRowCellValue("codigo_padre")
                    Dim producto_eliminado As Object = GridView2.GetFocusedRowCellValue("producto")

                    Dim list_eliminar_ICBPER As New ArrayList
                    If GridView2.GetFocusedRowCellValue("flag_icbper") = "S" Then
                        Dim dr_icbper() As DataRow
                        ' With flag "S", every row whose codigo_amarre equals the focused
                        ' product's own code is removed, together with the selected grid row
                        ' itself.
                        dr_icbper = Tabla.Select("codigo_amarre='" & codigo_amarre & "'")

                        For Each tp As DataRow In dr_icbper
                            tp.Delete()
                        Next

                        GridView2.DeleteSelectedRows()
                        Tabla.AcceptChanges()
                    Else
                        ' A row with flag "N" that is linked through codigo_amarre removes its
                        ' whole linked group by that value. Any other row removes only the
                        ' selected grid rows.
                        If GridView2.GetFocusedRowCellValue("flag_icbper") = "N" And GridView2.GetFocusedRowCellValue("codigo_amarre") <> "" Then
                            Dim dr() As DataRow
                            dr = Tabla.Select("codigo_amarre='" + GridView2.GetFocusedRowCellValue("codigo_amarre") + "'")

                            For Each tp As DataRow In dr
                                tp.Delete()
                            Next

                            Tabla.AcceptChanges()

                        Else
                            GridView2.DeleteSelectedRows()
                            Tabla.AcceptChanges()
                        End If
                    End If

                    '' reemplazo despues de eliminar dscto a 2do producto
                    Dim dt_copia_lista_temporal As DataTable
                    ' Rows are looped over in a copy of the table, from the last index down, so
                    ' each RemoveAt on the real table leaves the lower indexes still lined up with
                    ' the copy.
                    dt_copia_lista_temporal = TBDscto2doProductoLista.Copy

                    For index As Integer = dt_copia_lista_temporal.Rows.Count - 1 To 0 Step -1
                        ' Every second-product discount entry for the deleted parent code is
                        ' removed, not only the first match.
                        If dt_copia_lista_temporal.Rows(index)("CODIGO_PRODUCTO") = codigo_padre_eliminado Then
                            TBDscto2doProductoLista.Rows.RemoveAt(index)
                        End If
                    Next

                    ' Once no second-product discount entries remain, the button is hidden.
                    If TBDscto2doProductoLista.Rows.Count = 0 Then
                        btn2doProducto.Visible = False
                        TBDscto2doProductoLista.Clear()
                    End If
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & producto_eliminado, "ok", My.Resources.ok)

                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        Tabla.AcceptChanges()
        ' Rows are re-sorted by unit price, highest first, before PromocionesMxN runs, so the
        ' promotion pass sees the most expensive items first.
        Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
        TablaAgrupada = Tabla

        PromocionesMxN()

        GridControl1.DataSource = Tabla

        ' The voucher-applied flag is cleared, because the lines it was based on have changed.
        vale_prom_aplicado = False

        ' Actualizar is called once for each remaining product code. If two rows share a code,
        ' that code is processed more than once.
        For Each dr As DataRow In Tabla.Rows
            Actualizar(dr.Item("codigo_producto"))
        Next

        Validar_Panel_Producto(False, 0)
        codigo_amarre = ""
        ' Both the local variable and the form field of the same name are cleared, so no link
        ' remains for the next operation.
        Me.codigo_amarre = ""
        Utilitarios.LiberarMemoria.Liberar()
    End Sub

    ''' <summary>
    ''' Prints the sale document numbered ID, then a gift ticket, a credit-note ticket and a
    ''' gift-card ticket when the sale needs them. When the usuario_id setting is "Q", each print is
    ''' preceded by a confirmation dialog; otherwise every print goes straight out with True.
    ''' </summary>
    Public Sub Ticket(ByVal ID As String)
        If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then
            If BE.Codigo_Documento = "001" Then 'FACTURA
                ' Setting flag_no_ticket_ft_pos to "S" stops document "001" from printing at all,
                ' in both branches.
                If Not System.Configuration.ConfigurationManager.AppSettings("flag_no_ticket_ft_pos") = "S" Then
                    Dim msj As New Mensaje_Confirmacion
                    msj.Titulo = "Imprimir"
                    msj.Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                    msj.ShowDialog()
                    If msj.Tag = "1" Then
                        ' Answering yes prints with True. Answering no calls the same printer
                        ' routine with False, which the message links to the ruta_impresion_pos
                        ' file. If the Tag is not "1", nothing is printed.
                        If msj.Respuesta Then
                            Imprimir_Ticket(ID, True) 'FACTURA
                        Else
                            Imprimir_Ticket(ID, False)
                        End If
                    End If
                End If
            Else
                ' When the credencial setting has this value, non-"001" documents go to
                ' Imprimir_Fiscal, with no dialog.
                If System.Configuration.ConfigurationManager.AppSettings("credencial") = "BELBETO" Then
                    Imprimir_Fiscal(ID) 'BOLETA
                Else
                    Dim msk As New Mensaje_Confirmacion
                    msk.Titulo = "Imprimir"
                    msk.Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                    msk.ShowDialog()
                    If msk.Tag = "1" Then
                        If msk.Respuesta Then
                            Imprimir_Ticket(ID, True) 'BOLETA
                        Else
                            Imprimir_Ticket(ID, False)
                        End If
                    End If
                End If
            End If

            Dim regalo As Integer
            For Each ts As DataRow In Tabla.Rows
                ' Gift quantities are added up over all lines, and a total above zero triggers one
                ' gift ticket, e.g. lines with 1 and 2 gift units give 3 and a single print.
                regalo = regalo + ts.Item("cantidad_regalo")
            Next
            If regalo > 0 Then
                Dim mski As New Mensaje_Confirmacion
                mski.Titulo = "Imprimir"
                mski.Mensaje = "Desea imprimir el Ticket de Regalo. Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                mski.ShowDialog()
                If mski.Tag = "1" Then
                    If mski.Respuesta Then
                        Imprimir_Ticket_Regalo(ID, True)
                    Else
                        Imprimir_Ticket_Regalo(ID, False)
                    End If
                End If
            End If

            ''DOCUMENTOS ASOCIADOS
            '****** Documento Asociado: Imprime la Nota de Credito
            Dim doc_nc As Integer
            For Each ts As DataRow In Tabla_FPV.Rows
                ' Each payment row with code "004" and a positive nc_diferencia is counted. The
                ' count only controls the print, so two such rows still lead to one credit-note
                ' print.
                If ts.Item("codigo_forma_pagoventa") = "004" And ts.Item("nc_diferencia") > 0 Then
                    doc_nc = doc_nc + 1
                End If
            Next
            If doc_nc > 0 Then
                Dim msk As New Mensaje_Confirmacion
                msk.Titulo = "Imprimir"
                msk.Mensaje = "Desea imprimir la Nota de Credito a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                msk.ShowDialog()
                If msk.Tag = "1" Then
                    If msk.Respuesta Then
                        Imprimir_Ticket_Nota_Credito_Aplicar(True)
                    Else
                        Imprimir_Ticket_Nota_Credito_Aplicar(False)
                    End If
                End If
            End If

            '****** Documento Asociado: Imprime el Gift Card
            Dim doc_gift As Integer
            For Each ts As DataRow In Tabla_FPV.Rows
                ' The gift-card payment code comes from configuration, not a fixed value. As with
                ' credit notes, any number of matching rows leads to a single print.
                If ts.Item("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") And ts.Item("gift_diferencia") > 0 Then
                    doc_gift = doc_gift + 1
                End If
            Next

            If doc_gift > 0 Then
                Dim msk As New Mensaje_Confirmacion
                msk.Titulo = "Imprimir"
                msk.Mensaje = "Desea imprimir el Gift Card a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                msk.ShowDialog()
                If msk.Tag = "1" Then
                    If msk.Respuesta Then
                        Imprimir_Ticket_Gift_Card_Aplicar(True)
                    Else
                        Imprimir_Ticket_Gift_Card_Aplicar(False)
                    End If
                End If
            End If

        Else
            ' Without confirmation dialogs, the same document-type and credencial rules apply, and
            ' every print is sent with True.
            If BE.Codigo_Documento = "001" Then 'FACTURA
                If Not System.Configuration.ConfigurationManager.AppSettings("flag_no_ticket_ft_pos") = "S" Then
                    Imprimir_Ticket(ID, True) 'FACTURA
                End If
            Else
                If System.Configuration.ConfigurationManager.AppSettings("credencial") = "BELBETO" Then
                    Imprimir_Fiscal(ID) 'BOLETA - C/Punto
                Else
                    Imprimir_Ticket(ID, True) 'BOLETA - S/Punto
                End If
            End If

            Dim regalo As Integer
            For Each ts As DataRow In Tabla.Rows
                regalo = regalo + ts.Item("cantidad_regalo")
            Next
            If regalo > 0 Then
                ' Gift, credit-note and gift-card tickets use the same totals and counts as in the
                ' dialog branch, but are printed without asking.
                Imprimir_Ticket_Regalo(ID, True)
            End If

            ''DOCUMENTOS ASOCIADOS
            '****** Documento Asociado: Imprime la Nota de Credito
            Dim doc_nc As Integer
            For Each ts As DataRow In Tabla_FPV.Rows
                If ts.Item("codigo_forma_pagoventa") = "004" And ts.Item("nc_diferencia") > 0 Then
                    doc_nc = doc_nc + 1
                End If
            Next
            If doc_nc > 0 Then
                Imprimir_Ticket_Nota_Credito_Aplicar(True)
            End If

            '****** Documento Asociado: Imprime el Gift Card
            Dim doc_gift As Integer
            For Each ts As DataRow In Tabla_FPV.Rows
                If ts.Item("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") And ts.Item("gift_diferencia") > 0 Then
                    doc_gift = doc_gift + 1
                End If
            Next

            If doc_gift > 0 Then
                Imprimir_Ticket_Gift_Card_Aplicar(True)
            End If

        End If

    End Sub

End Class
