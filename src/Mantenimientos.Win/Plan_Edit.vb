' Load fills the brand lookup and then fills the editors. A positive Id_Registro loads the plan
' through Planeamiento_BL into BE; otherwise only the dates get defaults. Grabar validates the
' editors, writes them back into that same BE, and then either updates the plan or inserts it and
' keeps the new id. A business-layer error shows an alert and leaves the form open.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Creates (Id_Registro 0) or edits the header of a purchase plan: title, brand, kind and period.</summary>
Public Class Plan_Edit

    ''' <summary>
    ''' Must be set before the form loads. After a new plan is saved it holds the id returned by
    ''' NuevoPlan, so the caller can read it after ShowDialog.
    ''' </summary>
    Public Property Id_Registro As Integer

    Private ReadOnly BL As New Planeamiento_BL
    ''' <summary>
    ''' On edit this is replaced by the loaded plan, so fields that Grabar does not set keep their
    ''' loaded values when the plan is updated.
    ''' </summary>
    Private BE As New Planeamiento_BE

    Private Sub Plan_Edit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtTitulo.Properties.MaxLength = 250
        txtTipo.Properties.MaxLength = 10
        txtTipo.Properties.CharacterCasing = CharacterCasing.Upper
        Try
            cboMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            cboMarca.Properties.DisplayMember = "marca"
            cboMarca.Properties.ValueMember = "codigo_marca"
            cboMarca.Properties.ShowHeader = False
            cboMarca.Properties.NullText = ""
            cboMarca.Properties.Columns.Clear()
            cboMarca.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("marca", ""))
            If Id_Registro > 0 Then
                BE = BL.TraerPlanPorId(Id_Registro)
                txtTitulo.EditValue = BE.TITULO
                cboMarca.EditValue = BE.CODIGO_MARCA
                txtTipo.EditValue = BE.TIPO_PLAN
                dteInicio.EditValue = BE.FECHA_INICIO
                dteFin.EditValue = BE.FECHA_FIN
            Else
                dteInicio.EditValue = Now.Date
                ' Opened on 15 March, the period defaults to 15 March through 15 September.
                dteFin.EditValue = Now.Date.AddMonths(6)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        ' An empty brand value gives Val 0, so a missing brand fails here along with an empty or
        ' blank title.
        If CStr(If(txtTitulo.EditValue, "")).Trim() = "" OrElse Val(cboMarca.EditValue) = 0 OrElse Not IsDate(dteInicio.EditValue) OrElse Not IsDate(dteFin.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Titulo, la Marca y las Fechas.", "", My.Resources.problema)
            Exit Sub
        End If
        ' Equal dates pass; only an end date before the start date is refused.
        If CDate(dteFin.EditValue) < CDate(dteInicio.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "La Fecha Fin no puede ser menor a la Fecha Inicio.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            BE.TITULO = CStr(txtTitulo.EditValue).Trim()
            BE.CODIGO_MARCA = CInt(Val(cboMarca.EditValue))
            BE.TIPO_PLAN = CStr(If(txtTipo.EditValue, "")).Trim()
            BE.FECHA_INICIO = CDate(dteInicio.EditValue).Date
            BE.FECHA_FIN = CDate(dteFin.EditValue).Date
            If Id_Registro > 0 Then
                BE.IDPLAN = Id_Registro
                BL.ActualizarPlan(BE)
            Else
                Id_Registro = BL.NuevoPlan(BE)
            End If
            ' Reached only when the save did not throw; on failure the entered values stay for a
            ' retry.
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
