' Form for creating or editing a single division record. On load, Inicio reads Id_Registro: zero
' means a new record, and any other value fetches that record through Division_BL.Obtener and
' fills the name and code fields. Grabar validates the input, checks the name against the
' TBDivision table supplied by the caller, then calls Nuevo or Actualiza and closes the form on
' success. The caller should set Id_Registro and TBDivision before the form loads.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class MantenimientoDivisionEdit
    ''' <summary>
    ''' When editing, Inicio replaces this with the fetched record; Grabar overwrites its id and
    ''' name before saving.
    ''' </summary>
    Private BE As New Mantenimiento_BE.DivisionBE

    Dim IdAuditoria As Integer
    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try

            Call ValidaUsuario()
            ' Zero marks a new record, so nothing is fetched and the fields stay empty.
            If _id_Registro = 0 Then
                lbDivision.Caption = "Division"
                Me.Text = "Division"
            Else
                lbDivision.Caption = "Division (# " & _id_Registro & ")"
                Me.Text = "Division (# " & _id_Registro & ")"
                BE = Division_BL.Obtener(_id_Registro)
                Me.txtDivision.EditValue = BE.Division
                Me.txtCodigo.EditValue = BE.IdDivision
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' Stops before BE is touched if any field rule fails.
            If Not Me.DxValidationProvider1.Validate Then Exit Sub
            BE.IdDivision = _id_Registro
            BE.Division = Me.txtDivision.EditValue

            If Me.Id_Registro = 0 Then
                ' With no table supplied, the duplicate check is skipped and saving goes ahead.
                If Not IsNothing(Me.TBDivision) Then
                    ' Single quotes are doubled so the filter stays valid, e.g. O'Neil becomes
                    ' 'O''Neil'.
                    Dim omisionRows As DataRow() = TBDivision.Select("DIVISION='" & Replace(CStr(Me.txtDivision.EditValue), "'", "''") & "'")

                    ' The loop only tests for any match: the first matching row raises the alert
                    ' and leaves without saving.
                    For Each omisionRow As DataRow In omisionRows
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una division duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(Me.TBDivision) Then
                    ' The record's own row is excluded by IDDIVISION, so saving id 5 unchanged as
                    ' "Norte" passes unless another row is also named "Norte".
                    Dim omisionRows As DataRow() = TBDivision.Select("DIVISION='" & Replace(CStr(Me.txtDivision.EditValue), "'", "''") & "' and IDDIVISION <> " & Me.txtCodigo.EditValue)

                    For Each omisionRow As DataRow In omisionRows
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una division duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            ' The form closes only when the business call returns True; on False it stays open so
            ' the user can try again.
            If Me.Id_Registro = 0 Then
                If Division_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Division: " & Me.txtDivision.EditValue, "Ok", My.Resources.ok)
                    Call Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Division_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Division: " & Me.txtDivision.EditValue, "Ok", My.Resources.ok)
                    Call Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

    Private Sub MantenimientoDivisionEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub

    ''' <summary>
    ''' Read by Inicio during Load, so it has to be assigned before the form is shown.
    ''' </summary>
    Private _id_Registro As Integer
    Public Property Id_Registro() As Integer
        Get
            Return _id_Registro
        End Get
        Set(ByVal value As Integer)
            _id_Registro = value
        End Set
    End Property
    ''' <summary>
    ''' Existing divisions with DIVISION and IDDIVISION columns, used only for the duplicate-name
    ''' check in Grabar.
    ''' </summary>
    Private _TBDivision As DataTable
    Public Property TBDivision() As DataTable
        Get
            Return _TBDivision
        End Get
        Set(ByVal value As DataTable)
            _TBDivision = value
        End Set
    End Property
End Class
