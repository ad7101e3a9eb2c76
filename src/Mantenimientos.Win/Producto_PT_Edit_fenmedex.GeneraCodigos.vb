' Builds product codes for a finished-goods edit screen: the parent code, either from season,
' brand and line abbreviations (generico) or from category, line and sub-line plus a sequence
' (Cargar_Codigo), and one child code per ticked colour and size (generaHijos). The colour and
' size grids are filled from the characteristic picked in their finders. Ticking a row, or any
' change to txtPadre or txtProducto, rebuilds TBCodigos and its grid, so writes by generico and
' Cargar_Codigo regenerate the children by themselves. caracteristicas collects the chosen items
' into BE.Caracteristicas.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Mantenimientos
Imports Notificaciones
Imports RabbitMQ.Client
Imports Reportes
Imports System.Data
Imports System.Data.SqlClient
Imports System.Messaging
Imports System.Net.Mail
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports Utils
' Methods this screen calls.
Partial Public Class Producto_PT_Edit_fenmedex

    ''' <summary>
    ''' Works only when no existing product is chosen. The parent code joins the abbreviation in the
    ''' first row of the season finder's table, then those of the matching brand rows and line rows.
    ''' Example: "V", "NK" and "POL" give "VNKPOL".
    ''' </summary>
    Public Sub generico()

        ' A string compared with Nothing is also equal when empty, so an empty code counts as none
        ' chosen.
        If cboProducto.Codigo = Nothing Then
            If Val(cboTemporada.Codigo) > 0 Then
                codigo_generico = cboTemporada.Tabla.Rows(0)("abreviado")
            Else
                codigo_generico = ""
            End If
            ' A brand or line that matches no row adds nothing to the code.
            If Val(Me.cbMarca.EditValue) > 0 Then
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
            ' Writing txtPadre and txtProducto already fires Hijos_Cambian; the explicit
            ' generaHijos call below rebuilds the list once more with both values set.
            txtPadre.EditValue = Trim(codigo_generico)
            txtProducto.EditValue = cbLinea.Text
            Me.generaHijos()
        End If
    End Sub

    ''' <summary>
    ''' Only for a new record; the result goes into txtPadre, so the child codes follow it.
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
                    ' Prefix positions 1–2, 3–5 and 6–8 expect abbreviations of 2, 3 and 3
                    ' characters; a missing row makes index 0 throw, shown as an alert.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Cat(0)("abreviado") & "' AND SUBSTRING(codigo_producto,3,3)='" & Lin(0)("abreviado") & "' AND SUBSTRING(codigo_producto,6,3)='" & Sub_(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Sub_(0)("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = General.eCredencial.AzUrDeNiL Then
                    Dim Cat As DataRow() = TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    Dim Sub_ As DataRow() = TB_SubLinea.Select("idsublinea='" & Me.cbSubLinea.EditValue & "'")
                    ' Category plus line fill the first three characters, the sub-line characters
                    ' 4–5.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Cat(0)("abreviado") & Lin(0)("abreviado") & "' AND SUBSTRING(codigo_producto,4,2)='" & Sub_(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Sub_(0)("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = General.eCredencial.MiningHardware Then
                    Dim Cat As DataRow() = TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    ' Category and line only, with a five-digit sequence.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Cat(0)("abreviado") & Lin(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Secuencia_Producto.ToString("00000")
                ElseIf General.CredencialSistema = General.eCredencial.LegacyDJ Then
                Else
                    ' Uses the raw combo values in place of abbreviations, with the same 2/3/3
                    ' positions. The branch just above sets nothing, leaving txtPadre empty and
                    ' the sequence 0.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Me.cbCategoria.EditValue & "' AND SUBSTRING(codigo_producto,3,3)='" & Me.cbLinea.EditValue & "' AND SUBSTRING(codigo_producto,6,3)='" & Me.cbSubLinea.EditValue & "'")
                    txtPadre.EditValue = Me.cbCategoria.EditValue & Me.cbLinea.EditValue & Me.cbSubLinea.EditValue & Secuencia_Producto.ToString("0000")
                End If
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The season item is always added first, even when empty; the other combos are added only when
    ''' their code is above 0.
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

        ' The Grupo box (COORDINADO) that validar requires.
        If Val(cboCoordinado.Codigo) > 0 Then
            c = New Producto_BE.CaracteristicasBE
            c.Iditem = cboCoordinado.Codigo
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








        Dim dr As DataRow

        For Each dr In TBCaracteristicas.Rows

            ' Grid rows equal to the season, tejido, grupo, empaque or hecho code are skipped so
            ' those items are not listed twice. Example: rows 5 and 8 with tejido 8 add only 5.
            If dr("iditem") <> cboTemporada.Codigo _
            And dr("iditem") <> cboTejido.Codigo _
            And dr("iditem") <> cboGrupo.Codigo _
            And dr("iditem") <> cboEmpaque.Codigo _
            And dr("iditem") <> cboHecho.Codigo Then
                c = New Producto_BE.CaracteristicasBE
                c.Iditem = dr("iditem")
                listC.Add(c)
            End If
        Next
        BE.Caracteristicas = listC
    End Sub

    ''' <summary>
    ''' Produces one child per ticked colour × ticked size: two colours and three sizes give six
    ''' rows. Each code is txtPadre plus the colour and size abbreviations, e.g. "VNKPOL" + "RO" +
    ''' "M" gives "VNKPOLROM".
    ''' </summary>
    Public Sub generaHijos()
        TBCodigos.Clear()
        ' TBCodigos is cleared first, so no colours (or no sizes yet: a colour ticked first) means an empty child list.
        If TBColores.Rows.Count = 0 OrElse TBTallas.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dr As DataRow
        Dim cl As DataRow()
        Dim tl As DataRow()

        ' Only ticked rows count, so with none ticked the list stays empty.
        cl = TBColores.Select("ok=True")

        For i As Integer = 0 To cl.Length - 1
            Dim c As DataRow = cl(i)

            tl = TBTallas.Select("ok=True")

            For j As Integer = 0 To tl.Length - 1

                Dim t As DataRow = tl(j)

                dr = TBCodigos.NewRow

                    dr("codigo_padre") = txtPadre.EditValue
                    dr("codigo") = txtPadre.EditValue & c("abreviado") & t("abreviado")

                dr("descripcion") = txtProducto.EditValue & " " & c("item") & " " & t("item")
                dr("color") = c("item")
                dr("talla") = t("item")
                dr("iditem_color") = c("iditem")
                dr("iditem_talla") = t("iditem")
                TBCodigos.Rows.Add(dr)

            Next
        Next
        ' Marks the rebuilt rows as unchanged, so they carry no pending Added state.
        TBCodigos.AcceptChanges()
        gcHijos.DataSource = TBCodigos
        gvHijos.BestFitColumns()


    End Sub

    ' The colours and sizes of the characteristic picked, unticked, in their grids; the children follow their ticks.
    Private Sub cboColores_Actualizado(ByVal Valor As String) Handles cboColores.Actualizado
        TBColores = Items(cboColores, TBColores, gvColores)
    End Sub

    Private Sub cboTallas_Actualizado(ByVal Valor As String) Handles cboTallas.Actualizado
        TBTallas = Items(cboTallas, TBTallas, gvTallas)
    End Sub

    ''' <summary>The items of the finder's characteristic, shown in the view; the table as it was when the finder holds none.</summary>
    Private Function Items(ByVal Buscador As UC_Buscador_Nuevo, ByVal Tabla As DataTable, ByVal Vista As GridView) As DataTable
        ' A finder with no code leaves the table and grid as they were.
        If Val(Buscador.Codigo) <= 0 Then Return Tabla
        Tabla = BLCaracteristicas.traerItemsPorCaracteristica(CInt(Buscador.Codigo))
        Vista.GridControl.DataSource = Tabla
        Vista.BestFitColumns()
        Return Tabla
    End Function

    ' A tick is posted to its row at once, so that generaHijos' Select sees it.
    Private Sub Tick_Cambia(ByVal sender As Object, ByVal e As CellValueChangedEventArgs) Handles gvColores.CellValueChanged, gvTallas.CellValueChanged
        ' Commits the pending edit so the new tick is in the row before generaHijos selects on
        ' "ok"; a handle with no data row is skipped.
        CType(sender, GridView).GetDataRow(e.RowHandle)?.EndEdit()
        generaHijos()
    End Sub

    ''' <summary>
    ''' Child codes and descriptions depend on both the parent code and the product text.
    ''' </summary>
    Private Sub Hijos_Cambian(ByVal sender As Object, ByVal e As EventArgs) Handles txtPadre.EditValueChanged, txtProducto.EditValueChanged
        generaHijos()
    End Sub

End Class
