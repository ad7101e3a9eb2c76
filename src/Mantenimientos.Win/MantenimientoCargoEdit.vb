' Provides a form for adding or editing one cargo record. On load, Inicio sets the captions and,
' for a nonzero Id_Registro, fetches the record through Cargo_BL into the editors. Grabar
' validates the input, copies it into the shared BE entity and rejects a name already in TBCargo.
' It then calls Nuevo or Actualiza depending on Id_Registro and closes the form on success.
' Callers set Id_Registro and TBCargo before the form loads.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class MantenimientoCargoEdit
    ''' <summary>
    ''' Shared by Inicio and Grabar; in edit mode it holds the fetched record, so fields Grabar does
    ''' not assign keep their loaded values.
    ''' </summary>
    Dim BE As New Mantenimiento_BE.CargoBE
    Dim IdAuditoria As Int32
   
    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            ValidaUsuario()
            
            ' An Int32 compared with Nothing tests for zero, which marks a new record; an
            ' Id_Registro of 5 instead gives the caption "Cargo (# 5)" and loads record 5.
            If _id_Registro = Nothing Then
                lbCargo.Caption = "Cargo"
                Me.Text = "Cargo"
            Else
                lbCargo.Caption = "Cargo (# " & _id_Registro & ")"
                Me.Text = "Cargo (# " & _id_Registro & ")"

                BE = Cargo_BL.Obtener(_id_Registro)

                txtCargo.EditValue = BE.Cargo
                txtCodigo.EditValue = BE.IdCargo

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub
    Public Sub Grabar()
        Try
            ' A failed validation stops here, before the duplicate check and any save.
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If
            BE.IdCargo = _id_Registro
            BE.Cargo = txtCargo.EditValue

            If Id_Registro = Nothing Then
                If Not IsNothing(TBCargo) Then
                    ' Doubling single quotes keeps a name such as O'Neil a valid filter literal;
                    ' any matching row is a duplicate, so the loop shows the alert and exits on
                    ' the first one.
                    For Each dr As DataRow In TBCargo.Select("CARGO='" & Replace(CStr(txtCargo.EditValue), "'", "''") & "'")
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una cargo duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(TBCargo) Then
                    ' In edit mode the record's own row is excluded by its code, so saving an
                    ' unchanged name is not treated as a duplicate.
                    For Each dr As DataRow In TBCargo.Select("CARGO='" & Replace(CStr(txtCargo.EditValue), "'", "''") & "' and IDCARGO <> " & txtCodigo.EditValue)
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una cargo duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            ' The form closes only after a successful save, so after a failure the user can retry.
            If Id_Registro = Nothing Then
                If Cargo_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Cargo: " & txtCargo.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Cargo_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Cargo: " & txtCargo.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    ''' <summary>
    ''' Zero means a new record; nonzero is the key of the record being edited.
    ''' </summary>
    Private _id_Registro As Int32
    Public Property Id_Registro() As Int32
        Get
            Return _id_Registro
        End Get
        Set(ByVal value As Int32)
            _id_Registro = value
        End Set
    End Property
    ''' <summary>
    ''' When this is Nothing, Grabar skips the duplicate check.
    ''' </summary>
    Private _TBCargo As DataTable
    Public Property TBCargo() As DataTable
        Get
            Return _TBCargo
        End Get
        Set(ByVal value As DataTable)
            _TBCargo = value
        End Set
    End Property

    Private Sub MantenimientoCargoEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
End Class
