' Edit form for one gerencia record. On load it either starts blank when Id_Registro is zero, or
' fetches the record through Gerencia_BL and fills the text boxes. Saving first validates the
' inputs. It then rejects a name already present in the caller-supplied TBGerencia table, and
' calls Gerencia_BL.Nuevo or Actualiza depending on Id_Registro. The form closes only when that
' call succeeds, and errors are shown through AlertControl1 rather than rethrown.
Imports DevExpress

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.SqlClient

Public Class MantenimientoGerenciaEdit

    ''' <summary>
    ''' Shared entity: Inicio replaces it with the loaded record, and Grabar overwrites its fields
    ''' before passing it to the business layer.
    ''' </summary>
    Private BE As New Mantenimiento_BE.GerenciaBE
    Private IdAuditoria As Integer

    ''' <summary>
    ''' Existing gerencias, optionally set by the caller; used only for the duplicate-name check,
    ''' which is skipped when this is Nothing.
    ''' </summary>
    Private _TBGerencia As DataTable
    Public Property TBGerencia() As DataTable
        Get
            Return _TBGerencia
        End Get
        Set(ByVal value As DataTable)
            _TBGerencia = value
        End Set
    End Property

    ''' <summary>
    ''' Zero means a new record; any other value is the key that is loaded in Inicio and updated in
    ''' Grabar.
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
            If _id_Registro = 0 Then
                lbGerencia.Caption = "Gerencia"
                Me.Text = "Gerencia"
            Else
                lbGerencia.Caption = "Gerencia (# " & _id_Registro & ")"
                Me.Text = "Gerencia (# " & _id_Registro & ")"
                ' Assigning the loaded entity to BE keeps any fields the form does not show, so
                ' they are sent back unchanged on update.
                BE = Gerencia_BL.Obtener(_id_Registro)
                txtGerencia.EditValue = BE.Gerencia
                txtCodigo.EditValue = BE.IdGerencia
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Grabar()
        Try
            If Not DxValidationProvider1.Validate Then Exit Sub
            BE.IdGerencia = _id_Registro
            BE.Gerencia = txtGerencia.EditValue

            If Id_Registro = 0 Then
                If Not IsNothing(TBGerencia) Then
                    Dim fila As DataRow
                    Dim filas As DataRow()
                    ' Quotes are doubled so a name containing an apostrophe still forms a valid
                    ' filter. Any matching row means a duplicate, so the loop alerts and exits on
                    ' its first row.
                    filas = TBGerencia.Select("GERENCIA='" & Convert.ToString(txtGerencia.EditValue).Replace("'", "''") & "'")
                    For Each fila In filas
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una gerencia duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If


            Else
                If Not IsNothing(TBGerencia) Then
                    Dim fila As DataRow
                    Dim filas As DataRow()
                    ' The row being edited is excluded by its own id, taken from txtCodigo as
                    ' filled in Inicio. For example, editing id 5 named "Ventas" ignores row 5 but
                    ' still rejects another row named "Ventas".
                    filas = TBGerencia.Select("GERENCIA='" & Convert.ToString(txtGerencia.EditValue).Replace("'", "''") & "' and IDGERENCIA <> " & txtCodigo.EditValue)
                    For Each fila In filas
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una gerencia duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            If Id_Registro = 0 Then
                ' On failure the form stays open with the entered values, so the user can retry.
                If Gerencia_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Gerencia: " & txtGerencia.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Gerencia_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Gerencia: " & txtGerencia.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Inicio runs here, so Id_Registro must be set before the form is shown.
    ''' </summary>
    Private Sub MantenimientoGerenciaEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
End Class
