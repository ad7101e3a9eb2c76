' Edits one work-area record through a DevExpress form, either creating a new one or updating an
' existing one. On load, CargarDatos uses the record id to pick the mode; in edit mode it fetches
' the entity and fillForm copies its properties into the editors. Grabar validates the editors,
' copies their values back into the same entity and hands it to the business layer. Every
' exception is shown through AlertControl1 instead of being rethrown.
Imports System.Reflection
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Area_Trabajo_Edit
    ''' <summary>
    ''' Holds the entity loaded in edit mode and reused by Grabar, so any property Grabar does not
    ''' assign keeps its loaded value.
    ''' </summary>
    Private BE As New Area_Trabajo_BE
    Private IdAuditoria As Integer

    Private _Id_Registro As String

    ''' <summary>
    ''' Set this before the form loads: CargarDatos reads it to choose create or edit mode, and
    ''' Grabar reads it again to choose between Nuevo and Actualiza.
    ''' </summary>
    Public Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub fillForm()
        ' Matches each entity property to a direct child editor whose Tag holds the property name;
        ' for example, a property descripcion fills the editor tagged "descripcion". Editors
        ' nested inside containers are not visited.
        For Each pi As PropertyInfo In BE.GetType.GetProperties
            For Each ControlEntrada As Object In MyBase.Controls
                If TypeOf ControlEntrada Is DevExpress.XtraEditors.CheckEdit Or TypeOf ControlEntrada Is DevExpress.XtraEditors.LookUpEdit Or TypeOf ControlEntrada Is DevExpress.XtraEditors.SimpleButton Or TypeOf ControlEntrada Is DevExpress.XtraEditors.DateEdit Or TypeOf ControlEntrada Is DevExpress.XtraEditors.SpinEdit Or TypeOf ControlEntrada Is DevExpress.XtraEditors.TextEdit Then
                    If pi.Name = ControlEntrada.tag Then
                        ' EditValue and Tag are reached through late binding, and Exit For stops
                        ' at the first matching editor for each property.
                        ControlEntrada.editvalue = pi.GetValue(BE, Nothing)
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub

    Sub CargarDatos()
        Try
            Valida_Usuario()
            ' A string that is Nothing also compares equal to "" in VB, so an unset id opens the
            ' form in create mode with the available flag defaulted to "S".
            If _Id_Registro = "" Then
                lbMarca.Caption = "Area de Trabajo"
                Me.Text = "Area de Trabajo"
                Me.chkFlagDisponible.EditValue = "S"
            Else
                lbMarca.Caption = "Area de Trabajo " + "(# " & _Id_Registro & ")"
                Me.Text = "Area de Trabajo" + " " + "(# " & _Id_Registro & ")"
                ' Replaces the default entity with the stored one, which fillForm then reads.
                BE = Area_Trabajo_BL.Obtener(_Id_Registro)
                fillForm()

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            ' Stops before any entity field is touched if an editor fails its validation rules.
            If DxValidationProvider1.Validate = False Then Exit Sub

            ' In create mode the key is copied from the unset id as well.
            BE.area_trabajo = _Id_Registro
            BE.descripcion = txtDesc.EditValue
            BE.codigo_estado = chEstado.EditValue
            BE.idauditoria = IdAuditoria
            BE.flag_disponible = chkFlagDisponible.EditValue
            BE.abreviado = txtAbreviado.EditValue
            BE.flag_partida_obra = chkPartidaObra.EditValue

            If Id_Registro = "" Then
                Dim blResultado As Boolean
                blResultado = Area_Trabajo_BL.Nuevo(BE)
                ' On success the form closes; on failure it stays open with the user's input so
                ' the save can be retried.
                If blResultado Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Area de Trabajo: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                Dim blResultado As Boolean
                blResultado = Area_Trabajo_BL.Actualiza(BE)
                If blResultado Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Area de Trabajo: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
