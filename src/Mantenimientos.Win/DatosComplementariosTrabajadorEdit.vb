' Edits a worker's complementary data. Inicio fills the brand and store grids, with a check column
' marking those already assigned to the person, and loads the lookup combos with display text
' only. When Secuencia is nonzero, it also copies the saved record into the controls. Grabar
' checks the required fields, collects the checked grid rows into BE, and turns combo positions
' back into ids by reading the same lookup lists again. It then inserts when Secuencia is 0 and
' updates otherwise. Id_Registro and Secuencia must be set before the form loads, because Load
' calls Inicio.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors


Public Class DatosComplementariosTrabajadorEdit


    ''' <summary>
    ''' Entity that is filled and saved by Grabar. Inicio replaces it with the stored record only
    ''' when Secuencia is nonzero, so a new record starts from a fresh instance.
    ''' </summary>
    Dim BE As New Persona_BE.TrabajadorBE
    ''' <summary>
    ''' Person header. Its name and document fields are shown in read-only text boxes.
    ''' </summary>
    Dim BEP As New Persona_BE

    ''' <summary>
    ''' All brands plus a client-side "ok" column bound to gcMarcas. Grabar reads the brands to save
    ''' from the rows where ok is True.
    ''' </summary>
    Dim TBMarcas As New DataTable
    Dim TBMarcasPorPersona As New DataTable

    ''' <summary>
    ''' Same layout as TBMarcas, for stores shown in gcTienda. Grabar reads the checked rows from
    ''' here.
    ''' </summary>
    Dim TBLocal As New DataTable
    Dim TBLocalPorPersona As New DataTable


    ''' <summary>
    ''' Person id used by every lookup, and saved as IdPersona.
    ''' </summary>
    Public Property Id_Registro As Integer
    ''' <summary>
    ''' 0 means there is no saved complementary record: Inicio stops after the header and Grabar
    ''' inserts. Any other value loads the record and Grabar updates it.
    ''' </summary>
    Public Property Secuencia As Integer

    Public Sub ValidaUsuario()

        Try



        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Runs once from Load. The combos and grids are filled before any saved value is assigned, so
    ''' that text assignments can match existing items.
    ''' </summary>
    Public Sub Inicio()
        Try

            TBMarcas = Marca_BL.Listar_Todos("")
            ' The check column is added here and is not part of the query result, so it starts as
            ' DBNull until the loop below sets it.
            TBMarcas.Columns.Add("ok", GetType(Boolean))

            TBMarcasPorPersona = Marca_BL.TraerMarcasPorPersona(Id_Registro)

            For Each Fila As DataRow In TBMarcas.Rows
                Fila("ok") = False
                ' Matches by string comparison in a DataTable filter. For example, brand
                ' codigo_marca 5 with an assigned row idmarca 5 becomes ok True. Several matching
                ' rows simply set True again.
                For Each FilaAsignados As DataRow In TBMarcasPorPersona.Select("idmarca='" & Fila("codigo_marca") & "'")
                    Fila("ok") = True
                Next


            Next
            ' Accepts the flags set above as the table's original state, so only the user's clicks
            ' count as pending changes.
            TBMarcas.AcceptChanges()
            gcMarcas.DataSource = TBMarcas
            gvMarcas.BestFitColumns()


            TBLocal = TelviZo.BusinessLogic.ReposicionesLocal_BL.Listar_Locales("")
            TBLocal.Columns.Add("ok", GetType(Boolean))
            TBLocalPorPersona = TelviZo.BusinessLogic.ReposicionesLocal_BL.traerLocalPorPersona(Id_Registro)
            For Each Fila As DataRow In TBLocal.Rows
                Fila("ok") = False
                For Each FilaAsignados As DataRow In TBLocalPorPersona.Select("idlocal='" & Fila("idlocal") & "'")
                    Fila("ok") = True
                Next
            Next
            TBLocal.AcceptChanges()
            gcTienda.DataSource = TBLocal
            gvTienda.BestFitColumns()


            ' These combos hold only the text; a saved id is shown as the text of its row. Grabar
            ' maps a position back to an id through a list read in the same order.
            Dim Areas = Area_BL.Listar_Todos(""), Cargos = Cargo_BL.Listar_Todos(""), Empresas = Empresa_BL.Listar_Todos, Sedes = Sede_BL.Listar_Trabajador_Sede(""), Modalidades = Modalidad_BL.Listar_Todos("")
            ' Each array keeps the lookup's row order, so combo position i stands for row i.
            ' Grabar depends on this when it reads the ids back.
            Dim ListaArea() As Object = (From d As DataRow In Areas Select s = d("AREA").ToString).ToArray
            Dim ListaCargo() As Object = (From d As DataRow In Cargos Select s = d("CARGO").ToString).ToArray
            Dim ListaDivision() As Object = (From d As DataRow In Division_BL.Listar_Todos("") Select s = d("DIVISION").ToString).ToArray
            Dim ListaGerencia() As Object = (From d As DataRow In Gerencia_BL.Listar_Todos("") Select s = d("GERENCIA").ToString).ToArray

            Dim ListaEmpresa() As Object = (From d As DataRow In Empresas Select s = d("EMPRESA").ToString).ToArray
            Dim ListaEstado() As Object = (From d As DataRow In Estado_BL.Listar_Activo_E_Inactivo Select s = d("ESTADO").ToString).ToArray


            Dim ListaSede() As Object = (From d As DataRow In Sedes Select s = d("SEDE").ToString).ToArray

            Dim ListaModalidad() As Object = (From d As DataRow In Modalidades Select s = d("modalidad").ToString).ToArray


            BEP = Persona_BL.Obtener(Id_Registro)

            cbArea.Properties.Items.AddRange(ListaArea)
            cbCargo.Properties.Items.AddRange(ListaCargo)
            cbDivision.Properties.Items.AddRange(ListaDivision)
            cbGerencia.Properties.Items.AddRange(ListaGerencia)

            cbEstado.Properties.Items.AddRange(ListaEstado)

            cbEmpresa.Properties.Items.AddRange(ListaEmpresa)
            cbSede.Properties.Items.AddRange(ListaSede)

            cbModalidad.Properties.Items.AddRange(ListaModalidad)


            ' Header fields come from BEP and can't be edited here.
            txtTrabajador.Enabled = False
            txtTipoDocumento.Enabled = False
            txtNumeroDocumento.Enabled = False

            cbGenero.Properties.Items.Add("Masculino")
            cbGenero.Properties.Items.Add("Femenino")
            ' At this point the checkbox holds its designer state. When it is unchecked, the exit
            ' date is disabled and blanked before any record is loaded.
            If checkActivo.CheckState = CheckState.Unchecked Then
                dateFEgreso.Enabled = False
                dateFEgreso.Text = ""
            End If

            txtTrabajador.EditValue = BEP.Persona
            ' Document type code mapped to its label. Any other code leaves the box empty.
            Select Case BEP.Tipo_Identidad
                Case "01"
                    txtTipoDocumento.EditValue = "R.U.C."
                Case "02"
                    txtTipoDocumento.EditValue = "D.N.I."
                Case "03"
                    txtTipoDocumento.EditValue = "R.U.T."
            End Select

            txtNumeroDocumento.EditValue = BEP.Numero_Identidad


            lblDCT.Caption = "Datos Complementarios Trabajador" & " (# " & Id_Registro & ")"


            ' A person without saved complementary data ends here with the checkbox unchecked and
            ' the combos unselected.
            If Secuencia = 0 Then

                checkActivo.Checked = False
                Exit Sub
            End If

            BE = Persona_BL.ObtenerDatosComplementarios(Id_Registro)


            If checkActivo.CheckState = CheckState.Unchecked Then
                dateFEgreso.Enabled = False
                dateFEgreso.Text = ""
            End If
            ' An Indeterminate result from this assignment is turned into unchecked by
            ' ValidarCheck at the end of Inicio.
            checkActivo.EditValue = BE.Flag_Egreso


            ' The stored id selects the text of its row (the lists come sorted by name).
            Dim Texto = Function(t As DataTable, col As String, id As Integer) (From d As DataRow In t Where d("ID" & col) = id Select s = d(col).ToString).FirstOrDefault
            ' Texto compares the "ID" column with the stored id and returns the text column. For
            ' example, "AREA" compares IDAREA with BE.IdArea. With no match it returns Nothing,
            ' and the combo stays empty.
            cbArea.EditValue = Texto(Areas, "AREA", BE.IdArea)

            cbCargo.EditValue = Texto(Cargos, "CARGO", BE.IdCargo)

            ' Division and Gerencia are stored as text, so they are assigned directly rather than
            ' looked up.
            cbDivision.EditValue = BE.Division

            cbGerencia.EditValue = BE.Gerencia

            ' CodigoEstado is used as a one-based position: code 1 selects the first status text
            ' and code 2 the second. A code outside the list throws, and the Catch below reports
            ' it.
            cbEstado.EditValue = ListaEstado.GetValue(CInt(BE.CodigoEstado) - 1)

            cbEmpresa.EditValue = Texto(Empresas, "EMPRESA", BE.IdEmpresa)


            ' IdSede 0 means no site, so the combo is left empty and no lookup is done.
            If BE.IdSede <> 0 Then
                cbSede.EditValue = Texto(Sedes, "SEDE", BE.IdSede)
            End If


            ' Same rule as the site: 0 leaves the modality empty.
            If BE.IdModalidad <> 0 Then
                cbModalidad.EditValue = Texto(Modalidades, "modalidad", BE.IdModalidad)
            End If

            ' Genero M and F select the two items added above. Any other value leaves no
            ' selection, which Grabar then rejects.
            Select Case BE.Genero
                Case "M"
                    cbGenero.SelectedIndex = 0
                Case "F"
                    cbGenero.SelectedIndex = 1
            End Select


            txtBienvenida.EditValue = BE.SaludoBienvenida
            txtDespedida.EditValue = BE.SaludoDespedida

            dateFIngreso.EditValue = BE.FechaIngreso

            dateFEgreso.EditValue = BE.FechaEgreso


            ' Runs last so that an Indeterminate checkbox ends up unchecked with the exit date
            ' disabled.
            ValidarCheck()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub ValidarCheck()

        ' An undefined check state counts as not having left.
        If checkActivo.CheckState = CheckState.Indeterminate Then
            checkActivo.Checked = False
            dateFEgreso.Enabled = False
        End If

    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stops at the first failed check, after showing an alert and focusing the control. Nothing is
    ''' saved until every check passes.
    ''' </summary>
    Public Sub Grabar()
        Try

            ' Commits a checkbox still being edited in the brand grid, so that TBMarcas holds it
            ' before its rows are read.
            gvMarcas.CloseEditor()


            ' Runs the validation provider's rules before the combo checks below.
            If DxValidationProvider1.Validate = False Then
                Exit Sub
            End If


            If cbEstado.SelectedIndex = -1 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Estado", "El Estado es un dato obligatorio", My.Resources.problema)
                cbEstado.Focus()
                Exit Sub
            End If

            If cbGenero.SelectedIndex = -1 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Genero", "El Genero es un dato obligatorio", My.Resources.problema)
                cbGenero.Focus()
                Exit Sub
            End If

            If cbEmpresa.SelectedIndex = -1 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Empresa", "La Empresa es un dato obligatorio", My.Resources.problema)
                cbEmpresa.Focus()
                Exit Sub
            End If

            If cbDivision.SelectedIndex = -1 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una División", "La Division es un dato obligatorio", My.Resources.problema)
                cbDivision.Focus()
                Exit Sub
            End If

            ' The site is required only while its combo is enabled, which the division handler
            ' allows just for ADMINISTRATIVO.
            If cbSede.Enabled = True Then

                If cbSede.SelectedIndex = -1 Then
                    AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Sede", "La Sede es un dato obligatorio", My.Resources.problema)
                    cbSede.Focus()
                    Exit Sub
                End If

            End If


            If cbGerencia.SelectedIndex = -1 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Gerencia", "La Gerencia es un dato obligatorio", My.Resources.problema)
                cbGerencia.Focus()
                Exit Sub
            End If

            If cbArea.SelectedIndex = -1 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Area", "El Area es un dato obligatorio", My.Resources.problema)
                cbArea.Focus()
                Exit Sub
            End If

            If cbCargo.SelectedIndex = -1 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Cargo", "El Cargo es un dato obligatorio", My.Resources.problema)
                cbCargo.Focus()
                Exit Sub
            End If


            ' The modality is required only while its combo is enabled.
            If cbModalidad.Enabled = True Then
                If cbModalidad.SelectedIndex = -1 Then
                    AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Modalidad", "La Modalidad es un dato obligatorio", My.Resources.problema)
                    cbModalidad.Focus()
                    Exit Sub
                End If

            End If


            ' Entry date is mandatory. The exit date is not.
            If dateFIngreso.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una Fecha de Ingreso", "La Fecha de Ingreso es un dato obligatorio", My.Resources.problema)
                dateFIngreso.Focus()
                Exit Sub
            End If


            Dim TM As Persona_BE.TrabajadorBE.MarcaBE

            Dim ListaMarcas As New List(Of Persona_BE.TrabajadorBE.MarcaBE)

            ' True concatenates as "True", so the filter becomes ok='True' and returns the checked
            ' rows.
            For Each fila As DataRow In TBMarcas.Select("ok='" & True & "'")

                TM = New Persona_BE.TrabajadorBE.MarcaBE

                TM.IdMarca = fila("codigo_marca")

                ListaMarcas.Add(TM)

            Next

            ' Replaces the brand list entirely, so unchecked brands are not sent.
            BE.Marcas = ListaMarcas


            Dim TL As Persona_BE.TrabajadorBE.LocalBE

            Dim ListaLocales As New List(Of Persona_BE.TrabajadorBE.LocalBE)

            For Each fila As DataRow In TBLocal.Select("ok='" & True & "'")

                TL = New Persona_BE.TrabajadorBE.LocalBE

                TL.IdLocal = fila("idlocal")

                ListaLocales.Add(TL)

            Next

            BE.Locales = ListaLocales

            ' The VENTAS division also needs at least one brand and at least one store before
            ' saving.
            If cbDivision.EditValue = "VENTAS" Then
                If BE.Marcas.Count = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Marca", My.Resources.warning)
                    Exit Sub
                End If
                If BE.Locales.Count = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Local", My.Resources.warning)
                    Exit Sub
                End If
            End If


            ' Ids are read again in the same order as the text lists in Inicio. For example,
            ' choosing the third area gives SelectedIndex 2, and GetValue(2) returns the third
            ' IDAREA.
            Dim ListaArea() As Object = (From d As DataRow In Area_BL.Listar_Todos("") Select s = d("IDAREA").ToString).ToArray
            Dim ListaCargo() As Object = (From d As DataRow In Cargo_BL.Listar_Todos("") Select s = d("IDCARGO").ToString).ToArray
            Dim ListaEstado() As Object = (From d As DataRow In Estado_BL.Listar_Todos Select s = d("CODIGO_ESTADO").ToString).ToArray
            Dim ListaEmpresa() As Object = (From d As DataRow In Empresa_BL.Listar_Todos Select s = d("IDEMPRESA").ToString).ToArray
            Dim ListaSede() As Object = (From d As DataRow In Sede_BL.Listar_Trabajador_Sede("") Select s = d("IDSEDE").ToString).ToArray
            Dim ListaModalidad() As Object = (From d As DataRow In Modalidad_BL.Listar_Todos("") Select s = d("idmodalidad").ToString).ToArray


            BE.IdPersona = Id_Registro
            ' Status id is taken from a different listing call than the one that filled the combo.
            BE.CodigoEstado = ListaEstado.GetValue(cbEstado.SelectedIndex)
            BE.Flag_Egreso = checkActivo.EditValue
            BE.IdArea = ListaArea.GetValue(cbArea.SelectedIndex)
            BE.IdCargo = ListaCargo.GetValue(cbCargo.SelectedIndex)
            BE.Division = cbDivision.EditValue
            BE.Gerencia = cbGerencia.EditValue
            BE.IdEmpresa = ListaEmpresa.GetValue(cbEmpresa.SelectedIndex)
            ' Creating user comes from the app settings key usuario_id, and the machine comes from
            ' Definiciones.
            BE.UsuarioCreacion = Configuration.ConfigurationManager.AppSettings("usuario_id")
            BE.MaquinaCreacion = Definiciones.Maquina

            ' A disabled site combo saves 0, the value Inicio reads as no site.
            If cbSede.Enabled = True Then
                BE.IdSede = ListaSede.GetValue(cbSede.SelectedIndex)
            Else
                BE.IdSede = 0
            End If

            BE.IdModalidad = ListaModalidad.GetValue(cbModalidad.SelectedIndex)

            ' Maps the two gender positions back to the codes that Inicio reads.
            If cbGenero.SelectedIndex = 0 Then
                BE.Genero = "M"
            ElseIf cbGenero.SelectedIndex = 1 Then
                BE.Genero = "F"
            End If


            BE.SaludoBienvenida = txtBienvenida.EditValue
            BE.SaludoDespedida = txtDespedida.EditValue
            BE.FechaIngreso = dateFIngreso.EditValue


            ' A blank exit date is saved as a fixed early date instead of the control's empty
            ' value.
            If dateFEgreso.Text = "" Then
                BE.FechaEgreso = "01-01-1900"
            Else
                BE.FechaEgreso = dateFEgreso.EditValue
            End If


            ' On success the form shows a confirmation and closes. On failure it shows an error
            ' and stays open with the user's input.
            If Secuencia = 0 Then
                If Persona_BL.NuevoDatosComplementarios(BE) Then

                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo los nuevos Datos Complementarios: " & txtNumeroDocumento.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Persona_BL.ActualizaDatosComplementarios(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizaron los datos del trabajador: " & txtNumeroDocumento.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Loading depends on Id_Registro and Secuencia already being set.
    ''' </summary>
    Private Sub DatosComplementariosTrabajadorEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub


    ''' <summary>
    ''' Only ADMINISTRATIVO enables the site combo. Any other division disables it and clears its
    ''' value, so Grabar skips the site check and saves 0.
    ''' </summary>
    Private Sub cbDivision_EditValueChanged(sender As Object, e As EventArgs) Handles cbDivision.EditValueChanged

        If cbDivision.EditValue = "ADMINISTRATIVO" Then
            cbSede.Enabled = True
        Else
            cbSede.Enabled = False
            cbSede.EditValue = Nothing
        End If

        ' VENTAS and ADMINISTRATIVO keep the grid checks. Any other division unchecks every brand
        ' and store, so none are saved.
        If cbDivision.EditValue = "VENTAS" Or cbDivision.EditValue = "ADMINISTRATIVO" Then
            Exit Sub
        End If


        Dim Fila As DataRow
        For Each Fila In TBMarcas.Rows
            ' The string "False" is converted to the Boolean column's type when it is stored.
            Fila("ok") = "False"
        Next

        For Each Fila In TBLocal.Rows
            Fila("ok") = "False"
        Next

    End Sub


    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' The exit date can be entered only while the checkbox is checked. Unchecking it also blanks
    ''' the date, so Grabar saves the fixed early date.
    ''' </summary>
    Private Sub checkActivo_CheckedChanged(sender As Object, e As EventArgs) Handles checkActivo.CheckedChanged
        If checkActivo.Checked Then
            dateFEgreso.Enabled = True
        Else
            dateFEgreso.Enabled = False
            dateFEgreso.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Commits each click to TBMarcas at once, so a later filter on ok sees it.
    ''' </summary>
    Private Sub chkMarca_Activo_EditValueChanged(sender As Object, e As EventArgs) Handles chkMarca_Activo.EditValueChanged
        gvMarcas.CloseEditor()
        gvMarcas.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Same commit for the store grid, which Grabar does not close itself.
    ''' </summary>
    Private Sub chkLocal_Activo_EditValueChanged(sender As Object, e As EventArgs) Handles chkLocal_Activo.EditValueChanged
        gvTienda.CloseEditor()
        gvTienda.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Reads the first row of cboTienda.Tabla, copying its brand name into txtMarca and its
    ''' non-empty codigo_marca into BE. With no code selected, it clears the text and sets
    ''' Codigo_Marca to 0.
    ''' </summary>
    Private Sub cboTienda_Actualizado(Valor As String)

        If cboTienda.Codigo <> Nothing Then
            txtMarca.EditValue = cboTienda.Tabla.Rows(0)("marca").ToString

            If cboTienda.Tabla.Rows(0)("codigo_marca").ToString.Length > 0 Then
                BE.Codigo_Marca = cboTienda.Tabla.Rows(0)("codigo_marca").ToString
            End If


        Else
            txtMarca.EditValue = String.Empty
            BE.Codigo_Marca = 0
        End If

    End Sub

    Private Sub lblDCT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles lblDCT.ItemClick

    End Sub

    Private Sub gvMarcas_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvMarcas.FocusedRowChanged

    End Sub

    Private Sub gvTienda_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvTienda.FocusedRowChanged

    End Sub

    Private Sub cbDivision_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbDivision.SelectedValueChanged

    End Sub
End Class
