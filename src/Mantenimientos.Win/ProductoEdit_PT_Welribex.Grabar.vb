' Builds and saves a finished product from the edit form, and supplies the helpers the form uses
' while it is being filled in. Grabar runs validar first, copies the form's controls into the
' shared BE entity, and turns the TBCodigos rows into child entries. It then either creates a new
' parent product or adds children to an existing one, depending on whether cboProducto has a code.
' The cascading category, line and sub-line loaders feed the tables that Cargar_Codigo reads to
' propose a parent code. The characteristic handlers maintain TBCaracteristicas and the grids
' bound to it.
Imports System.Linq
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils

Partial Public Class ProductoEdit_PT_Welribex
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Grabar()
        Try
            ' validar returns True when any check failed, so a True result aborts the save before
            ' BE is touched.
            Dim validador = validar()
            If validador Then
                Exit Sub
            End If

            ' BE is a form-level entity, so every field is reassigned here on each save attempt
            ' rather than relying on earlier values.
            BE.IdAuditoria = IdAuditoria

            'Grabamos el Producto
            BE.Codigo_Producto = txtPadre.EditValue
            BE.Producto = txtProducto.EditValue
            BE.Producto2 = txtProducto2.EditValue
            ' An empty selection is stored as "" for the unit and as 0 for the numeric ids, so the
            ' entity never receives a null from these combos.
            If cbUnidadMedida.EditValue = Nothing Then
                BE.Codigo_UniMed = ""
            Else
                BE.Codigo_UniMed = cbUnidadMedida.EditValue
            End If
            If cbCategoria.EditValue = Nothing Then
                BE.Idcategoria = 0
            Else
                BE.Idcategoria = cbCategoria.EditValue
            End If

            If cbLinea.EditValue = Nothing Then
                BE.Idlinea = 0
            Else
                BE.Idlinea = cbLinea.EditValue
            End If
            If cbSubLinea.EditValue = Nothing Then
                BE.Idsublinea = 0
            Else
                BE.Idsublinea = cbSubLinea.EditValue
            End If

            BE.Codigo_Estado = chEstado.EditValue

            If cbMarca.EditValue = Nothing Then
                BE.Codigo_Marca = 0
            Else
                BE.Codigo_Marca = cbMarca.EditValue
            End If
            ' The flags are fixed for this form: the record is always saved as a parent ("S"),
            ' with the other flags "N" and Tipo_Producto 0.
            BE.Flag_Inafecto = "N"
            BE.Flag_Percepcion = "N"

            BE.Flag_planificacion = "N"
            BE.Flag_No_Kardex = "N"
            BE.Flag_Padre = "S"
            BE.Tipo_Producto = 0
            BE.Codigo_Barras = txtCodBarras.EditValue

            Dim listaCompra As New List(Of Producto_BE.CompraBE)
            BECompra = New Producto_BE.CompraBE
            ' A purchase code is attached only when one was typed. Otherwise BECompra is cleared
            ' and BE.Compras keeps whatever it already held.
            If txtCodCompra.EditValue <> "" Then
                BECompra.Codigo_Compra = txtCodCompra.EditValue
                listaCompra.Add(BECompra)
                BE.Compras = listaCompra
            Else
                BECompra = Nothing
            End If
            Dim ListaDePA As New List(Of Producto_BE.HijosBE)
            Dim hijos As Producto_BE.HijosBE
            ' Each row of TBCodigos becomes one child entry carrying its code, description, and
            ' colour and size item ids. With no rows, Hijos is an empty list.
            For Each row As DataRow In TBCodigos.Rows
                hijos = New Producto_BE.HijosBE

                hijos.Codigo_hijo = row("codigo")
                hijos.Descripcion = row("descripcion")
                hijos.Iditem_color = row("iditem_color")
                hijos.Iditem_talla = row("iditem_talla")

                ListaDePA.Add(hijos)
            Next
            BE.Hijos = ListaDePA
            'INIC
            caracteristicas()
            'FIN
            If cboProducto.Codigo = Nothing Then
                ' This is the new-parent path. The typed parent code must not already exist, and
                ' on success its text is kept in Codigo_padre before the form closes.
                If Producto_BL.Contar_Registro(txtPadre.EditValue, 0, 0, 0, 0) > 0 Then
                    AlertControl1.Show(Me, "Error", "El Código de Producto ya existe", "", My.Resources.problema)
                    Exit Sub
                End If
                Dim rpta = Producto_BL.nuevoProductoTerminado(BE)
                If rpta = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Producto: " & txtPadre.EditValue, "Ok", My.Resources.ok)
                    Codigo_padre = txtPadre.Text
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If

            Else

                ' This is the existing-product path. If any single child code already exists, the
                ' whole batch is refused and nothing is saved.
                For Each rowHijo As DataRow In TBCodigos.Rows

                    If Producto_BL.Contar_Registro(rowHijo("codigo"), 0, 0, 0, 0) > 0 Then
                        AlertControl1.Show(Me, "Denegado", "El Código " & rowHijo("codigo") & " ya existe.", "", My.Resources.problema)
                        Exit Sub

                    End If

                Next

                Dim rpta = Producto_BL.nuevoHijoProductoTerminado(BE)
                If rpta = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Producto: " & txtPadre.EditValue, "Ok", My.Resources.ok)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "", My.Resources.problema)
                End If
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Function validar() As Boolean
        ' All checks run, even after one fails, so several alerts can appear and focus ends on the
        ' last failing control. Val turns an empty or non-numeric selection into 0, which counts
        ' as not chosen.
        validar = False
        If Val(cboTemporada.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Temporada.", "", My.Resources.problema)
            cboTemporada.Focus()
            validar = True
        End If

        If Val(cbMarca.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Marca.", "", My.Resources.problema)
            cbMarca.Focus()
            validar = True
        End If

        If Val(cbCategoria.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Categoria.", "", My.Resources.problema)
            cbCategoria.Focus()
            validar = True
        End If
        If Val(cbLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Linea.", "", My.Resources.problema)
            cbLinea.Focus()
            validar = True
        End If
        If Val(cbSubLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Sub Linea.", "", My.Resources.problema)
            cbSubLinea.Focus()
            validar = True
        End If
        If Val(cbUnidadMedida.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una U.M. .", "", My.Resources.problema)
            cbUnidadMedida.Focus()
            validar = True
        End If

        If txtPadre.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "No se a ingresado el código Padre .", "", My.Resources.problema)
            txtPadre.Focus()
            validar = True
        End If
        If txtProducto.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Descripción.", "", My.Resources.problema)
            txtProducto.Focus()
            validar = True
        End If
    End Function
#Region "OtrasCaracteristicas"

    Sub otrasCaracteristicas()
        ' Rebuilds BE.Caracteristicas from scratch, one entry per TBCaracteristicas row, keeping
        ' only the item id.
        Dim listaota As New List(Of Producto_BE.CaracteristicasBE)
        Dim otrCara As Producto_BE.CaracteristicasBE

        For Each rowota As DataRow In TBCaracteristicas.Rows
            otrCara = New Producto_BE.CaracteristicasBE

            otrCara.Iditem = rowota("iditem")

            listaota.Add(otrCara)
        Next
        BE.Caracteristicas = listaota
    End Sub

#End Region

#Region "Combos Anidados"
    Sub Cargar_Linea()
        Try

            ' Both dependent combos are emptied first, so a sub-line from the previous category
            ' cannot survive a category change.
            cbLinea.Properties.DataSource = Nothing
            cbSubLinea.Properties.DataSource = Nothing
            cbLinea.EditValue = Nothing
            cbSubLinea.EditValue = Nothing
            TB_Linea = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
            cbLinea.Properties.DataSource = TB_Linea

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Cargar_SubLinea()
        Try
            cbSubLinea.Properties.DataSource = Nothing
            cbSubLinea.EditValue = Nothing
            ' Sub-lines depend on both the category and the line.
            TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
            cbSubLinea.Properties.DataSource = TB_SubLinea
            ' When the chosen line has no sub-lines, the code is generated immediately, because no
            ' sub-line selection will follow to trigger it.
            If TB_SubLinea.Rows.Count = 0 And TB_Linea.Rows.Count <> 0 Then
                Cargar_Codigo()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "Codigo_Articulo"


    Sub Cargar_Codigo()
        Try
            ' A code is proposed only when no existing record is being edited (_Id_Registro is
            ' empty). The field is blanked first, so a failure below leaves it empty.
            If _Id_Registro = "" Then
                txtPadre.EditValue = ""
                Secuencia_Producto = 0
                ' For credentials 15, 14 and 140, the code is the category, line and sub-line
                ' abbreviations followed by a four-digit sequence. The filter reads them back at
                ' positions 1-2, 3-5 and 6-8. For example, "AB", "CDE", "FGH" with sequence 7 give
                ' "ABCDEFGH0007". If any Select finds no row, indexing (0) throws and the catch
                ' shows the support alert.
                If General.CredencialSistema = 15 Or (General.CredencialSistema = 14 Or General.CredencialSistema = 140) Then
                    Dim dr_Categoria = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim dr_Linea = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")
                    Dim dr_SubLinea = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'")
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & dr_Categoria(0).Item("abreviado") & "' AND SUBSTRING(codigo_producto,3,3)='" & dr_Linea(0).Item("abreviado") & "' AND SUBSTRING(codigo_producto,6,3)='" & dr_SubLinea(0).Item("abreviado") & "'")
                    txtPadre.EditValue = dr_Categoria(0).Item("abreviado") & dr_Linea(0).Item("abreviado") & dr_SubLinea(0).Item("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = 38 Then
                    Dim dr_Categoria = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim dr_Linea = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")
                    Dim dr_SubLinea = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'")
                    ' This filter assumes the category and line abbreviations together take three
                    ' characters and the sub-line takes two (positions 4-5). The code itself still
                    ' concatenates all three abbreviations.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & dr_Categoria(0).Item("abreviado") & dr_Linea(0).Item("abreviado") & "' AND SUBSTRING(codigo_producto,4,2)='" & dr_SubLinea(0).Item("abreviado") & "'")
                    txtPadre.EditValue = dr_Categoria(0).Item("abreviado") & dr_Linea(0).Item("abreviado") & dr_SubLinea(0).Item("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = 130 Then
                    Dim dr_Categoria = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim dr_Linea = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")
                    ' Credential 130 uses no sub-line, and its sequence is padded to five digits:
                    ' sequence 42 becomes "00042" after the three-character prefix.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & dr_Categoria(0).Item("abreviado") & dr_Linea(0).Item("abreviado") & "'")
                    txtPadre.EditValue = dr_Categoria(0).Item("abreviado") & dr_Linea(0).Item("abreviado") & Secuencia_Producto.ToString("00000")
                ElseIf General.CredencialSistema = 135 Then

                Else
                    ' For other credentials, the selected combo values themselves are used as the
                    ' code segments instead of looked-up abbreviations.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & cbCategoria.EditValue & "' AND SUBSTRING(codigo_producto,3,3)='" & cbLinea.EditValue & "' AND SUBSTRING(codigo_producto,6,3)='" & cbSubLinea.EditValue & "'")
                    txtPadre.EditValue = cbCategoria.EditValue & cbLinea.EditValue & cbSubLinea.EditValue & Secuencia_Producto.ToString("0000")
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

    'INIC
#Region "Caracteristicas"
    Private Sub btnAgregarCaracteristica_Click(sender As Object, e As EventArgs) Handles btnAgregarCaracteristica.Click
        Try
            ' The item and its characteristic are read from the first row of each picker's Tabla,
            ' so the pickers must hold the current selection there. No duplicate check is made, so
            ' the same item can be added twice.
            If Val(cboItemsCaracteristicas.Codigo) <> 0 Then
                Dim row = TBCaracteristicas.NewRow
                row.Item("iditem") = cboItemsCaracteristicas.Tabla.Rows(0)("iditem")
                row.Item("item") = cboItemsCaracteristicas.Tabla.Rows(0)("item")
                row.Item("caracteristica") = cboCaracteristicas.Tabla.Rows(0)("caracteristica")
                TBCaracteristicas.Rows.Add(row)


                ' The grid is rebound to the same table and both pickers are cleared, leaving the
                ' form ready for the next characteristic.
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
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboCaracteristicas_Actualizado(Valor As String) Handles cboCaracteristicas.Actualizado
        If Val(cboCaracteristicas.Codigo) <> 0 Then
            ' The item picker is narrowed to the chosen characteristic. A zero or empty code
            ' leaves the previous filter in place.
            cboItemsCaracteristicas.Filtro = "a.idcaracteristica=" & cboCaracteristicas.Codigo
        End If

    End Sub

    Private Sub btnEliminaCaracteristica_Click(sender As Object, e As EventArgs) Handles btnEliminaCaracteristica.Click
        If GridView1.GetFocusedRowCellValue("iditem") <> 0 Then
            Dim filaItem As DataRow
            ' Matching rows are collected with Select before removal, so deleting them does not
            ' disturb the loop. Every row with the focused iditem is removed, including
            ' duplicates.
            Dim filasItem() As DataRow = TBCaracteristicas.Select("iditem=" & GridView1.GetFocusedRowCellValue("iditem"))

            For counter As Integer = 0 To filasItem.Length - 1
                filaItem = filasItem(counter)
                TBCaracteristicas.Rows.Remove(filaItem)
            Next
            GridView1.RefreshData()
        End If
    End Sub

#End Region


    Private Sub cboColores_Actualizado(Valor As String) Handles cboColores.Actualizado
        If Val(cboColores.Codigo) > 0 Then

            ' Loads the items of the chosen colour characteristic into the colour grid.
            ' Non-positive codes leave the grid unchanged.
            TBColores = BLCaracteristicas.traerItemsPorCaracteristica(CInt(cboColores.Codigo))
            gcColores.DataSource = TBColores
            gvColores.BestFitColumns()

        End If
    End Sub


End Class
