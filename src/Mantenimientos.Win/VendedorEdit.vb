' Edits one seller record in a form. Setting Id_Registro loads the record and the zone/area/module
' lookups, and Grabar validates the input and then inserts or updates the record through
' ClienteVendedor_BL. The three lookups cascade: picking a zone reloads the area list, and picking
' both a zone and an area reloads the module list. These three values are required and stored only
' when the wholesale flag is "S". The BE field is shared by loading and saving, so Grabar compares
' the typed document against the loaded one and reuses the loaded object for the update. Errors
' from the business layer are caught and shown in an alert instead of being thrown.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors

Public Class VendedorEdit

    ''' <summary>
    ''' Holds the record read by CargarDatos. Grabar overwrites its fields and passes it to Nuevo or
    ''' Actualiza, so for id 0 it is still the freshly constructed object.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.ClienteVendedor_BE
    Private _Id_Registro As Integer
    ''' <summary>
    ''' Setting this property runs CargarDatos immediately, so it is set once the form exists and
    ''' before it is used. Setting it again reloads both the record and the lookups.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
            CargarDatos()
        End Set
    End Property


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The zone list is always loaded. For id 0 nothing else is read, and the captions stay plain.
    ''' </summary>
    Sub CargarDatos()
        Try

            cbZona.Properties.DataSource = Zonas_Comercial_BL.Listar_Todos("")

            If _Id_Registro = 0 Then
                lbFPV.Caption = "Vendedor"
                Me.Text = "Vendedor"
            Else
                ' The "000" format pads the id, so id 7 shows "Vendedor (# 007)" while 1234 shows
                ' "Vendedor (# 1234)".
                lbFPV.Caption = "Vendedor (# " & _Id_Registro.ToString("000") & ")"
                Me.Text = "Vendedor (# " & _Id_Registro.ToString("000") & ")"
                BE = ClienteVendedor_BL.Obtener(_Id_Registro)
                txtDesc.EditValue = BE.Vendedor
                txtNroDoc.EditValue = BE.Documento_Identidad
                txtTelefono.EditValue = BE.Telefono
                chEstado.EditValue = BE.Codigo_Estado
                cboCliente.Codigo = BE.Idpersona
                cbZona.EditValue = BE.idzona
                ' Each dependent list is filled before its EditValue is assigned, so the lookup
                ' can find the stored id. Assigning cbZona above may also fire the zone handler.
                If BE.idzona IsNot Nothing Then
                    cbArea.Properties.DataSource = Area_Comercial_BL.Listar_Todos(" b.idzona=" & BE.idzona)
                End If
                cbArea.EditValue = BE.idarea
                If BE.idzona IsNot Nothing And BE.idarea IsNot Nothing Then
                    cbModulo.Properties.DataSource = Modulo_Comercial_BL.Listar_Todos(" a.idzona=" & BE.idzona & " and a.idarea = " & BE.idarea)
                End If
                cbModulo.EditValue = BE.idmodulo
                chkMayorista.EditValue = BE.flag_mayorista
            End If
            ' For a new record chkMayorista keeps the value it starts the form with, and that
            ' value decides whether the location page starts enabled.
            If chkMayorista.EditValue = "N" Then
                pageUbigeo.PageEnabled = False
            Else
                pageUbigeo.PageEnabled = True
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub Grabar()
        Try
            ' A new or changed document that is already registered stops the save before any
            ' other check runs.
            If (_Id_Registro = 0 OrElse CStr(txtNroDoc.EditValue) <> CStr(BE.Documento_Identidad)) AndAlso ClienteVendedor_BL.Validar_Vendedor_NroDoc(txtNroDoc.EditValue) Then
                AlertControl1.Show(Me, "Denegado", "El documento de identidad ya fue registrado.", "", My.Resources.problema)
                Exit Sub
            End If

            ' The rules configured on the controls run only after the duplicate-document check has
            ' passed.
            If DxValidationProvider1.Validate = False Then
                Exit Sub
            End If

            If chkMayorista.EditValue = "S" Then

                ' Each flag drops to 0 when its combo has no value, a zero value or blank text.
                ' Val("") is 0, so the blank strings set by chkMayorista_EditValueChanged count as
                ' missing. The checks then report zone, area and module in that order and stop at
                ' the first one missing.
                Dim ceduma As Integer
                ceduma = 1

                Dim cedua As Integer
                cedua = 1

                Dim cedum As Integer
                cedum = 1

                If cbZona Is Nothing Or cbZona.EditValue Is Nothing Or Val(cbZona.EditValue) = 0 Or cbZona.Text = "" Then
                    ceduma = 0
                End If

                If cbArea Is Nothing Or cbArea.EditValue Is Nothing Or Val(cbArea.EditValue) = 0 Or cbArea.Text = "" Then
                    cedua = 0
                End If

                If cbModulo Is Nothing Or cbModulo.EditValue Is Nothing Or Val(cbModulo.EditValue) = 0 Or cbModulo.Text = "" Then
                    cedum = 0
                End If

                If ceduma = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar una Zona.", "", My.Resources.problema)
                    cbZona.Focus()
                    Exit Sub
                End If

                If cedua = 0 Then
                    cbArea.Focus()
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar una Area.", "", My.Resources.problema)
                    Exit Sub
                End If

                If cedum = 0 Then
                    cbModulo.Focus()
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un Modulo.", "", My.Resources.problema)
                    Exit Sub
                End If
            End If

            ' For a new record this stays 0.
            BE.Codigo_Vendedor = _Id_Registro
            BE.Vendedor = txtDesc.EditValue
            BE.Abreviado = ""
            BE.Documento_Identidad = txtNroDoc.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            ' An empty client code is stored as 0.
            BE.Idpersona = IIf(cboCliente.Codigo = "", 0, cboCliente.Codigo)
            BE.Telefono = txtTelefono.EditValue
            BE.flag_mayorista = chkMayorista.EditValue

            ' When the flag is not "S", the three ids are cleared so that a non-wholesale seller
            ' keeps no location.
            If chkMayorista.EditValue = "S" Then
                BE.idzona = cbZona.EditValue
                BE.idarea = cbArea.EditValue
                BE.idmodulo = cbModulo.EditValue
            Else
                BE.idzona = Nothing
                BE.idarea = Nothing
                BE.idmodulo = Nothing
            End If

            ' On success the form closes. On failure it stays open with the user's input intact,
            ' so the save can be retried.
            If Id_Registro = 0 Then
                If ClienteVendedor_BL.Nuevo(BE, False) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Vendedor: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If ClienteVendedor_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Vendedor: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub VendedorEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The credential decides the identity label. Only AlbeLor shows the reference client
        ' picker, which starts hidden.
        Select Case General.CredencialSistema
            Case General.eCredencial.AlbeLor

                lblTipoIdentidad.Text = "DNI :"
                lblCliente.Visible = True
                cboCliente.Visible = True

            ' ElreTo gets the CI label. Any other credential gets DNI, as AlbeLor does, but
            ' without the client picker.
            Case General.eCredencial.ElreTo
                lblTipoIdentidad.Text = "CI  :"
            Case Else
                lblTipoIdentidad.Text = "DNI :"
        End Select


    End Sub

    ''' <summary>
    ''' The zone value is normalised to a string, with Nothing or "" mapped to "0", so CInt never
    ''' receives a blank. For example, EditValue 3 reloads the areas filtered to zone 3. Clearing
    ''' the zone leaves the previous area list in place.
    ''' </summary>
    Private Sub cbZona_EditValueChanged(sender As Object, e As EventArgs) Handles cbZona.EditValueChanged
        Dim id_zona = "0"
        If cbZona.EditValue Is Nothing Then
            id_zona = "0"
        Else
            id_zona = cbZona.EditValue.ToString
        End If

        If id_zona = "" Then
            id_zona = "0"
        End If
        Dim evento As Integer
        evento = 1
        If cbZona Is Nothing Or cbZona.EditValue Is Nothing Or cbZona.Text = "" Or CInt(id_zona) = 0 Then
            evento = 0
        End If

        If evento > 0 Then
            cbArea.Properties.DataSource = Area_Comercial_BL.Listar_Todos(" b.idzona=" & cbZona.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Both the zone and the area are normalised the same way. The module list reloads only when
    ''' both are non-zero and both combos show text; for example, zone 2 with area 5 filters the
    ''' modules to that pair.
    ''' </summary>
    Private Sub cbArea_EditValueChanged(sender As Object, e As EventArgs) Handles cbArea.EditValueChanged

        Dim id_zona = "0"
        If cbZona.EditValue Is Nothing Then
            id_zona = "0"
        Else
            id_zona = cbZona.EditValue.ToString
        End If

        If id_zona = "" Then
            id_zona = "0"
        End If
        Dim id_area = "0"
        If cbArea.EditValue Is Nothing Then
            id_area = "0"
        Else
            id_area = cbArea.EditValue.ToString
        End If

        If id_area = "" Then
            id_area = "0"
        End If

        Dim cedu As Integer
        cedu = 1

        Dim ceda As Integer
        ceda = 1
        If cbZona Is Nothing Or cbZona.EditValue Is Nothing Or cbZona.Text = "" Or CInt(id_zona) = 0 Then
            cedu = 0
        End If

        If cbArea Is Nothing Or cbArea.EditValue Is Nothing Or cbArea.Text = "" Or CInt(id_area) = 0 Then
            ceda = 0
        End If

        If cedu > 0 And ceda > 0 Then
            cbModulo.Properties.DataSource = Modulo_Comercial_BL.Listar_Todos(" a.idzona=" & cbZona.EditValue & " and a.idarea = " & cbArea.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Setting the flag to "N" disables the location page and blanks all three combos. Those blank
    ''' values fire the zone and area handlers, but their zero checks stop any reload. Setting any
    ''' other value only re-enables the page and does not restore earlier selections.
    ''' </summary>
    Private Sub chkMayorista_EditValueChanged(sender As Object, e As EventArgs) Handles chkMayorista.EditValueChanged
        If chkMayorista.EditValue = "N" Then
            pageUbigeo.PageEnabled = False
            cbZona.EditValue = ""
            cbArea.EditValue = ""
            cbModulo.EditValue = ""
        Else
            pageUbigeo.PageEnabled = True
        End If
    End Sub
End Class
