' Edits one vehicle record. Load fills the three lookups from Vehiculos_BL and, when Id is above
' 0, reads the stored vehicle into the editors; otherwise the year starts at the current one.
' Choosing a brand filters the model list. Grabar checks plate, type and brand, copies the editors
' onto BE, then updates or inserts and closes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Creates (Id 0) or edits a vehicle of the company: plate, type, brand, model, year, serial and comment.</summary>
Public Class UnidadVehicularEdit

    Public Property Id As Integer

    Private ReadOnly BL As New Vehiculos_BL
    ''' <summary>
    ''' Load replaces this with the stored vehicle and Grabar writes onto that same instance, so
    ''' properties Grabar does not set keep their loaded values.
    ''' </summary>
    Private BE As New Vehiculos_BE

    ''' <summary>
    ''' EditValue takes the Valor column while only the Texto column is shown; NullText "" leaves
    ''' the box blank when nothing matches.
    ''' </summary>
    Private Shared Sub Preparar(ByVal cbo As DevExpress.XtraEditors.LookUpEdit, ByVal Tabla As Object, ByVal Texto As String, ByVal Valor As String)
        cbo.Properties.DataSource = Tabla
        cbo.Properties.DisplayMember = Texto
        cbo.Properties.ValueMember = Valor
        cbo.Properties.ShowHeader = False
        cbo.Properties.NullText = ""
        cbo.Properties.Columns.Clear()
        cbo.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(Texto, ""))
    End Sub

    Private Sub UnidadVehicularEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtPlaca.Properties.CharacterCasing = CharacterCasing.Upper
        txtPlaca.Properties.MaxLength = 20
        txtAnio.Properties.MaxValue = 2100
        Try
            Preparar(cboTipo, BL.traerTipos(), "TIPO_VEHICULO", "IDTIPO_VEHICULO")
            Preparar(cboMarca, BL.traerMarcas(), "MARCA", "IDMARCA_VEHICULO")
            ' Models are bound through a DataView because cboMarca_EditValueChanged finds and
            ' filters that view; bound as a bare table, the brand filter would do nothing.
            Preparar(cboModelo, New DataView(BL.traerModelos()), "MODELO_VEHICULO", "IDMODELO_VEHICULO")
            If Id > 0 Then
                BE = BL.traerVehiculoPorId(Id)
                txtPlaca.EditValue = BE.Placa
                cboTipo.EditValue = BE.Idtipo_vehiculo
                ' The brand is set before the model, so its change handler has already filtered
                ' the models when the stored model is selected.
                cboMarca.EditValue = BE.Idmarca_vehiculo
                cboModelo.EditValue = BE.Idmodelo_vehiculo
                txtAnio.EditValue = BE.Anio
                txtSerie.EditValue = BE.Serie
                txtComentario.EditValue = BE.Comentario
            Else
                txtAnio.EditValue = Now.Year
            End If
        Catch ex As Exception
            ' A failure only raises an alert; the form stays open with whatever was filled before
            ' it.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Only the models of the chosen brand are offered.</summary>
    Private Sub cboMarca_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboMarca.EditValueChanged
        Dim v = TryCast(cboModelo.Properties.DataSource, DataView)
        If v Is Nothing Then Exit Sub
        ' For example, brand 7 gives the filter IDMARCA_VEHICULO = 7; an empty brand gives 0.
        v.RowFilter = "IDMARCA_VEHICULO = " & CInt(Val(cboMarca.EditValue))
    End Sub

    Public Sub Grabar()
        ' Val gives 0 for an unselected lookup, which the type and brand checks rely on; the form
        ' stays open for correction.
        If CStr(If(txtPlaca.EditValue, "")).Trim() = "" OrElse Val(cboTipo.EditValue) = 0 OrElse Val(cboMarca.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Placa, el Tipo y la Marca.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            BE.Placa = CStr(txtPlaca.EditValue).Trim()
            BE.Idtipo_vehiculo = CInt(Val(cboTipo.EditValue))
            BE.Idmarca_vehiculo = CInt(Val(cboMarca.EditValue))
            ' Model is optional; with none chosen, Val stores 0.
            BE.Idmodelo_vehiculo = CInt(Val(cboModelo.EditValue))
            BE.Anio = CInt(Val(txtAnio.EditValue))
            BE.Serie = CStr(If(txtSerie.EditValue, "")).Trim()
            BE.Comentario = CStr(If(txtComentario.EditValue, ""))
            If Id > 0 Then
                BE.Idvehiculo = Id
                BL.actualizaVehiculo(BE)
            Else
                ' The new key is kept in Id, so the caller can read it after the form closes.
                Id = BL.nuevoVehiculo(BE)
            End If
            ' The form closes only when the save did not throw.
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
