' Builds product codes for the finished-product edit form. It makes a parent code from catalog
' abbreviations and a sequence number, and a child code for each checked color and size pair.
' Combo and grid events call generico. That method builds a prefix from the season, brand and line
' abbreviations and then calls generaHijos, which rebuilds TBCodigos. Cargar_Codigo picks a code
' layout based on General.CredencialSistema. The add and remove buttons edit TBCaracteristicas,
' and caracteristicas merges that table with the single-choice combos into BE.Caracteristicas.
' Setting txtPadre or txtProducto rebuilds the child codes as a side effect.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports System.Data
Imports System.Data.SqlClient
Imports Utilitarios
Imports System.Net.Mail
Imports Notificaciones
Imports Reportes
Imports Mantenimientos
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Messaging
Imports RabbitMQ.Client
Imports Utils
Partial Public Class ProductoTerminadoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This only runs for a new record, when _Id_Registro is empty. Each credential branch reads
    ''' the "abreviado" value of the selected category, line and subline rows. It builds a SUBSTRING
    ''' filter on those positions of codigo_producto and gets the next sequence from
    ''' Producto_BL.Obtener_Codigo_Top. For example, abbreviations "AB", "CDE" and "FGH" with
    ''' sequence 12 give the parent "ABCDEFGH0012".
    ''' </summary>
    Public Sub Cargar_Codigo()
        Try

            If _Id_Registro = "" Then
                txtPadre.EditValue = ""
                Secuencia_Producto = 0
                If General.CredencialSistema = General.eCredencial.FabricaHD Or (General.CredencialSistema = General.eCredencial.Bross_Lew Or General.CredencialSistema = General.eCredencial.Bross_Damas) Then
                    Dim Cat As DataRow() = TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    Dim Sub_ As DataRow() = TB_SubLinea.Select("idsublinea='" & Me.cbSubLinea.EditValue & "'")
                    ' The SUBSTRING positions assume abbreviations of 2, 3 and 3 characters. If a
                    ' lookup finds no row, Cat(0) throws and the catch block shows the alert.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Cat(0)("abreviado") & "' AND SUBSTRING(codigo_producto,3,3)='" & Lin(0)("abreviado") & "' AND SUBSTRING(codigo_producto,6,3)='" & Sub_(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Sub_(0)("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = General.eCredencial.AzUrDeNiL Then
                    Dim Cat As DataRow() = TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    Dim Sub_ As DataRow() = TB_SubLinea.Select("idsublinea='" & Me.cbSubLinea.EditValue & "'")
                    ' In this layout, category and line together fill positions 1 to 3 and the
                    ' subline fills positions 4 and 5. A four-digit sequence follows them.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Cat(0)("abreviado") & Lin(0)("abreviado") & "' AND SUBSTRING(codigo_producto,4,2)='" & Sub_(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Sub_(0)("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = General.eCredencial.MiningHardware Then
                    Dim Cat As DataRow() = TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    ' There is no subline here, and the sequence gets five digits, so sequence 7
                    ' becomes "00007".
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Cat(0)("abreviado") & Lin(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Secuencia_Producto.ToString("00000")
                ElseIf General.CredencialSistema = General.eCredencial.LegacyDJ Then
                Else
                    ' This branch uses the combo edit values themselves as code fragments, not the
                    ' abbreviations looked up from the tables.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Me.cbCategoria.EditValue & "' AND SUBSTRING(codigo_producto,3,3)='" & Me.cbLinea.EditValue & "' AND SUBSTRING(codigo_producto,6,3)='" & Me.cbSubLinea.EditValue & "'")
                    txtPadre.EditValue = Me.cbCategoria.EditValue & Me.cbLinea.EditValue & Me.cbSubLinea.EditValue & Secuencia_Producto.ToString("0000")
                End If
            End If
        Catch ex As Exception
            ' Every failure, including a missing lookup row, ends in this alert and is not passed
            ' on to the caller.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub btnAgregarCaracteristica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarCaracteristica.Click
        Try


            ' Val returns 0 for an empty or non-numeric code, so that case counts as nothing
            ' selected.
            If Val(cboItemsCaracteristicas.Codigo) <> 0 Then

                If TBCaracteristicas.Rows.Count > 0 Then
                    ' The duplicate check matches on the characteristic name. Once one item of a
                    ' characteristic is in the grid, any other item of the same characteristic is
                    ' refused.
                    Dim t As DataRow() = TBCaracteristicas.Select("caracteristica = '" & cboCaracteristicas.Tabla.Rows(0)("caracteristica") & "'")
                    If t.Length > 0 Then
                        AlertControl1.Show(Me, "Denegado", "Ya existe Caracteristica", "", My.Resources.problema)
                        Exit Sub
                    End If
                End If


                Dim dr As DataRow

                dr = TBCaracteristicas.NewRow
                dr("iditem") = cboItemsCaracteristicas.Tabla.Rows(0)("iditem")
                dr("item") = cboItemsCaracteristicas.Tabla.Rows(0)("item")
                dr("caracteristica") = cboCaracteristicas.Tabla.Rows(0)("caracteristica")
                TBCaracteristicas.Rows.Add(dr)
                ' The grid is rebound and both combos are cleared, ready for the next
                ' characteristic.
                GridControl1.DataSource = TBCaracteristicas
                GridView1.BestFitColumns()
                cboCaracteristicas.Limpiar()
                cboItemsCaracteristicas.Limpiar()
                cboCaracteristicas.Focus()

            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Item.", "", My.Resources.problema)
                cboItemsCaracteristicas.Focus()
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub cboCaracteristicas_Actualizado(ByVal Valor As System.String) Handles cboCaracteristicas.Actualizado
        If Val(cboCaracteristicas.Codigo) <> 0 Then
            ' This limits the item combo to the items of the chosen characteristic, using a filter
            ' fragment on the alias "a".
            cboItemsCaracteristicas.Filtro = "a.idcaracteristica=" + cboCaracteristicas.Codigo
        End If
    End Sub
    Private Sub btnEliminaCaracteristica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaCaracteristica.Click
        ' Every row whose iditem equals the focused one is removed, not just the focused row.
        If GridView1.GetFocusedRowCellValue("iditem") <> 0 Then

            Dim dr As DataRow
            Dim r As DataRow() = TBCaracteristicas.Select("iditem=" & GridView1.GetFocusedRowCellValue("iditem"))

            For i As Integer = 0 To r.Length - 1
                dr = r(i)
                TBCaracteristicas.Rows.Remove(dr)
            Next
            GridView1.RefreshData()
        End If

    End Sub
    Private Sub cboColores_Actualizado(ByVal Valor As System.String) Handles cboColores.Actualizado
        If Val(cboColores.Codigo) > 0 Then
            ' This replaces the whole colors table, so earlier checks in its "ok" column are lost
            ' before the next generaHijos.
            TBColores = BLCaracteristicas.traerItemsPorCaracteristica(CInt(cboColores.Codigo))
            gcColores.DataSource = TBColores
            gvColores.BestFitColumns()

        End If
    End Sub
    Private Sub cboTallas_Actualizado(ByVal Valor As System.String) Handles cboTallas.Actualizado
        If Val(cboTallas.Codigo) > 0 Then
            TBTallas = BLCaracteristicas.traerItemsPorCaracteristica(CInt(cboTallas.Codigo))
            gcTallas.DataSource = TBTallas
            gvTallas.BestFitColumns()
        End If
    End Sub
    Private Sub cboTemporada_Actualizado(ByVal Valor As System.String) Handles cboTemporada.Actualizado
        generico()

    End Sub
    Private Sub cboTipoCompra_Actualizado(ByVal Valor As System.String) Handles cboTipoCompra.Actualizado
        generico()
        If Not IsNothing(codigo_generico) Then
            ' The branch depends on the length of the prefix that generico just built. Length 7
            ' passes the season abbreviation's length as the second argument, and length 8 passes
            ' 916.
            If codigo_generico.Length = 7 Then
                txtSecuencia.EditValue = Producto_BL.BuscarSecuenciaProductoPadre(txtPadre.EditValue, Me.cboTemporada.Tabla.Rows(0)("abreviado").ToString.Length)
            ElseIf codigo_generico.Length = 8 Then
                txtSecuencia.EditValue = Producto_BL.BuscarSecuenciaProductoPadre(txtPadre.EditValue, 916)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This does nothing while cboProducto has a code. Otherwise it joins the season, brand and
    ''' line abbreviations, e.g. "T1" + "MR" + "LN" gives "T1MRLN". It then writes txtPadre and
    ''' txtProducto, whose change handlers each call generaHijos, and finally calls generaHijos
    ''' itself.
    ''' </summary>
    Public Sub generico()

        If cboProducto.Codigo = Nothing Then
            If Val(cboTemporada.Codigo) > 0 Then
                codigo_generico = cboTemporada.Tabla.Rows(0)("abreviado")
            Else
                codigo_generico = ""
            End If
            If Val(Me.cbMarca.EditValue) > 0 Then
                ' Brand and line lookups add the abbreviation of every matching row. Duplicate
                ' keys would therefore lengthen the prefix.
                Dim Mar As DataRow() = TBMarcas.Select("codigo_marca='" & Me.cbMarca.EditValue & "'")
                For i As Integer = 0 To Mar.Length - 1
                    Dim dr As DataRow = Mar(i)
                    codigo_generico += dr("abreviado")
                Next
            End If
            If Val(Me.cbLinea.EditValue) > 0 Then
                Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                For h As Integer = 0 To Lin.Length - 1
                    Dim dr As DataRow = Lin(h)
                    codigo_generico += dr("abreviado")
                Next

            End If
            ' generaHijos removes this trailing "7" again when the purchase type is 916, putting
            ' the sequence in its place.
            If Val(cboTipoCompra.Codigo) = 916 Then
                codigo_generico += "7"
            End If
            txtPadre.EditValue = Trim(codigo_generico)
            txtProducto.EditValue = cbLinea.Text
            Me.generaHijos()
        End If
    End Sub

    Private Sub cbMarca_EditValueChanged(sender As Object, e As EventArgs) Handles cbMarca.EditValueChanged
        generico()
    End Sub
    ''' <summary>
    ''' This rebuilds TBCodigos as every checked color crossed with every checked size, so 2 colors
    ''' and 3 sizes give 6 rows. It exits early with an empty table if no colors are loaded. It
    ''' reads txtPadre, txtSecuencia and txtProducto as they are at call time.
    ''' </summary>
    Public Sub generaHijos()
        TBCodigos.Clear()
        If TBColores.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dr As DataRow
        Dim cl As DataRow()
        Dim tl As DataRow()

        cl = TBColores.Select("ok=True")

        For i As Integer = 0 To cl.Length - 1
            Dim c As DataRow = cl(i)

            ' The checked sizes are selected again for each color, with the same result each time.
            tl = TBTallas.Select("ok=True")

            For j As Integer = 0 To tl.Length - 1

                Dim t As DataRow = tl(j)

                dr = TBCodigos.NewRow
                If Val(cboTipoCompra.Codigo) = 916 Then
                    ' Here the last character of the parent is dropped before the sequence is
                    ' added. For example, "T1MRLN7" with sequence "05" gives "T1MRLN05", and color
                    ' "RJ" with size "M" gives "T1MRLN05RJM".
                    dr("codigo_padre") = txtPadre.EditValue.ToString.Substring(0, txtPadre.EditValue.ToString.Length - 1) & txtSecuencia.EditValue
                    dr("codigo") = txtPadre.EditValue.ToString.Substring(0, txtPadre.EditValue.ToString.Length - 1) & txtSecuencia.EditValue & c("abreviado") & t("abreviado")
                Else

                    ' For other purchase types, the sequence goes straight after the full parent
                    ' code.
                    dr("codigo_padre") = txtPadre.EditValue & txtSecuencia.EditValue
                    dr("codigo") = txtPadre.EditValue & txtSecuencia.EditValue & c("abreviado") & t("abreviado")

                End If
                ' The description joins the product name, the color item and the size item, with
                ' single spaces between them.
                dr("descripcion") = txtProducto.EditValue & " " & c("item") & " " & t("item")
                dr("color") = c("item")
                dr("talla") = t("item")
                dr("iditem_color") = c("iditem")
                dr("iditem_talla") = t("iditem")
                TBCodigos.Rows.Add(dr)

            Next
        Next
        ' AcceptChanges marks the generated rows as unchanged instead of added.
        TBCodigos.AcceptChanges()
        gcHijos.DataSource = TBCodigos
        gvHijos.BestFitColumns()


    End Sub
    ''' <summary>
    ''' This fills BE.Caracteristicas. The season item is always added, even when it is empty. Each
    ''' other single-choice combo is added only when Val of its value is above 0. Then each grid row
    ''' whose item is not one of those selections is added, so a combo pick also found in the grid
    ''' appears once.
    ''' </summary>
    Public Sub caracteristicas()
        Dim listC As New List(Of Producto_BE.CaracteristicasBE)
        Dim c As New Producto_BE.CaracteristicasBE

        c.Iditem = cboTemporada.Codigo
        listC.Add(c)

        If Val(cboTejido.Codigo) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = cboTejido.Codigo
            listC.Add(c)
        End If

        If Val(cboGrupo.Codigo) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = cboGrupo.Codigo
            listC.Add(c)
        End If

        If Val(cboEmpaque.Codigo) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = cboEmpaque.Codigo
            listC.Add(c)
        End If


        If Val(cboHecho.Codigo) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = cboHecho.Codigo
            listC.Add(c)
        End If


        If Val(cboTipoCompra.Codigo) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = cboTipoCompra.Codigo
            listC.Add(c)
        End If

        If Val(cboCaracterísticaTipoProducto.Codigo) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = cboCaracterísticaTipoProducto.Codigo
            listC.Add(c)
        End If


        If Val(Me.cbDepartamento.EditValue) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = Me.cbDepartamento.EditValue
            listC.Add(c)
        End If

        If Val(Me.cbMaterial.EditValue) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = Me.cbMaterial.EditValue
            listC.Add(c)
        End If

        If Val(Me.cbVigencia.EditValue) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = Me.cbVigencia.EditValue
            listC.Add(c)
        End If

        Dim dr As DataRow

        For Each dr In TBCaracteristicas.Rows

            ' A row is skipped if it matches any of the ten selections. A selection left empty
            ' only excludes rows that compare equal to an empty value.
            If dr("iditem") <> cboTemporada.Codigo _
            And dr("iditem") <> cboTejido.Codigo _
            And dr("iditem") <> cboGrupo.Codigo _
            And dr("iditem") <> cboEmpaque.Codigo _
            And dr("iditem") <> cboHecho.Codigo _
            And dr("iditem") <> cboTipoCompra.Codigo _
            And dr("iditem") <> cboCaracterísticaTipoProducto.Codigo _
            And dr("iditem") <> Me.cbDepartamento.EditValue _
            And dr("iditem") <> Me.cbMaterial.EditValue _
            And dr("iditem") <> Me.cbVigencia.EditValue Then
                c = New Producto_BE.CaracteristicasBE
                c.Iditem = dr("iditem")
                listC.Add(c)
            End If
        Next
        ' This replaces any list already set on BE, so it should run after all the selections are
        ' final.
        BE.Caracteristicas = listC
    End Sub

    ''' <summary>
    ''' Clicking either grid rebuilds the children, so changes to the "ok" checks take effect on the
    ''' click.
    ''' </summary>
    Private Sub gcTallas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcTallas.Click
        generaHijos()
    End Sub

    Private Sub gcColores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcColores.Click
        generaHijos()
    End Sub

    ''' <summary>
    ''' Any change to the parent code, including the writes in generico and Cargar_Codigo, rebuilds
    ''' the child rows.
    ''' </summary>
    Private Sub txtPadre_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPadre.EditValueChanged
        generaHijos()
    End Sub

    ''' <summary>
    ''' A new product name updates the child descriptions by rebuilding all child rows.
    ''' </summary>
    Private Sub txtProducto_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProducto.EditValueChanged
        generaHijos()
    End Sub

End Class
