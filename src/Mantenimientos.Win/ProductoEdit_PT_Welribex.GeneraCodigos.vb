' Builds the variant codes for a finished product on this form. generico assembles a parent code
' from the abbreviations of the selected line, season, design code and brand. generaHijos then
' expands that code into one child row for each checked color and size pair, and shows the rows in
' gvHijos. Choosing an existing product instead reloads its fields into the form, and generico
' then leaves the parent code alone. caracteristicas gathers the chosen characteristic item ids
' into BE.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports System.Drawing.Imaging
Imports SPM.Mantenedor
Imports SPM.Seguridad
Imports Utilitarios
Imports SPM
Imports Utilitarios.ControlesUsuario


Partial Public Class ProductoEdit_PT_Welribex
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Variables"

#End Region

#Region "Eventos"

    Private Sub cboTallas_Actualizado(ByVal Valor As String) Handles cboTallas.Actualizado
        ' Val turns an empty or non-numeric code into 0, so the size list is only reloaded for a
        ' real selection. The child codes are rebuilt on the next grid click.
        If Val(cboTallas.Codigo) > 0 Then
            TBTallas = BLCaracteristicas.traerItemsPorCaracteristica(CInt(cboTallas.Codigo))
            gcTallas.DataSource = TBTallas
            gvTallas.BestFitColumns()
        End If
    End Sub
    Private Sub cboTemporada_Actualizado(ByVal Valor As String) Handles cboTemporada.Actualizado
        generico()
    End Sub

    Sub generico()
        ' Only composes a code while no existing product is selected. A loaded product keeps its
        ' own code as the parent.
        If cboProducto.Codigo = Nothing Then
            codigo_generico = ""
            If Val(cbLinea.EditValue) > 0 Then
                For Each Fila As DataRow In TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")
                    ' The line abbreviation is assigned rather than appended, so it always starts
                    ' the code. The order is line, season, design code, then brand.
                    codigo_generico = Fila("abreviado")
                Next
            End If

            ' The season abbreviation comes from the first row of the combo's table.
            If Val(cboTemporada.Codigo) > 0 Then codigo_generico += cboTemporada.Tabla.Rows(0).Item("abreviado")
            If txtCodDiseno.EditValue <> Nothing Then codigo_generico += txtCodDiseno.EditValue
            If Val(cbMarca.EditValue) > 0 Then
                For Each Fila As DataRow In TBMarcas.Select("codigo_marca='" & cbMarca.EditValue & "'")
                    codigo_generico += Fila("abreviado")
                Next
            End If
            ' Setting txtPadre and txtProducto raises their EditValueChanged handlers, which run
            ' generaHijos before this explicit call does.
            txtPadre.EditValue = codigo_generico
            txtProducto.EditValue = cbLinea.Text
            generaHijos()
        End If
    End Sub


    Private Sub cbMarca_EditValueChanged(sender As Object, e As EventArgs) Handles cbMarca.EditValueChanged
        generico()
    End Sub
    Sub generaHijos()
        ' Clearing first means an empty color table leaves the child grid empty.
        TBCodigos.Clear()
        If TBColores.Rows.Count = 0 Then Exit Sub
        ' Builds the cross product of checked colors and checked sizes. For example, 2 colors
        ' times 3 sizes gives 6 rows, and with no size checked no rows are made.
        For Each Fila As DataRow In TBColores.Select("ok=True")
            For Each FilaT As DataRow In TBTallas.Select("ok=True")
                Dim NewFila As DataRow = TBCodigos.NewRow
                NewFila("codigo_padre") = txtPadre.EditValue
                ' The child code is the parent code, then the color abbreviation, then the size
                ' abbreviation. For example, "AB" with "RJ" and "M" gives "ABRJM".
                NewFila("codigo") = txtPadre.EditValue & Fila("abreviado") & FilaT("abreviado")
                NewFila("descripcion") = txtProducto.EditValue & " " & Fila("item") & " " & FilaT("item")

                NewFila("color") = Fila("item")
                NewFila("talla") = FilaT("item")
                NewFila("iditem_color") = Fila("iditem")
                NewFila("iditem_talla") = FilaT("iditem")
                TBCodigos.Rows.Add(NewFila)
            Next
        Next
        ' Marks the generated rows as unchanged, so they do not show up as pending additions.
        TBCodigos.AcceptChanges()
        gcHijos.DataSource = TBCodigos
        gvHijos.BestFitColumns()
    End Sub

    Sub caracteristicas()
        Dim Caracteristicas As New List(Of Producto_BE.CaracteristicasBE)
        Dim nbe As New Producto_BE.CaracteristicasBE
        ' The season item is added without a check, while tejido and hecho are added only when
        ' their codes are positive.
        nbe.Iditem = cboTemporada.Codigo
        Caracteristicas.Add(nbe)
        If Val(cboTejido.Codigo) > 0 Then
            nbe = New Producto_BE.CaracteristicasBE
            nbe.Iditem = cboTejido.Codigo
            Caracteristicas.Add(nbe)
        End If
        If Val(cboHecho.Codigo) > 0 Then
            nbe = New Producto_BE.CaracteristicasBE
            nbe.Iditem = cboHecho.Codigo
            Caracteristicas.Add(nbe)
        End If

        ' Every row of TBCaracteristicas is added after the three combo items.
        For Each fila As DataRow In TBCaracteristicas.Rows
            nbe = New Producto_BE.CaracteristicasBE
            nbe.Iditem = fila("iditem")
            Caracteristicas.Add(nbe)
        Next
        BE.Caracteristicas = Caracteristicas
    End Sub

    Private Sub gcTallas_Click(sender As Object, e As EventArgs) Handles gcTallas.Click
        generaHijos()

    End Sub

    Private Sub gcColores_Click(sender As Object, e As EventArgs) Handles gcColores.Click
        generaHijos()

    End Sub

    Private Sub txtPadre_EditValueChanged(sender As Object, e As EventArgs) Handles txtPadre.EditValueChanged
        generaHijos()
    End Sub

    Private Sub txtProducto_EditValueChanged(sender As Object, e As EventArgs) Handles txtProducto.EditValueChanged
        generaHijos()
    End Sub


    Private Sub cboProducto_Actualizado(ByVal Valor As String) Handles cboProducto.Actualizado
        If cboProducto.Codigo <> "" Then
            Dim BE As Producto_BE = Producto_BL.Obtener(cboProducto.Codigo)
            txtPadre.EditValue = cboProducto.Codigo
            ' Setting cbMarca raises generico, but because cboProducto.Codigo is already set, it
            ' does not overwrite txtPadre.
            cbCategoria.EditValue = BE.Idcategoria
            cbLinea.EditValue = BE.Idlinea
            cbSubLinea.EditValue = BE.Idsublinea
            cboProveedor.Codigo = BE.Idpersona
            txtProducto.EditValue = BE.Producto
            txtCodBarras.EditValue = BE.Codigo_Barras
            txtProducto2.EditValue = BE.Producto2
            cbUnidadMedida.EditValue = BE.Codigo_UniMed
            cbMarca.EditValue = BE.Codigo_Marca

            Dim beficha As New Producto_BE.FichaTecnicaBE
            beficha = Producto_BL.traerFichaTecnicaTelas(cboProducto.Codigo)

            Dim TB_Ficha As New DataTable
            TB_Ficha = Producto_BL.traerCaracteristiasPorProducto(cboProducto.Codigo)
            ' If several rows share an identificador, the last matching row wins.
            For Each fila As DataRow In TB_Ficha.Select("identificador='TEMPORADAS'")
                cboTemporada.Codigo = fila.Item("iditem")
            Next

            For Each fila As DataRow In TB_Ficha.Select("identificador='TEJIDO PT'")
                cboTejido.Codigo = fila.Item("iditem")
            Next

            For Each fila As DataRow In TB_Ficha.Select("identificador='HECHO EN'")
                cboHecho.Codigo = fila.Item("iditem")
            Next
        End If

    End Sub


#End Region
End Class
