' Collects the fabric edit screen's inputs into the shared BE entity and saves it, either as a new
' parent fabric or as new child codes under a product already chosen in cboProducto. Grabar fills
' BE, lets caracteristicas add the characteristic items (which can cancel the save), rejects codes
' Contar_Registro already counts, then calls nuevaTela or nuevoHijoTelas. Cargar_Linea and
' Cargar_SubLinea rebuild the category, line and sub-line cascade and keep TB_Linea and
' TB_SubLinea, which Cargar_Codigo reads to build the next product code. Grabar and the three
' loaders show any exception through AlertControl1 instead of raising it.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Producto_BE
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessLogic.Producto_BL
' Methods this screen calls, as its twin ProductoEdit_talraDor has them.
Partial Public Class ProductoTelasEdit

    ''' <summary>
    ''' The branch is chosen by cboProducto.Codigo: empty means a first registration of the fabric,
    ''' saved by nuevaTela; otherwise the child codes in TBCodigos are added under the chosen
    ''' product by nuevoHijoTelas. The form closes only on success; on any failure it stays open
    ''' with an alert.
    ''' </summary>
    Sub Grabar()
        Try
            BE.IdAuditoria = IdAuditoria

            BE.Codigo_Producto = txtGenerico.EditValue
            BE.Producto = txtProducto.EditValue
            BE.Producto2 = txtProducto2.EditValue
            ' A combo holding no value gives an empty unit code or id 0 instead of Nothing, for
            ' unit, category, line and sub-line alike.
            If cbUnidadMedida.EditValue = Nothing Then BE.Codigo_UniMed = "" Else BE.Codigo_UniMed = cbUnidadMedida.EditValue
            If cbCategoria.EditValue = Nothing Then BE.Idcategoria = 0 Else BE.Idcategoria = cbCategoria.EditValue
            If cbLinea.EditValue = Nothing Then BE.Idlinea = 0 Else BE.Idlinea = cbLinea.EditValue
            If cbSubLinea.EditValue = Nothing Then BE.Idsublinea = 0 Else BE.Idsublinea = cbSubLinea.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            ' Every record saved here is marked as a parent ("S") with the inafecto, percepcion,
            ' planificacion and no-kardex flags off ("N").
            BE.Codigo_Padre = "S"
            BE.Codigo_Marca = cbMarca.EditValue
            BE.Flag_Inafecto = "N"
            BE.Flag_Percepcion = "N"
            BE.Flag_planificacion = "N"
            BE.Flag_No_Kardex = "N"
            BE.Flag_Padre = "S"

            BE.Idpersona = cboProveedor.Codigo

            ' The sequence Cargar_Codigo last computed; it is 0 when no code was generated.
            BE.Secuencia_Producto = Secuencia_Producto
            BE.Tipo_Producto = cboTipoProducto.EditValue
            ' its technical sheet (producto_ficha_tecnica), which Ficha Técnica (276) lists
            BE.FichaTecnica = New Producto_BE.FichaTecnicaBE With {.Ancho = txtAncho.EditValue, .Densidad = txtDensidad.EditValue, .Rendimiento = txtRendimiento.EditValue,
                                                                  .Tubular_abierta = rbTipoTela.EditValue}

            'codigos registrados
            Dim loc_lista_codigos As New List(Of Producto_BE.HijosBE)
            ' Each row of TBCodigos becomes one child carrying its code, description and colour
            ' item id.
            For Each fila As DataRow In TBCodigos.Rows
                Dim Hijo As New Producto_BE.HijosBE
                Hijo.Codigo_hijo = fila("codigo")
                Hijo.Descripcion = fila("descripcion")
                Hijo.Iditem_color = fila("iditem_color")
                loc_lista_codigos.Add(Hijo)
            Next
            ' Replaces whatever child list BE held before.
            BE.Hijos = loc_lista_codigos

            'caracteristicas
            If caracteristicas() Then Exit Sub

            'PRIMER REGISTRO DE LA TELA
            If cboProducto.Codigo = "" Then

                ' A count above zero means the fabric code is already registered, so nothing is
                ' saved.
                If Contar_Registro(txtGenerico.EditValue, 0, 0, 0, 0) > 0 Then

                    AlertControl1.Show(Me, "Denegado", "El Código de Tela ya existe.", "", My.Resources.problema)
                    Exit Sub
                End If

                ' On success the new code is left in Codigo_padre before the form closes.
                If nuevaTela(BE) Then

                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Producto: " & txtProducto.EditValue, "", My.Resources.ok)
                    Codigo_padre = txtGenerico.EditValue
                    Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se grabo el registro", "", My.Resources.problema)
                End If

            Else

                ' Every child code is checked before any is written; the first one that already
                ' exists stops the whole save.
                For Each fila As DataRow In TBCodigos.Rows
                    If Contar_Registro(fila("codigo"), 0, 0, 0, 0) > 0 Then
                        AlertControl1.Show(Me, "Denegado", "El Código " & fila("codigo") & " ya existe.", "", My.Resources.problema)
                        Codigo_padre = txtGenerico.EditValue
                        Exit Sub
                    End If
                Next

                ' Only reached when no child code clashes.
                If nuevoHijoTelas(BE) Then

                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Producto: " & txtProducto.EditValue, "", My.Resources.ok)
                    Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se actualizo el registro", "", My.Resources.problema)
                End If

            End If

        Catch ex As Exception
            ' Any exception, including one from caracteristicas or Contar_Registro, ends here.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Clears both the line and sub-line sources and values first, so a sub-line of the previous
    ''' category cannot remain selected, then loads the lines of the current category.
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

    ''' <summary>
    ''' Loads the sub-lines of the current category and line.
    ''' </summary>
    Sub Cargar_SubLinea()
        Try
            cbSubLinea.Properties.DataSource = Nothing
            cbSubLinea.EditValue = Nothing

            TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
            cbSubLinea.Properties.DataSource = TB_SubLinea

            ' When a line has no sub-lines but lines exist, no sub-line choice will follow, so the
            ' code is generated right away.
            If TB_SubLinea.Rows.Count = 0 And TB_Linea.Rows.Count <> 0 Then
                Cargar_Codigo()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Only a new record (empty _Id_Registro) gets a code. The code and sequence are reset, then a
    ''' prefix is built from the "abreviado" of category, line and sub-line according to the
    ''' credential, and Obtener_Codigo_Top is asked for the sequence among codes with that prefix.
    ''' Example: abbreviations "AB", "CDE", "FGH" and sequence 12 give "ABCDEFGH0012".
    ''' </summary>
    Sub Cargar_Codigo()
        Try

            If _Id_Registro = "" Then 'NUEVO REGISTRO

                txtCodigo.EditValue = ""
                Secuencia_Producto = 0

                If General.CredencialSistema = General.eCredencial.lansatra Or General.CredencialSistema = General.eCredencial.lansatra2 Or General.CredencialSistema = 140 Then

                    ' Category is matched unquoted as a number, line and sub-line as quoted text;
                    ' taking row 0 of an empty match throws, which the alert path catches.
                    Dim Cat() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue) ' Familia
                    Dim Lin() As DataRow = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'") ' linea
                    Dim SubLin() As DataRow = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'") 'sublinea

                    ' Positions 1–2, 3–5 and 6–8 mean this filter expects abbreviations of 2, 3
                    ' and 3 characters.
                    Secuencia_Producto = Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Cat(0)("abreviado") & "' AND SUBSTRING(codigo_producto,3,3)='" & Lin(0)("abreviado") & "' AND SUBSTRING(codigo_producto,6,3)='" & SubLin(0)("abreviado") & "'")
                    txtCodigo.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & SubLin(0)("abreviado") & Secuencia_Producto.ToString("0000")

                ElseIf General.CredencialSistema = General.eCredencial.talraDor Then

                    Dim Cat() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue) ' Familia
                    Dim Lin() As DataRow = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'") ' linea
                    Dim SubLin() As DataRow = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'") 'sublinea

                    ' Here category plus line fill the first three characters and the sub-line
                    ' characters 4–5.
                    Secuencia_Producto = Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Cat(0)("abreviado") & Lin(0)("abreviado") & "' AND SUBSTRING(codigo_producto,4,2)='" & SubLin(0)("abreviado") & "'")
                    txtCodigo.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & SubLin(0)("abreviado") & Secuencia_Producto.ToString("0000")

                ElseIf General.CredencialSistema = 130 Then
                    Dim Cat() As DataRow = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue) ' Familia
                    Dim Lin() As DataRow = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'") ' linea

                    ' Only category and line form the prefix, followed by a five-digit sequence.
                    Secuencia_Producto = Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Cat(0)("abreviado") & Lin(0)("abreviado") & "'")
                    txtCodigo.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Secuencia_Producto.ToString("00000")

                ElseIf General.CredencialSistema = 135 Then

                Else

                    ' Only the sequence is computed here, and txtCodigo stays empty; the prefix
                    ' letter is "T" when the idempresa setting equals 1 and "P" otherwise. The
                    ' branch for credential 135 sets nothing, leaving an empty code and sequence
                    ' 0.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("substring(codigo_producto,1,1)='" & IIf(System.Configuration.ConfigurationManager.AppSettings("idempresa") = 1, "T", "P") & "' and SUBSTRING(codigo_producto,2,1)='" & cbCategoria.EditValue & "' AND SUBSTRING(codigo_producto,3,3)='" & cbLinea.GetColumnValue("abreviado") & "'")

                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True to make Grabar cancel, which happens only when no season is chosen. Items are
    ''' listed as season, fabric name, then each row of TBCaracteristicas.
    ''' </summary>
    Function caracteristicas() As Boolean
        Dim Lista_Caracteristicas As New List(Of Producto_BE.CaracteristicasBE)
        Dim ok As Boolean = False


        ' Val gives 0 for an empty or non-numeric code, so either one counts as no season.
        If Val(cboTemporada.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Temporada.", "", My.Resources.problema)
            cboTemporada.Focus()
            ok = True
        Else
            Dim Caracteristica As New Producto_BE.CaracteristicasBE
            Caracteristica.Iditem = cboTemporada.Codigo
            Lista_Caracteristicas.Add(Caracteristica)
        End If

        ' The fabric's name is an item of the characteristic NOMBRE TELA.
        If Val(cboNombreTela.Codigo) <> 0 Then Lista_Caracteristicas.Add(New Producto_BE.CaracteristicasBE With {.Iditem = cboNombreTela.Codigo})

        ' Rows are appended as they are, with no check against the season or name already listed.
        For Each fila As DataRow In TBCaracteristicas.Rows
            Dim Caracteristica As New Producto_BE.CaracteristicasBE
            Caracteristica.Iditem = fila("iditem")

            Lista_Caracteristicas.Add(Caracteristica)
        Next

        ' Set even when the result is True, though Grabar then exits without saving.
        BE.Caracteristicas = Lista_Caracteristicas

        Return ok
    End Function

End Class
