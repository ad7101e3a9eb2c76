' Fills the three lookup lists on Load and, for an existing location, its stored values. Grabar
' builds a new entity from the controls, validates it, then creates or updates. Each refusal
' leaves the form open with a message, and the form closes only once the business call returns
' without throwing.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Creates (Id_Registro 0) or edits a location: its name, kind, the location it belongs to and the branch placed
''' in it. TBLocalizacion is the list's table: a zone name already listed is refused for another location.</summary>
Public Class Man_Localizacion_Edit

    Public Property Id_Registro As Integer
    Public Property TBLocalizacion As DataTable

    ''' <summary>
    ''' Shared setup for the three lookups: one column showing the display field, no header, and a
    ''' blank NullText so an unset value shows as empty.
    ''' </summary>
    Private Shared Sub Preparar(ByVal cbo As DevExpress.XtraEditors.LookUpEdit, ByVal Tabla As DataTable, ByVal Texto As String, ByVal Valor As String)
        cbo.Properties.DataSource = Tabla
        cbo.Properties.DisplayMember = Texto
        cbo.Properties.ValueMember = Valor
        cbo.Properties.ShowHeader = False
        cbo.Properties.NullText = ""
        cbo.Properties.Columns.Clear()
        cbo.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(Texto, ""))
    End Sub

    Private Sub Man_Localizacion_Edit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtLocalizacion.Properties.CharacterCasing = CharacterCasing.Upper
        txtLocalizacion.Properties.MaxLength = 150
        Try
            Preparar(cboTipo, Tipo_Localizacion_BL.Listar_Tipo_Localizacion(), "TIPO_LOCALIZACION", "IDTIPO_LOCALIZACION")
            Preparar(cboPadre, Localizacion_BL.Lista_CB(), "localizacion", "idlocalizacion")
            Preparar(cboSucursal, Sucursal_BL.Lista_CB(False), "sucursal", "idsucursal")
            If Id_Registro > 0 Then
                Dim BE = Localizacion_BL.Obtener(Id_Registro)
                txtLocalizacion.EditValue = BE.Localizacion
                cboTipo.EditValue = BE.IdTipoLocalizacion
                ' A parent or branch of 0 means none, so that lookup is left unset and shows
                ' blank.
                If BE.IdLocalizacionPadre > 0 Then cboPadre.EditValue = BE.IdLocalizacionPadre
                If BE.IdSucursal > 0 Then cboSucursal.EditValue = BE.IdSucursal
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Dim BE As New Localizacion_BE
        BE.IdLocalizacion = Id_Registro
        BE.Localizacion = CStr(If(txtLocalizacion.EditValue, "")).Trim()
        ' Val turns an unset lookup into 0. A location without parent or branch is saved with 0
        ' there, while a type of 0 is refused below.
        BE.IdTipoLocalizacion = CInt(Val(cboTipo.EditValue))
        BE.IdLocalizacionPadre = CInt(Val(cboPadre.EditValue))
        BE.IdSucursal = CInt(Val(cboSucursal.EditValue))
        If BE.Localizacion = "" OrElse BE.IdTipoLocalizacion = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Localizacion y su Tipo.", "", My.Resources.problema)
            Exit Sub
        End If
        ' For a new location both values can be 0, meaning no parent, so the check needs
        ' Id_Registro above 0 to avoid refusing that case.
        If BE.IdLocalizacionPadre = Id_Registro AndAlso Id_Registro > 0 Then
            AlertControl1.Show(Me, "Denegado", "La Localizacion no puede pertenecer a si misma.", "", My.Resources.problema)
            Exit Sub
        End If
        If TBLocalizacion IsNot Nothing AndAlso TBLocalizacion.Columns.Contains("IDZONA") Then
            For Each r As DataRow In TBLocalizacion.Rows
                ' Appending "" turns a DBNull id or name into text, so such rows give 0 and are
                ' skipped. When editing id 7 as "ALMACEN", a row with IDZONA 7 is its own and
                ' passes, while IDZONA 9 named "ALMACEN" refuses the save. Names are compared
                ' exactly, and only the typed one is trimmed.
                If Val(r("IDZONA") & "") > 0 AndAlso CInt(r("IDZONA")) <> Id_Registro AndAlso CStr(r("ZONA") & "") = BE.Localizacion Then
                    AlertControl1.Show(Me, "Denegado", "La Localizacion ya existe.", "", My.Resources.problema)
                    Exit Sub
                End If
            Next
        End If
        Try
            If Id_Registro > 0 Then
                Localizacion_BL.Actualiza(BE)
            Else
                ' Id_Registro takes the new id from Nuevo, so a caller reading it after the form
                ' closes gets the created location.
                Id_Registro = Localizacion_BL.Nuevo(BE)
            End If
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
