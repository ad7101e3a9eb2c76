' Loads the zone lookup, and when editing fills the name and, if the caller gave no zone, the zone
' from the matching TBArea row. Grabar checks the input against TBArea, then updates or inserts
' through Area_Comercial_BL and closes the form only when that call returns without error.
Imports TelviZo.BusinessLogic

''' <summary>Creates (Id_Registro 0) or renames a commercial area of a zone. TBArea is the list's table: the edited row
''' is read from it and a name already used in the same zone is refused.</summary>
Public Class Man_Area_Comercial_Edit

    Public Property Id_Registro As Integer
    Public Property Id_Zona As Integer
    Public Property TBArea As DataTable

    Private Sub Man_Area_Comercial_Edit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtArea.Properties.CharacterCasing = CharacterCasing.Upper
        txtArea.Properties.MaxLength = 100
        Try
            cboZona.Properties.DataSource = Zonas_Comercial_BL.Listar_Todos("")
            cboZona.Properties.DisplayMember = "zona"
            cboZona.Properties.ValueMember = "idzona"
            cboZona.Properties.ShowHeader = False
            cboZona.Properties.Columns.Clear()
            cboZona.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("zona", ""))
            ' With no TBArea, no idarea column or no matching row, the name stays empty and the
            ' zone keeps Id_Zona.
            If Id_Registro > 0 AndAlso TBArea IsNot Nothing AndAlso TBArea.Columns.Contains("idarea") Then
                For Each r As DataRow In TBArea.Select("idarea = " & Id_Registro)
                    txtArea.EditValue = r("area")
                    ' A zone set by the caller before Load wins over the row's zone.
                    If Id_Zona = 0 Then Id_Zona = CInt(r("idzona"))
                Next
            End If
            If Id_Zona > 0 Then cboZona.EditValue = Id_Zona
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        ' A null value becomes empty, and trimming makes a name of only spaces count as empty.
        Dim area = CStr(If(txtArea.EditValue, "")).Trim()
        If Val(cboZona.EditValue) = 0 OrElse area = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Zona y el Area.", "", My.Resources.problema)
            Exit Sub
        End If
        If TBArea IsNot Nothing AndAlso TBArea.Columns.Contains("idarea") Then
            For Each r As DataRow In TBArea.Rows
                ' The record's own row is skipped, so keeping its current name passes. Renaming
                ' idarea 5 to NORTE in zone 2 is refused if idarea 7 in zone 2 is already NORTE.
                If CInt(r("idarea")) <> Id_Registro AndAlso CInt(r("idzona")) = CInt(Val(cboZona.EditValue)) AndAlso CStr(r("area")) = area Then
                    AlertControl1.Show(Me, "Denegado", "El Area ya existe en la Zona.", "", My.Resources.problema)
                    Exit Sub
                End If
            Next
        End If
        Try
            If Id_Registro > 0 Then
                Area_Comercial_BL.Actualiza(Id_Registro, cboZona.EditValue, area)
            Else
                ' The new id is kept in Id_Registro, so the caller can read it after the form
                ' closes.
                Id_Registro = Area_Comercial_BL.Nuevo(cboZona.EditValue, area)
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
