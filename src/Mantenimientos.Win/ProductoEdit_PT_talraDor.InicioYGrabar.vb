' Loads and saves a finished product with its child codes, characteristics and recipe on a
' DevExpress form. Inicio defines the TBCodigos columns and fills the combos. When editing or
' cloning, it also copies an existing product into the controls. Grabar later reads those controls
' and tables back into the shared BE entity, calling caracteristicas and recetaDetalle to fill
' BE's lists before saving. Cargar_SubLinea reads the TB_Linea that Cargar_Linea fills, and
' Cargar_Codigo combines TB_Categoria from Inicio with TB_Linea and TB_SubLinea to build the
' product code and Secuencia_Producto. Each Sub with a Try block shows exceptions through
' AlertControl1 instead of rethrowing.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ProductoEdit_PT_talraDor
    Inherits XtraForm

    ''' <summary>
    ''' Must run before Grabar, because it defines the TBCodigos columns Grabar reads and loads
    ''' TBCaracteristicas and TBReceta. Adding the columns is unguarded, so a second call throws on
    ''' the duplicate column name and lands in the Catch.
    ''' </summary>
    Public Sub Inicio()
        Try
            TBCodigos.Columns.Add("codigo_padre", GetType(String))
            TBCodigos.Columns.Add("codigo", GetType(String))
            TBCodigos.Columns.Add("descripcion", GetType(String))
            TBCodigos.Columns.Add("color", GetType(String))
            TBCodigos.Columns.Add("talla", GetType(String))
            TBCodigos.Columns.Add("iditem_color", GetType(Integer))
            TBCodigos.Columns.Add("iditem_talla", GetType(Integer))
            TBCodigos.AcceptChanges()
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB()
            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto("")
            cbCategoria.Properties.DataSource = TB_Categoria
            cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            ' TBReceta is bound here first and replaced below when an existing product is being
            ' edited.
            TBReceta = Producto_BL.traerReceta("")
            gcReceta.DataSource = TBReceta
            cbUnidad.DataSource = Unidad_Medida_BL.ListaCB()

            ' Edit mode: a non-empty _Id_Registro loads the stored product into BE and keeps its
            ' IdAuditoria, which Grabar writes back.
            If _Id_Registro <> "" Then
                BE = Producto_BL.Obtener(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                txtCodigo.EditValue = BE.Codigo_Producto
                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado
                chInafecto.EditValue = BE.Flag_Inafecto
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex
                cbTipoProducto.EditValue = BE.Tipo_Producto
                cbMarca.EditValue = BE.Codigo_Marca
                txtCodBarras.EditValue = BE.Codigo_Barras
                txtProducto2.EditValue = BE.Producto2
                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                txtCodCompra.EditValue = BECompra.Codigo_Compra
                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
                ' Rebinding the grid to the product's own recipe table replaces the table bound
                ' above.
                TBReceta = Producto_BL.traerReceta(Id_Registro)
                gcReceta.DataSource = TBReceta

            End If

            ' Clone mode copies descriptive fields but not the code, brand, barcode or purchase
            ' code, and zeroes IdAuditoria. It runs after the edit block, so if both ids are set
            ' the cloned product replaces BE.
            If Idclonar <> "" Then
                BE = Producto_BL.Obtener(Idclonar)
                IdAuditoria = 0
                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado
                chInafecto.EditValue = BE.Flag_Inafecto
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex
                cbTipoProducto.EditValue = BE.Tipo_Producto
                txtProducto2.EditValue = BE.Producto2
                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
            End If


        Catch ex As Exception
            ' A failure here leaves the form partly filled; only ex.Message reaches the user.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds BE from the controls, validates, then saves either a new parent product or new
    ''' children under an existing one, closing the form only on success.
    ''' </summary>
    Public Sub Grabar()
        Try
            BE.IdAuditoria = IdAuditoria
            ' The saved code comes from txtGenerico, not from the txtCodigo that Cargar_Codigo
            ' fills.
            BE.Codigo_Producto = txtGenerico.EditValue
            BE.Producto = txtProducto.EditValue
            BE.Producto2 = txtProducto2.EditValue
            ' An unset combo maps to "" for the unit and to 0 for the category, line and subline
            ' ids.
            If cbUnidadMedida.EditValue = Nothing Then BE.Codigo_UniMed = "" Else BE.Codigo_UniMed = cbUnidadMedida.EditValue
            If cbCategoria.EditValue = Nothing Then BE.Idcategoria = 0 Else BE.Idcategoria = cbCategoria.EditValue
            If cbLinea.EditValue = Nothing Then BE.Idlinea = 0 Else BE.Idlinea = cbLinea.EditValue
            If cbSubLinea.EditValue = Nothing Then BE.Idsublinea = 0 Else BE.Idsublinea = cbSubLinea.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            ' Codigo_Padre and Flag_Padre are always S, and the four flags below are always N,
            ' whatever chInafecto, chPercepcion, chkPlanificacion and chNoKardex show.
            BE.Codigo_Padre = "S"
            BE.Codigo_Marca = cbMarca.EditValue
            BE.Flag_Inafecto = "N"
            BE.Flag_Percepcion = "N"
            BE.Flag_planificacion = "N"
            BE.Flag_No_Kardex = "N"
            BE.Flag_Padre = "S"
            ' Holds the value last set by Cargar_Codigo, or 0 when that method set none.
            BE.Secuencia_Producto = Secuencia_Producto
            BE.Tipo_Producto = cbTipoProducto.EditValue

            Dim lista As New List(Of Producto_BE.HijosBE)
            ' Each TBCodigos row becomes one child; a DBNull in any of the four columns fails the
            ' conversion and is reported by the Catch.
            For Each FilaCat As DataRow In TBCodigos.Rows
                Dim BEM As New Producto_BE.HijosBE

                BEM.Codigo_hijo = FilaCat("codigo")
                BEM.Descripcion = FilaCat("descripcion")
                BEM.Iditem_color = FilaCat("iditem_color")
                BEM.Iditem_talla = FilaCat("iditem_talla")
                lista.Add(BEM)
            Next
            BE.Hijos = lista

            ' caracteristicas returns True when a required field is missing and has already shown
            ' the alert, so saving stops before any database check.
            If caracteristicas() Then
                Exit Sub
            End If
            recetaDetalle()

            ' No parent picked in cboProducto means a new parent product; otherwise BE's children
            ' are added under the chosen one.
            If cboProducto.Codigo = Nothing Then


                ' Contar_Registro counting the code at least once blocks the save.
                If Producto_BL.Contar_Registro(txtGenerico.EditValue, Nothing, Nothing, Nothing, Nothing) > 0 Then
                    AlertControl1.Show(Me, "Error", "El Código de Producto ya existe", "", My.Resources.problema)
                    Exit Sub
                End If

                If Producto_BL.nuevoProductoTerminado(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Producto: " & txtGenerico.EditValue, "Ok", My.Resources.ok)
                    ' Codigo_padre keeps the saved code after the form closes.
                    Codigo_padre = txtGenerico.Text
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If

            Else

                ' Every child code is checked before anything is written, so one existing code
                ' blocks the whole batch: for A1 and A2 with A2 already present, neither is saved.
                For Each filac As DataRow In TBCodigos.Rows

                    If Producto_BL.Contar_Registro(filac("codigo"), Nothing, Nothing, Nothing, Nothing) > 0 Then
                        AlertControl1.Show(Me, "Denegado", "El Código " & filac("codigo") & " ya existe.", "", My.Resources.problema)
                        Exit Sub
                    End If
                Next

                If Producto_BL.nuevoHijoProductoTerminado(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Producto: " & txtGenerico.EditValue, "Ok", My.Resources.ok)

                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "", My.Resources.problema)
                End If

            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Both checks always run, so a missing temporada and tela give two alerts and True.
    ''' BE.Caracteristicas is assigned even then. The list holds the temporada item, then the tela
    ''' item, then one item per TBCaracteristicas row.
    ''' </summary>
    Public Function caracteristicas() As Boolean
        Dim lisCaracteristica As List(Of Producto_BE.CaracteristicasBE)
        lisCaracteristica = New List(Of Producto_BE.CaracteristicasBE)
        Dim error1 As Boolean = False
        ' Val turns empty or non-numeric codes into 0, so "" and "abc" are rejected while "12"
        ' passes.
        If Val(cboTemporada.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Temporada.", "", My.Resources.problema)
            cboTemporada.Focus()
            error1 = True
        Else
            Dim mov As New Producto_BE.CaracteristicasBE()
            mov.Iditem = cboTemporada.Codigo
            lisCaracteristica.Add(mov)
        End If


        If cboTipoTela.Codigo <> Nothing Then
            Dim mov As New Producto_BE.CaracteristicasBE()
            mov.Iditem = cboTipoTela.Codigo
            lisCaracteristica.Add(mov)

        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un tipo de Tela.", "", My.Resources.problema)
            cboTipoTela.Focus()
            error1 = True


        End If

        ' These rows are added without checking for repeats of the two items above.
        For Each FilaCat As DataRow In TBCaracteristicas.Rows
            Dim mov As New Producto_BE.CaracteristicasBE()
            mov.Iditem = FilaCat("iditem")
            lisCaracteristica.Add(mov)
        Next

        BE.Caracteristicas = lisCaracteristica
        Return error1
    End Function


    ''' <summary>
    ''' Copies every TBReceta row into a new BE.Receta list; a DBNull in any of the three columns
    ''' throws to the caller's Catch.
    ''' </summary>
    Public Sub recetaDetalle()
        Dim mot As List(Of Producto_BE.RecetaBE)
        mot = New List(Of Producto_BE.RecetaBE)
        For Each FilaM As DataRow In TBReceta.Rows
            Dim Mo As New Producto_BE.RecetaBE()
            Mo.codigo_producto = FilaM("codigo_producto")
            Mo.cantidad = FilaM("cantidad")
            Mo.codigo_unimed = FilaM("codigo_unimed")

            mot.Add(Mo)
        Next
        BE.Receta = mot
    End Sub

    ''' <summary>
    ''' Line and subline are both cleared first because sublines depend on the line; the subline
    ''' list stays empty until Cargar_SubLinea runs.
    ''' </summary>
    Sub Cargar_Linea()
        Try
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
            TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
            cbSubLinea.Properties.DataSource = TB_SubLinea
            ' When the chosen line has no sublines, the code is generated right away. And
            ' evaluates both counts, so TB_Linea must already be loaded.
            If TB_SubLinea.Rows.Count = 0 And TB_Linea.Rows.Count <> 0 Then

                Cargar_Codigo()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Works only for a new product; editing leaves the stored code and sequence untouched.
    ''' Obtener_Codigo_Top receives a SQL filter on positions of codigo_producto, where SUBSTRING
    ''' counts from 1, and returns the sequence used in the new code.
    ''' </summary>
    Sub Cargar_Codigo()
        Try

            If _Id_Registro = "" Then
                txtCodigo.EditValue = ""
                Secuencia_Producto = 0

                ' This branch runs for Textil, TextilDemo and credential 140. Codes here are a
                ' 2-character category, 3-character line and 3-character subline abbreviation
                ' plus a 4-digit sequence, e.g. "AB" + "CDE" + "FGH" + 7 gives "ABCDEFGH0007".
                If General.CredencialSistema = General.eCredencial.Textil Or General.CredencialSistema = General.eCredencial.TextilDemo Or General.CredencialSistema = 140 Then

                    ' Category ids are compared unquoted, while line and subline ids are quoted. A
                    ' selection with no matching row makes the (0) index throw, and the Catch
                    ' reports it.
                    Dim rowCat() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim rowLin() As DataRow = TB_Linea.Select("idlinea=" & "'" & cbLinea.EditValue & "'")
                    Dim rowSublin() As DataRow = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'")

                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & rowCat(0).Item("abreviado") & "' AND SUBSTRING(codigo_producto,3,3)='" & rowLin(0).Item("abreviado") & "' AND SUBSTRING(codigo_producto,6,3)='" & rowSublin(0).Item("abreviado") & "'")

                    txtCodigo.EditValue = rowCat(0).Item("abreviado") & rowLin(0).Item("abreviado") & rowSublin(0).Item("abreviado") & Secuencia_Producto.ToString("0000")
                Else

                    If General.CredencialSistema = General.eCredencial.talraDor Then


                        Dim rowCat() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                        Dim rowLin() As DataRow = TB_Linea.Select("idlinea=" & "'" & cbLinea.EditValue & "'")
                        Dim rowSublin() As DataRow = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'")

                        ' The filter matches the category and line abbreviations together in
                        ' positions 1 to 3 and the subline abbreviation in positions 4 to 5; a
                        ' sequence of 7 makes the code end in 0007.
                        Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & rowCat(0).Item("abreviado") & rowLin(0).Item("abreviado") & "' AND SUBSTRING(codigo_producto,4,2)='" & rowSublin(0).Item("abreviado") & "'")

                        txtCodigo.EditValue = rowCat(0).Item("abreviado") & rowLin(0).Item("abreviado") & rowSublin(0).Item("abreviado") & Secuencia_Producto.ToString("0000")

                    Else

                        If General.CredencialSistema = 130 Then

                            Dim rowCat() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                            Dim rowLin() As DataRow = TB_Linea.Select("idlinea=" & "'" & cbLinea.EditValue & "'")

                            ' Only category and line are used, with a five-digit sequence, so 42
                            ' formats as 00042.
                            Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & rowCat(0).Item("abreviado") & rowLin(0).Item("abreviado") & "'")

                            txtCodigo.EditValue = rowCat(0).Item("abreviado") & rowLin(0).Item("abreviado") & Secuencia_Producto.ToString("00000")

                        Else

                            ' Credential 135 generates nothing, so txtCodigo stays empty and the
                            ' sequence stays 0.
                            If General.CredencialSistema = 135 Then
                            Else

                                ' Other credentials set only the sequence and leave txtCodigo
                                ' empty. The filter wants T first when the idempresa setting is 1
                                ' and P otherwise, then the category value, then the line's
                                ' abbreviated column in positions 3 to 5.
                                Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("substring(codigo_producto,1,1)='" & IIf(Configuration.ConfigurationManager.AppSettings("idempresa") = 1, "T", "P") & "' and SUBSTRING(codigo_producto,2,1)='" & cbCategoria.EditValue & "' AND SUBSTRING(codigo_producto,3,3)='" & cbLinea.GetColumnValue("abreviado") & "'")
                            End If

                        End If

                    End If

                End If
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
