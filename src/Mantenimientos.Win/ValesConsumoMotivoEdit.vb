' Edit form for one ValesMotivo_BE record. On load it either starts a blank record or fetches one
' by Id through ValesMotivo_BL and copies its properties into the form's controls. Saving reverses
' that copy, writing control values back onto the entity, then inserts or updates depending on
' whether Id is zero. Controls and entity properties are paired only by matching a control's Tag
' to a property name, so a control without such a Tag is never filled or read.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class ValesConsumoMotivoEdit
    ''' <summary>
    ''' Entity shared by fillForm, fillBE and guardar; when editing, inicio replaces it with the
    ''' instance returned by traerPorID.
    ''' </summary>
    Private BE As ValesMotivo_BE = New ValesMotivo_BE
    Private TB As DataTable = New DataTable
    Private BL As ValesMotivo_BL = New ValesMotivo_BL
    ''' <summary>
    ''' Zero marks a new record; any other value is the key loaded in inicio and makes guardar
    ''' update instead of insert.
    ''' </summary>
    Private _id As Integer
    '****************************************
    'Procedimientos Generales
    '****************************************
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Public Sub inicio()
        Try

            ' Id must be assigned before the form loads, because the Load handler calls this
            ' method.
            If Id = 0 Then
                'nuevo registro
                chkActivo.EditValue = "01"
            Else
                'traemos los datos
                BE = BL.traerPorID(Id)
                'llenamos form
                fillForm()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub fillForm()
        Dim item As Reflection.PropertyInfo
        Dim obj As Object

        ' The outer loop walks the entity's properties and the inner loop walks only direct
        ' children of Me.Controls, so controls nested inside panels are never visited. Exit For
        ' leaves only the inner loop, so the first control whose Tag matches the property name
        ' receives the value.
        For Each item In BE.GetType.GetProperties()
            For Each obj In Me.Controls
                If TypeOf obj Is CheckEdit _
                    Or TypeOf obj Is LookUpEdit _
                    Or TypeOf obj Is SimpleButton _
                    Or TypeOf obj Is DateEdit _
                    Or TypeOf obj Is SpinEdit _
                    Or TypeOf obj Is TextEdit Then
                    If item.Name = obj.tag Then
                        ' Late-bound access to tag and editvalue works only because the object is
                        ' typed As Object.
                        obj.editvalue = item.GetValue(BE, Nothing)
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub

    Public Sub fillBE()
        Dim item As Reflection.PropertyInfo
        Dim obj As Object

        For Each item In BE.GetType.GetProperties()
            For Each obj In Me.Controls
                If TypeOf obj Is CheckEdit _
                    Or TypeOf obj Is LookUpEdit _
                    Or TypeOf obj Is SimpleButton _
                    Or TypeOf obj Is DateEdit _
                    Or TypeOf obj Is SpinEdit _
                    Or TypeOf obj Is TextEdit _
                    Or TypeOf obj Is UC_Buscador_Nuevo Then
                    If item.Name = obj.tag Then
                        ' PropertyInfo.SetValue does not convert types, so an EditValue of the
                        ' wrong type throws, and guardar's Catch shows that as an alert.
                        item.SetValue(BE, obj.editvalue, Nothing)
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub
    Public Sub producto()

    End Sub

    Public Sub eliminar()

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Function validar() As Boolean
        Return False
    End Function

    Public Sub guardar()
        Try
            ' Saving continues only when validar returns False. As written validar always returns
            ' False, so every save proceeds.
            If validar() = True Then
                Exit Sub
            End If

            ' The entity must be refreshed from the controls before it is passed to nuevo or
            ' actualizar.
            preparar()
            If Id = 0 Then
                'grabando datos
                If BL.nuevo(BE) = True Then
                    'registro nuevo
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' The form's Tag is set to "1" just before closing so the code that opened it
                    ' can tell a save succeeded. On failure the form stays open and Tag is
                    ' unchanged.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If

            Else
                'actualizando datos
                If BL.actualizar(BE) = True Then
                    'registro actualizado
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Exceptions from fillBE, nuevo or actualizar end up here and leave the form open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub preparar()
        fillBE()
    End Sub

    Public Sub validarUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    '****************************************
    'Manejo de Eventos
    '****************************************

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
End Class
