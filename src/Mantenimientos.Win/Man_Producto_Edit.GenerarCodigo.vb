' Proposes a product code for a new product record, with a code layout chosen by the system
' credential. Cargar_Codigo reads the selected category, line, sub-line, group, brand or
' characteristic values from the form's combos and tables. It builds a filter on fixed character
' positions of codigo_producto and passes it to Producto_BL.Obtener_Codigo_Top. The number that
' comes back is stored in Secuencia_Producto and appended, zero-padded, to the same prefix in
' txtCodigo. TextoLiteral escapes values placed inside those filter literals, and the two button
' handlers forward to the price-list methods.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Man_Producto_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaracion de Variables"

#End Region

    ''' <summary>
    ''' Most branches read the combos directly, so category, line and sub-line selections must
    ''' already be made. Any failure ends in the Catch alert rather than reaching the caller.
    ''' </summary>
    Public Sub Cargar_Codigo()
        Try
            Dim Separador As String
            ' Only an empty _Id_Registro produces a code, so editing an existing product never
            ' changes its code here.
            If _Id_Registro = "" Then
                ' CredencialRoot holds the enum member name and is used only for the
                ' Cliente_Especial_ substring test further down.
                Dim CredencialRoot As String = TelviZo.BusinessEntities.General.CredencialSistema.ToString
                ' The reset means a branch that returns early leaves Secuencia_Producto at 0.
                Secuencia_Producto = 0
                'Validar credencial 

                If ((TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.COMERCIAL_FCX) Or (TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.COMERCIAL_XCH) Or (TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.RESTAURANT_SMR_VIP)) Then
                    ' Clearing first means a lookup that throws below leaves the box empty instead
                    ' of keeping an earlier code.
                    txtCodigo.EditValue = ""

                    ' idcategoria is compared unquoted, so cbCategoria.EditValue must be numeric.
                    ' An unmatched selection leaves the array empty, and xCategoria(0) then throws
                    ' into the Catch.
                    Dim xCategoria() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim xLinea() As DataRow = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")
                    Dim xSubLinea() As DataRow = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'")

                    ' Category abbreviation sits at characters 1-2, line at 3-5 and sub-line at
                    ' 6-8, so the filter matches only abbreviations of exactly 2, 3 and 3
                    ' characters. Example: AB, CDE and FGH with a returned 7 give ABCDEFGH0007.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & TextoLiteral(xCategoria(0)("abreviado")) & "' AND SUBSTRING(codigo_producto,3,3)='" & TextoLiteral(xLinea(0)("abreviado")) & "' AND SUBSTRING(codigo_producto,6,3)='" & TextoLiteral(xSubLinea(0)("abreviado")) & "'")
                    ' ToString("0000") pads to at least four digits but never truncates, so a
                    ' number such as 12345 makes the code one character longer.
                    txtCodigo.EditValue = xCategoria(0)("abreviado") & xLinea(0)("abreviado") & xSubLinea(0)("abreviado") & Secuencia_Producto.ToString("0000")

                ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.AUTO_REPUESTO Then
                    txtCodigo.EditValue = ""

                    cbLinea.GetColumnValue("linea")

                    ' Without a group, the filter covers only the first six characters. With one,
                    ' it also fixes characters 7-10 to the four-digit group sequence.
                    If cboGrupo.EditValue = Nothing Then
                        Separador = "SUBSTRING(codigo_producto,1,2)='" & Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & "' AND SUBSTRING(codigo_producto,3,2)='" & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & "' AND SUBSTRING(codigo_producto,5,2)='" & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & "'"
                    Else
                        Separador = "SUBSTRING(codigo_producto,1,2)='" & Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & "' AND SUBSTRING(codigo_producto,3,2)='" & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & "' AND SUBSTRING(codigo_producto,5,2)='" & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & "' AND SUBSTRING(codigo_producto,7,4)='" & Format(cboGrupo.GetColumnValue("secuencia_grupo"), "0000") & "'"
                    End If

                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top(Separador)
                    txtCodigo.EditValue = Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & Format(cboGrupo.GetColumnValue("secuencia_grupo"), "0000") & Secuencia_Producto.ToString("0000")

                ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.COMERCIAL_JZR Then
                    txtCodigo.EditValue = ""

                    Dim xCategoria() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim xLinea() As DataRow = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")
                    Dim xSubLinea() As DataRow = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'")

                    ' Category and line abbreviations are matched together as the first three
                    ' characters and the sub-line as characters 4-5. Any split of lengths that
                    ' totals three fits the filter.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & TextoLiteral(xCategoria(0)("abreviado")) & TextoLiteral(xLinea(0)("abreviado")) & "' AND SUBSTRING(codigo_producto,4,2)='" & TextoLiteral(xSubLinea(0)("abreviado")) & "'")
                    txtCodigo.EditValue = xCategoria(0)("abreviado") & xLinea(0)("abreviado") & xSubLinea(0)("abreviado") & Secuencia_Producto.ToString("0000")

                ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.COMERCIAL_CAHEZAS Then
                    txtCodigo.EditValue = ""

                    Dim xCategoria() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim xLinea() As DataRow = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")

                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & TextoLiteral(xCategoria(0)("abreviado")) & TextoLiteral(xLinea(0)("abreviado")) & "'")
                    ' The number is padded to five digits after the three-character
                    ' category-plus-line prefix.
                    txtCodigo.EditValue = xCategoria(0)("abreviado") & xLinea(0)("abreviado") & Secuencia_Producto.ToString("00000")
                ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.MERCADEO OrElse TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.LIBRERIA Then
                ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.CALZADO Then
                    txtCodigo.EditValue = ""

                    Dim xCategoria() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim xLinea() As DataRow = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")

                    ' The sequence is looked up for the three-character category-plus-line prefix,
                    ' and the result is kept in Secuencia_Producto.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & TextoLiteral(xCategoria(0)("abreviado")) & TextoLiteral(xLinea(0)("abreviado")) & "'")
                Else
                    ' InStr returns 0 when the enum name lacks Cliente_Especial_, so any
                    ' credential whose name contains it takes this branch. The filter 1=1 puts no
                    ' prefix condition on the lookup, and the code is just the number padded to
                    ' five digits, e.g. 42 gives 00042.
                    If (InStr(CredencialRoot, "Cliente_Especial_") <> 0) Then
                        Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("1=1")
                        Me.txtCodigo.EditValue = Secuencia_Producto.ToString("00000")
                    ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.ORGANICOS Or
                        TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.ALMACEN Then
                        Dim sublinea As String = ""
                        ' Without characteristic rows there can be no EDICION item, so the method
                        ' exits with no code.
                        If Me.TBCaracteristicas.Rows.Count = 0 Then
                            Return
                        End If
                        ' When several rows carry EDICION, the loop keeps the item of the last
                        ' one.
                        For Each row As DataRow In Me.TBCaracteristicas.Select("identificador='EDICION'")
                            sublinea = CStr(row("item"))
                        Next
                        ' In Visual Basic an empty string equals Nothing, so both a missing item
                        ' and an empty item exit here.
                        If (sublinea = Nothing) Then
                            Return
                        End If
                        ' The six-character prefix is the two-digit category sequence followed by
                        ' the item, so the filter matches only four-character items. Example:
                        ' category 2, item AB12 and sequence 15 give 02AB1200015.
                        Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,6)='" & Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & TextoLiteral(sublinea) & "'")
                        Me.txtCodigo.EditValue = Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & sublinea & Secuencia_Producto.ToString("00000")
                    ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.DULCERIA Then
                        Dim cr As Caracteristicas_BL = New Caracteristicas_BL
                        Dim prefijoCodigo As String = ""

                        Dim itemE As Caracteristicas_BE.ItemBE = New Caracteristicas_BE.ItemBE
                        ' Every characteristic registered under TEMPORADAS is checked against the
                        ' form's rows, and the item of the last match wins. With no match, itemE
                        ' stays the new ItemBE created above.
                        Dim dtTemporadas As DataTable = cr.traerCaracteristicaPorIdentificador("TEMPORADAS")
                        For Each row As DataRow In dtTemporadas.Rows
                            For Each rowx As DataRow In Me.TBCaracteristicas.Select("idcaracteristica=" & row("idcaracteristica") & "")
                                itemE = cr.traerItemPorCaracteristicaPorItem(row("idcaracteristica"), rowx("iditem"))
                            Next
                        Next

                        ' Brand, season and line abbreviations together must come to seven
                        ' characters to match the seven-character filter below.
                        prefijoCodigo = cbMarca.GetColumnValue("abreviado") & itemE.abreviado & cbLinea.GetColumnValue("abreviado")

                        Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,7)='" & TextoLiteral(prefijoCodigo) & "'")
                        Me.txtCodigo.EditValue = prefijoCodigo & Secuencia_Producto.ToString("0000")
                    ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.COMPUTACION2 Then
                        txtCodigo.EditValue = ""

                        Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,1)='" & Format(cbCategoria.GetColumnValue("secuencia_categoria"), "0") & "' AND SUBSTRING(codigo_producto,2,2)='" & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & "' AND SUBSTRING(codigo_producto,4,2)='" & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & "'")
                        txtCodigo.EditValue = Format(cbCategoria.GetColumnValue("secuencia_categoria"), "0") & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & Secuencia_Producto.ToString("0000")
                    ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.COMERCIAL_CAHEZAS2 Then
                        txtCodigo.EditValue = ""
                        cbLinea.GetColumnValue("linea")
                        ' Category 1 codes start with the sub-line sequence alone, so they share
                        ' one numbering per sub-line whatever the line. Other categories use the
                        ' 1-2-2 layout, and both pad the number to three digits.
                        If cbCategoria.EditValue = 1 Then
                            Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & "'")
                            txtCodigo.EditValue = Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & Secuencia_Producto.ToString("000")
                        Else
                            Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,1)='" & Format(cbCategoria.GetColumnValue("secuencia_categoria"), "0") & "' AND SUBSTRING(codigo_producto,2,2)='" & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & "' AND SUBSTRING(codigo_producto,4,2)='" & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & "'")
                            txtCodigo.EditValue = Format(cbCategoria.GetColumnValue("secuencia_categoria"), "0") & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & Secuencia_Producto.ToString("000")
                        End If
                    ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.DISTRIBUIDORAKZ Then
                        txtCodigo.EditValue = ""
                        ' These abbreviations come straight from the combo columns rather than the
                        ' lookup tables. Category fills characters 1-2 and line fills 3-4.
                        Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & TextoLiteral(cbCategoria.GetColumnValue("abreviado")) & "' AND SUBSTRING(codigo_producto,3,2)='" & TextoLiteral(cbLinea.GetColumnValue("abreviado")) & "'")
                        txtCodigo.EditValue = cbCategoria.GetColumnValue("abreviado") & cbLinea.GetColumnValue("abreviado") & Secuencia_Producto.ToString("000")
                    ElseIf TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.COMERCIAL2 Then
                        txtCodigo.EditValue = ""
                        ' Category, line and sub-line take two digits each at positions 1-2, 3-4
                        ' and 5-6, followed by a four-digit number.
                        Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & "' AND SUBSTRING(codigo_producto,3,2)='" & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & "' AND SUBSTRING(codigo_producto,5,2)='" & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & "'")
                        Me.txtCodigo.EditValue = Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & Format(cbLinea.GetColumnValue("secuencia_linea"), "00") & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "00") & Secuencia_Producto.ToString("0000")
                    Else
                        txtCodigo.EditValue = ""
                        Separador = "SUBSTRING(codigo_producto,1,2)='" & Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & "' AND SUBSTRING(codigo_producto,3,3)='" & Format(cbLinea.GetColumnValue("secuencia_linea"), "000") & "' AND SUBSTRING(codigo_producto,6,3)='" & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "000") & "'"

                        Secuencia_Producto = Producto_BL.Obtener_Codigo_Top(Separador)
                        Me.txtCodigo.EditValue = Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & Format(cbLinea.GetColumnValue("secuencia_linea"), "000") & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "000") & Secuencia_Producto.ToString("0000")
                    End If
                End If
            End If
        Catch ex As Exception
            ' Failures such as a missing lookup row or an unset combo are reported in the alert
            ' with the exception message instead of propagating.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted literal of the filter strings. A
    ''' null value becomes an empty string through Convert.ToString.
    ''' </summary>
    Private Shared Function TextoLiteral(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Adding a price is handled entirely by agregarPrecio.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        agregarPrecio()
    End Sub

    ''' <summary>
    ''' Removing a price is handled entirely by eliminarPrecio.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        eliminarPrecio()
    End Sub

End Class
