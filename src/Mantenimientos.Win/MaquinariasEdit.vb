' A create-or-edit form for one machinery record. The caller sets Id_Registro before the form
' loads. On Load, Inicio treats 0 as a new record; any other value is fetched through
' ConsumoMaquinaria_BL.traerMaquinariaPorID2, and the editors are filled from it. Grabar validates
' the editors, copies them into the same BE object, then calls nuevo or actualizar depending on
' Id_Registro, and closes only on success.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class MaquinariasEdit

#Region "Variables"
    ''' <summary>
    ''' Shared by Inicio and Grabar. In edit mode, Inicio replaces it with the loaded entity, so
    ''' Grabar overwrites only the seven edited fields and leaves any other loaded values in place.
    ''' </summary>
    Private BE As New Maquinarias_BE
    ''' <summary>
    ''' Taken from the loaded record in Inicio; it stays 0 for a new record.
    ''' </summary>
    Private IdAuditoria As Integer
#End Region

#Region "Propiedades"
    Private _Id_Registro As Integer
    ''' <summary>
    ''' Read only once, by Inicio during Load, so it must be set before the form is shown. 0 means a
    ''' new record.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As Integer)
            _Id_Registro = Value
        End Set
    End Property

#End Region

#Region "Botones"

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

#Region "Eventos"
    Private Sub Man_Marca_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
#End Region

#Region "Metodos"


    Public Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Close()
    End Sub

    Public Sub Inicio()
        Try
            ValidaUsuario()

            ' For a new record the editors stay empty and BE remains a fresh Maquinarias_BE.
            If _Id_Registro = 0 Then
                lbMarca.Caption = "Marca"
                Me.Text = "Marca"
            Else
                ' For example, Id_Registro 15 gives the caption "Marca (# 15)".
                lbMarca.Caption = "Marca" & " (# " & _Id_Registro & ")"
                Me.Text = "Marca" & " (# " & _Id_Registro & ")"

                BE = ConsumoMaquinaria_BL.traerMaquinariaPorID2(_Id_Registro)
                txtDescripcion.EditValue = BE.Descripcion
                txtModelo.EditValue = BE.Modelo
                chEstado.EditValue = BE.Codigo_estado

                txtCodigo.EditValue = BE.Codigo
                txtMarca.EditValue = BE.Marca
                txtSerie.EditValue = BE.Serie

                IdAuditoria = BE.Idauditoria
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' On a validation failure the method returns without an alert or a save, and the form
            ' stays open.
            If Not DxValidationProvider1.Validate Then
                Return
            End If

            ' For a new record this writes 0.
            BE.Idmaquinaria = _Id_Registro
            BE.Marca = txtMarca.EditValue
            BE.Modelo = txtModelo.EditValue
            BE.Codigo_estado = chEstado.EditValue
            BE.Serie = txtSerie.EditValue
            BE.Codigo = txtCodigo.EditValue
            BE.Descripcion = txtDescripcion.EditValue

            ' The same Id_Registro that chose the load path in Inicio chooses between insert and
            ' update here.
            If Me.Id_Registro = 0 Then
                If ConsumoMaquinaria_BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Maquinaria.", "", My.Resources.ok)
                    ' Closing only after a successful save keeps the user's entries when the save
                    ' fails.
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If ConsumoMaquinaria_BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Maquinaria", "", My.Resources.ok)
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any exception, including one from the business layer, shows its message and leaves
            ' the form open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region


End Class
