' Loading and saving share the same state: Load fills BE, BEUbicacion and the three tables, the
' grids are bound to those tables, and Save writes the editors back into the same objects before
' passing all five to Grabar. The country, department, province and district handlers form a
' chain, where each pick clears the next level and filters it by the code prefix of the current
' pick. Bank accounts and users are added in two steps: the finder handler stores the picked row
' in shared string fields, and the Add button later reads them, so a pick has to come before Add.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' The branch edit screen's work: load the branch (Id, 0 for a new one) with its location, bank accounts,
' users and brands, and save them through Sucursal_BL.
Partial Public Class SucursalesEdit

    ''' <summary>
    ''' The lookup sources are loaded before any EditValue is set, so each lookup can match the
    ''' stored id to a row. Any exception skips every assignment after it and shows the error in the
    ''' alert.
    ''' </summary>
    Private Sub SucursalesEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False)
            cbTipoSucursal.Properties.DataSource = Sucursal_BL.Lista_Tipos()
            cboZona.Properties.DataSource = Zonas_BL.Listar_Todos("")
            cboOperador.Properties.DataSource = Operadores_BL.Listar_Todos("")
            cboCentroComercial.Properties.DataSource = CentrosComerciales_BL.Listar_Todos("")
            cbAlmacenConsignacion.Properties.DataSource = Almacen_BL.Lista_CB(False, "", 0)
            busPais.Filtro = "tipo_ubigeo=0"

            ' When _id is 0 or less, a new entity starts active ("01") with idempresa taken from
            ' the app settings, and Val returns 0 if that setting is missing or not numeric. The
            ' location and the three tables are still read with that _id.
            BE = If(_id > 0, Sucursal_BL.traerSucursalPorID(_id), New Sucursal_BE With {.codigo_estado = "01", .idempresa = Val(Configuration.ConfigurationManager.AppSettings("idempresa"))})
            BEUbicacion = Sucursal_BL.TraerUbicacionBE(_id)
            txtCodigo.EditValue = _id
            txtSucursal.EditValue = BE.sucursal
            txtAbreviado.EditValue = BE.abreviado
            txtNombre.EditValue = BE.nombre_tienda
            txtDireccion1.EditValue = BE.direccion1
            txtDireccion2.EditValue = BE.direccion2
            txtRubro.EditValue = BE.giro_rubro
            txtTelefono.EditValue = BE.telefono
            txtPuertoTicketera.EditValue = BE.puerto_ticketera
            ' If with two arguments falls back to the second value when the property is Nothing,
            ' so a new branch shows active, retail type "R" and the brand filter off.
            chkActivo.EditValue = If(BE.codigo_estado, "01")
            rgTipoNegocio.EditValue = If(BE.tipo_negocio, "R")
            cboAlmacen.Codigo = BE.idalmacen
            cboCanal.Codigo = BE.idcanal
            cboListaPrecios.Codigo = BE.idlista
            cboTipoPrecio.Codigo = BE.idprecio
            cboCentroCosto.Codigo = BE.centro_costo
            cboPuntoEmision.Codigo = BE.codigo_punto_emision
            cbMarca.EditValue = BE.codigo_marca
            chkMarca.EditValue = If(BE.flag_filtro_marca, "N")
            ' The thermal check is inverted: it is ticked when flag_matricial is "0", and the save
            ' writes "0" back for a ticked box.
            chkCPE.Checked = (BE.flag_factura_electronica = "1")
            chkTermica.Checked = (BE.flag_matricial = "0")
            cbTipoSucursal.EditValue = BE.idtipo_sucursal
            chkConsignacion.EditValue = If(BE.FLAG_CONSIGNACION, "N")
            cbAlmacenConsignacion.EditValue = BE.IDALMACEN_CONSIGNACION
            txtM2.EditValue = BE.METROS_CUADRADOS
            ' An unset start date leaves the date editor empty instead of showing a default date.
            deFechaInicio.EditValue = If(BE.FECHA_INICIO = Nothing, Nothing, CType(BE.FECHA_INICIO, Object))
            txtLongitudX.EditValue = BE.LONGITUD_X
            txtLatitudY.EditValue = BE.LATITUD_Y

            cboOperador.EditValue = BEUbicacion.idoperador
            chkFlagCC.EditValue = If(BEUbicacion.flag_centro_comercial, "N")
            cboCentroComercial.EditValue = BEUbicacion.idcentro_comercial
            ' The mall lookup is enabled only while the mall flag is ticked, and
            ' chkFlagCC_CheckedChanged keeps it that way afterwards.
            cboCentroComercial.Enabled = chkFlagCC.Checked
            cboZona.EditValue = BEUbicacion.idZona
            busPais.Codigo = BEUbicacion.idPais
            cboDepartamento.Codigo = BEUbicacion.idDepartamento
            cboProvincia.Codigo = BEUbicacion.idprovincias
            cboDistrito.Codigo = BEUbicacion.idDistrito
            txtUbigeo.EditValue = BEUbicacion.ubigeo

            ' These tables replace the empty ones made in the declarations, and the grids are
            ' bound to them, so rows added or deleted on screen are the ones Grabar receives.
            TBCuentaBanco = Sucursal_BL.traerCuentas(_id)
            gcCuenta.DataSource = TBCuentaBanco
            TBUsuario = Sucursal_BL.traerUsuarios(_id)
            gcUsuario.DataSource = TBUsuario
            TBListaMarcas = Sucursal_BL.traerMarcas(_id)
            gcListaMarcas.DataSource = TBListaMarcas
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        ' CStr of Nothing is "", so an editor that was never filled is rejected too. The name is
        ' the only field checked before saving.
        If CStr(txtSucursal.EditValue) = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el nombre de la sucursal", "", My.Resources.problema)
            txtSucursal.Focus()
            Exit Sub
        End If
        Try
            BE.idsucursal = _id
            BE.sucursal = txtSucursal.EditValue
            BE.abreviado = txtAbreviado.EditValue
            BE.nombre_tienda = txtNombre.EditValue
            BE.direccion1 = txtDireccion1.EditValue
            BE.direccion2 = txtDireccion2.EditValue
            BE.giro_rubro = txtRubro.EditValue
            BE.telefono = txtTelefono.EditValue
            BE.puerto_ticketera = txtPuertoTicketera.EditValue
            BE.codigo_estado = chkActivo.EditValue
            BE.tipo_negocio = rgTipoNegocio.EditValue
            ' Val turns an empty or non-numeric code into 0, so a lookup with no selection saves
            ' as id 0.
            BE.idalmacen = Val(cboAlmacen.Codigo)
            BE.idcanal = Val(cboCanal.Codigo)
            BE.idlista = Val(cboListaPrecios.Codigo)
            BE.idprecio = Val(cboTipoPrecio.Codigo)
            BE.centro_costo = cboCentroCosto.Codigo
            BE.codigo_punto_emision = Val(cboPuntoEmision.Codigo)
            BE.codigo_marca = Val(CStr(cbMarca.EditValue))
            BE.flag_filtro_marca = chkMarca.EditValue
            BE.flag_factura_electronica = If(chkCPE.Checked, "1", "0")
            BE.flag_matricial = If(chkTermica.Checked, "0", "1")
            BE.idtipo_sucursal = Val(CStr(cbTipoSucursal.EditValue))
            BE.FLAG_CONSIGNACION = chkConsignacion.EditValue
            BE.IDALMACEN_CONSIGNACION = Val(CStr(cbAlmacenConsignacion.EditValue))
            BE.METROS_CUADRADOS = Val(CStr(txtM2.EditValue))
            ' Mirrors the load: an empty date editor saves as Nothing.
            BE.FECHA_INICIO = If(deFechaInicio.EditValue Is Nothing, Nothing, CDate(deFechaInicio.EditValue))
            BE.LONGITUD_X = Val(CStr(txtLongitudX.EditValue))
            BE.LATITUD_Y = Val(CStr(txtLatitudY.EditValue))

            BEUbicacion.idoperador = Val(CStr(cboOperador.EditValue))
            BEUbicacion.flag_centro_comercial = chkFlagCC.EditValue
            BEUbicacion.idcentro_comercial = Val(CStr(cboCentroComercial.EditValue))
            BEUbicacion.idZona = Val(CStr(cboZona.EditValue))
            BEUbicacion.idPais = busPais.Codigo
            BEUbicacion.idDepartamento = cboDepartamento.Codigo
            BEUbicacion.idprovincias = cboProvincia.Codigo
            BEUbicacion.idDistrito = cboDistrito.Codigo
            BEUbicacion.ubigeo = txtUbigeo.EditValue

            ' CloseEditor commits a cell edit that is still open, such as an ACTIVO tick, into
            ' TBListaMarcas before the table is passed to Grabar.
            gvListaMarcas.CloseEditor()
            ' The returned id replaces _id, so saving a new branch a second time sends that id
            ' instead of 0. Tag "1" tells the caller that at least one save succeeded.
            _id = Sucursal_BL.Grabar(BE, BEUbicacion, TBCuentaBanco, TBUsuario, TBListaMarcas)
            txtCodigo.EditValue = _id
            Tag = "1"
            AlertControl1.Show(Me, "Grabar", "Se grabo la sucursal: " & BE.sucursal, "Ok", My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ' Ubigeo: each level filters the next, as in ClienteEdit.
    Private Sub busPais_Actualizado(Valor As String) Handles busPais.Actualizado
        cboDepartamento.Limpiar()
        cboDepartamento.Filtro = "codigo_pais='" & busPais.Codigo & "' and tipo_ubigeo=1"
    End Sub

    Private Sub cboDepartamento_Actualizado(Valor As String) Handles cboDepartamento.Actualizado
        cboProvincia.Limpiar()
        If cboDepartamento.Tabla IsNot Nothing AndAlso cboDepartamento.Tabla.Rows.Count > 0 Then
            ' The first row of the department's table holds its codigo_ubigeo_real. Its first two
            ' characters filter the provinces, so a code like "1501" keeps only provinces whose
            ' code starts with "15". Substring throws on a code shorter than two characters.
            Dim real As String = cboDepartamento.Tabla.Rows(0)("codigo_ubigeo_real")
            cboProvincia.Filtro = "codigo_pais='" & busPais.Codigo & "' and tipo_ubigeo=2 and left(codigo_ubigeo_real,2)='" & real.Substring(0, 2) & "'"
        End If
    End Sub

    Private Sub cboProvincia_Actualizado(Valor As String) Handles cboProvincia.Actualizado
        cboDistrito.Limpiar()
        If cboProvincia.Tabla IsNot Nothing AndAlso cboProvincia.Tabla.Rows.Count > 0 Then
            ' Same as the department level, but with a four-character prefix, so "150101" narrows
            ' the districts to codes starting with "1501".
            Dim real As String = cboProvincia.Tabla.Rows(0)("codigo_ubigeo_real")
            cboDistrito.Filtro = "codigo_pais='" & busPais.Codigo & "' and tipo_ubigeo=3 and left(codigo_ubigeo_real,4)='" & real.Substring(0, 4) & "'"
        End If
    End Sub

    Private Sub cboDistrito_Actualizado(Valor As String) Handles cboDistrito.Actualizado
        ' The field is cleared first, so a district with no row leaves the ubigeo empty instead of
        ' keeping the previous one.
        txtUbigeo.Text = ""
        If cboDistrito.Tabla IsNot Nothing AndAlso cboDistrito.Tabla.Rows.Count > 0 Then
            txtUbigeo.EditValue = cboDistrito.Tabla.Rows(0)("codigo_ubigeo_real")
        End If
    End Sub

    Private Sub chkFlagCC_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagCC.CheckedChanged
        cboCentroComercial.Enabled = chkFlagCC.Checked
    End Sub

    Private Sub chkListaMarcaActivo_EditValueChanged(sender As Object, e As EventArgs) Handles chkListaMarcaActivo.EditValueChanged
        ' The tick goes to the brand's row at once.
        gvListaMarcas.SetFocusedRowCellValue("ACTIVO", CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue))
    End Sub

    ' Bank accounts: the finder's pick is kept, then added as a row.
    Private Sub busCuenta_Actualizado(Valor As String) Handles busCuenta.Actualizado
        ' When the finder has no row, cuentabanco becomes "", and cmdAgregarOC then refuses to
        ' add.
        If busCuenta.Tabla IsNot Nothing AndAlso busCuenta.Tabla.Rows.Count > 0 Then
            Dim r = busCuenta.Tabla.Rows(0)
            codigo_banco = r("codigo_banco").ToString()
            cuentabanco = r("cuenta_banco").ToString()
            codigo_moneda = r("codigo_moneda").ToString()
            cuenta = busCuenta.Descripcion
        Else
            codigo_banco = "" : cuentabanco = ""
        End If
    End Sub

    Private Sub cmdAgregarOC_Click(sender As Object, e As EventArgs) Handles cmdAgregarOC.Click
        ' Before any pick cuentabanco is Nothing, which VB's = treats as equal to "", so the alert
        ' also appears on a first click.
        If cuentabanco = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una cuenta", "", My.Resources.problema)
            Exit Sub
        End If
        ' A bank and account pair that is already listed is skipped without any message.
        If TBCuentaBanco.Select("CODIGO_BANCO='" & codigo_banco & "' AND CUENTA_BANCO='" & cuentabanco & "'").Length > 0 Then Exit Sub
        Dim fila = TBCuentaBanco.NewRow()
        fila("IDSUCURSAL") = _id
        ' SECUENCIA continues from the row count: with two rows, the new row gets 3.
        fila("SECUENCIA") = TBCuentaBanco.Rows.Count + 1
        fila("CODIGO_BANCO") = codigo_banco
        fila("CUENTA_BANCO") = cuentabanco
        fila("CODIGO_MONEDA") = codigo_moneda
        fila("CUENTA") = cuentabanco
        fila("DESCRIPCION") = cuenta
        TBCuentaBanco.Rows.Add(fila)
    End Sub

    Private Sub cmdEliminarOC_Click(sender As Object, e As EventArgs) Handles cmdEliminarOC.Click
        ' FocusedRowHandle is negative when no data row is focused. Deleting through the view
        ' removes the row from the bound TBCuentaBanco.
        If gvPrincipal.FocusedRowHandle >= 0 Then gvPrincipal.DeleteRow(gvPrincipal.FocusedRowHandle)
    End Sub

    ' Users of the branch, the same way.
    Private Sub busUsuario_Actualizado(Valor As String) Handles busUsuario.Actualizado
        If busUsuario.Tabla IsNot Nothing AndAlso busUsuario.Tabla.Rows.Count > 0 Then
            Dim r = busUsuario.Tabla.Rows(0)
            codigo_usuario = r("codigo_usuario").ToString()
            nombre = r("nombre").ToString()
            cargo = r("cargo").ToString()
            email = r("email").ToString()
        Else
            codigo_usuario = ""
        End If
    End Sub

    Private Sub cmdAgregarU_Click(sender As Object, e As EventArgs) Handles cmdAgregarU.Click
        ' As with accounts, Nothing compares equal to "", so clicking Add before any pick shows
        ' the alert.
        If codigo_usuario = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir un usuario", "", My.Resources.problema)
            Exit Sub
        End If
        ' Apostrophes are doubled so a code containing one does not break the filter expression,
        ' and a user who is already listed is skipped.
        If TBUsuario.Select("CODIGO_USUARIO='" & codigo_usuario.Replace("'", "''") & "'").Length > 0 Then Exit Sub
        Dim fila = TBUsuario.NewRow()
        fila("CODIGO_USUARIO") = codigo_usuario
        fila("NOMBRE") = nombre
        fila("CARGO") = cargo
        fila("EMAIL") = email
        fila("IDSUCURSAL") = _id
        ' SUCURSAL takes the name as currently typed, which may not be saved yet.
        fila("SUCURSAL") = txtSucursal.EditValue
        TBUsuario.Rows.Add(fila)
    End Sub

    Private Sub cmdEliminarU_Click(sender As Object, e As EventArgs) Handles cmdEliminarU.Click
        ' Same rule as the accounts grid: without a focused data row, nothing is deleted.
        If gvUsuario.FocusedRowHandle >= 0 Then gvUsuario.DeleteRow(gvUsuario.FocusedRowHandle)
    End Sub
End Class
