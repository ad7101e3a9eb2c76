' Loads zones and areas into two lookups and, when Id_Registro is above zero, fills the editors
' from the stored record. Choosing a zone filters the area list to that zone and clears an area
' that no longer fits. Grabar checks the required fields and duplicates, then inserts or updates
' through Modulo_Comercial_BL and closes. Errors are shown in an alert rather than thrown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Creates (Id_Registro 0) or edits a commercial module (zone, area of the zone, name). TBModulo is the list's
''' table: a name already used in the same area is refused.</summary>
Public Class Man_Modulo_Comercial_Edit

    Public Property Id_Registro As Integer
    Public Property TBModulo As DataTable

    Private TBAreas As DataTable

    ''' <summary>
    ''' Binds a lookup to a table and shows only its display column, with no header.
    ''' </summary>
    Private Shared Sub Preparar(ByVal cbo As DevExpress.XtraEditors.LookUpEdit, ByVal Tabla As Object, ByVal Texto As String, ByVal Valor As String)
        cbo.Properties.DataSource = Tabla
        cbo.Properties.DisplayMember = Texto
        cbo.Properties.ValueMember = Valor
        cbo.Properties.ShowHeader = False
        cbo.Properties.Columns.Clear()
        cbo.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(Texto, ""))
    End Sub

    Private Sub Man_Modulo_Comercial_Edit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtModulo.Properties.CharacterCasing = CharacterCasing.Upper
        txtModulo.Properties.MaxLength = 100
        Try
            TBAreas = Area_Comercial_BL.Listar_Todos("")
            Preparar(cboZona, Zonas_Comercial_BL.Listar_Todos(""), "zona", "idzona")
            ' Areas are wrapped in a DataView so the zone handler can filter them through
            ' RowFilter. TBAreas is set first because that handler exits while it is Nothing.
            Preparar(cboArea, New DataView(TBAreas), "area", "idarea")
            If Id_Registro > 0 Then
                Dim BE = Modulo_Comercial_BL.Obtener(Id_Registro)
                ' The zone is set before the area because changing the zone clears any area
                ' outside it. In the other order, the loaded area would be wiped.
                cboZona.EditValue = BE.IdZona
                cboArea.EditValue = BE.IdArea
                txtModulo.EditValue = BE.Modulo
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboZona_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.EditValueChanged
        If TBAreas Is Nothing Then Exit Sub
        Dim v = CType(cboArea.Properties.DataSource, DataView)
        ' Val turns Nothing into 0, so with no zone chosen the filter becomes "idzona = 0". Zone 3
        ' gives "idzona = 3".
        v.RowFilter = "idzona = " & CInt(Val(cboZona.EditValue))
        Dim esta = False
        For Each r As DataRowView In v
            If CInt(r("idarea")) = CInt(Val(cboArea.EditValue)) Then esta = True
        Next
        If Not esta Then cboArea.EditValue = Nothing
    End Sub

    Public Sub Grabar()
        Dim BE As New Modulo_Comercial_BE
        BE.IdModulo = Id_Registro
        BE.IdZona = CInt(Val(cboZona.EditValue))
        BE.IdArea = CInt(Val(cboArea.EditValue))
        ' If turns a Nothing value into "", so an empty editor ends up as "" after Trim.
        BE.Modulo = CStr(If(txtModulo.EditValue, "")).Trim()
        If BE.IdZona = 0 OrElse BE.IdArea = 0 OrElse BE.Modulo = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Zona, el Area y el Modulo.", "", My.Resources.problema)
            Exit Sub
        End If
        If TBModulo IsNot Nothing AndAlso TBModulo.Columns.Contains("idmodulo") Then
            For Each r As DataRow In TBModulo.Rows
                ' Skipping the record's own id lets an edit keep its name. The idarea cell goes
                ' through Val, so a null cell reads as 0.
                If CInt(r("idmodulo")) <> Id_Registro AndAlso Val(r("idarea") & "") = BE.IdArea AndAlso CStr(r("modulo")) = BE.Modulo Then
                    AlertControl1.Show(Me, "Denegado", "El Modulo ya existe en el Area.", "", My.Resources.problema)
                    Exit Sub
                End If
            Next
        End If
        Try
            If Id_Registro > 0 Then
                Modulo_Comercial_BL.Actualiza(BE)
            Else
                Id_Registro = Modulo_Comercial_BL.Nuevo(BE)
            End If
            ' The dialog closes only after a successful save. On an exception it stays open with
            ' its values intact.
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
