' A form for creating or editing one incident type, with its name and estimated days. Before the
' form loads, the caller sets Id_Registro, and may also supply TBincidentes with the existing
' incident rows. On load, Inicio fetches the record if the form is editing one. Grabar validates
' the inputs and rejects names already in TBincidentes. It then inserts or updates through
' Incidentes_BL and closes the form only if that call succeeds.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Incidentes_Edit
#Region "Objetos"
    ''' <summary>
    ''' When editing, Inicio replaces this with the loaded entity. Grabar then overwrites only the
    ''' id, name and days, so any other loaded fields go back unchanged to Actualiza.
    ''' </summary>
    Dim BE As New Incidentes_BE

#End Region
#Region "Propiedades"

    Private IdAuditoria As Integer
    ''' <summary>
    ''' Used only for the duplicate-name check in Grabar. If it is Nothing, that check is skipped.
    ''' </summary>
    Property TBincidentes As DataTable

    ''' <summary>
    ''' Zero means a new record. Any other value is the id that Inicio loads on form Load and that
    ''' Grabar updates, so it must be set before the form is shown.
    ''' </summary>
    Public Property Id_Registro As Integer

#End Region
#Region "Eventos"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub Man_incidente_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
#End Region
#Region "Metodos"

    Public Sub ValidaUsuario()
        Try
        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try

            ValidaUsuario()

            ' For example, an Id_Registro of 7 gives the caption "Incidente (# 7)" and fills the
            ' fields from record 7.
            If _Id_Registro = 0 Then
                lblIncidente.Caption = "Incidente"
                Me.Text = "incidente"
            Else
                lblIncidente.Caption = "Incidente (# " & _Id_Registro & ")"
                Me.Text = "incidente (# " & _Id_Registro & ")"
                BE = Incidentes_BL.Obtener(_Id_Registro)
                txtIncidente.EditValue = BE.Tipo_incidente
                txtCodigo.EditValue = BE.IdIncidentes
                txtDiasEstimado.EditValue = BE.Dias_estimados
            End If

        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()

        Try


            ' If the validation provider's rules fail, the method exits here without showing an
            ' alert.
            If Not DxValidationProvider1.Validate() Then Exit Sub


            BE.IdIncidentes = _Id_Registro
            BE.Tipo_incidente = txtIncidente.EditValue
            BE.Dias_estimados = txtDiasEstimado.EditValue


            If txtIncidente.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Tipo Incidente.", "", My.Resources.problema)
                Exit Sub
            End If

            ' Zero or negative values such as -2 are rejected, while 0.5 passes. Non-numeric text
            ' makes CDec throw, and the Catch below shows it as an error alert.
            If CDec(txtDiasEstimado.EditValue) <= 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese un valor mayor a cero.", "", My.Resources.problema)
                Exit Sub
            End If

            If Id_Registro = 0 Then
                If Not IsNothing(TBincidentes) Then
                    ' Single quotes are doubled for the DataTable.Select filter syntax, so O'Brien
                    ' becomes tipo_incidente='O''Brien'. The first matching row aborts the save.
                    For Each Row As DataRow In TBincidentes.Select("tipo_incidente='" & Replace(CStr(txtIncidente.EditValue), "'", "''") & "'")
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una incidente duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(TBincidentes) Then
                    ' This excludes the record's own row, so saving an unchanged name does not
                    ' count as a duplicate. txtCodigo holds the id that Inicio loaded.
                    For Each Row As DataRow In TBincidentes.Select("tipo_incidente='" & Replace(CStr(txtIncidente.EditValue), "'", "''") & "' and idincidente <> " & txtCodigo.EditValue)
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una incidente duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If

            End If


            ' Either branch closes the form only on success. After a failure the form stays open,
            ' so the user can try again.
            If Id_Registro = 0 Then
                If Incidentes_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo incidente: " & txtIncidente.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Incidentes_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el incidente: " & txtIncidente.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If


        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

#End Region


End Class
