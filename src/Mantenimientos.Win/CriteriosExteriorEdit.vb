' Edits one CriteriosExterior_BE record. On load it either sets defaults for a new record (Id 0)
' or fetches the record through CriteriosExterior_BL and copies its values into the form's
' controls. Copying goes both ways by reflection: each entity property is paired with the
' top-level control whose Tag holds the property's name. Saving copies control values back into
' the entity, calls nuevo or actualizar depending on Id, and closes the form only when that call
' succeeds.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class CriteriosExteriorEdit

    Dim BE As New CriteriosExterior_BE
    Dim TB As New DataTable
    Dim BL As New CriteriosExterior_BL

    Private _id As Integer
    ''' <summary>
    ''' Zero means a new record. Any other value is the key passed to traerPorID and makes guardar
    ''' call actualizar instead of nuevo. It must be set before the form loads, because Load reads
    ''' it.
    ''' </summary>
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

#Region "Funciones del Sistema"

    Public Sub inicio()
        Try
            '------------------------------------------debe ir en toda clase de Edicion
            'obtenga la entidad
            If Id = 0 Then
                'aquí cargue otros valores por defecto
                chkActivo.EditValue = "01"
            Else
                BE = BL.traerPorID(Id)
                fillForm()
            End If
            'Entity >> Form 
        Catch ex As Exception
            ' A load failure shows an alert instead of throwing, so the form still opens, but
            ' without the record's values.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub fillForm()
        'Form << Entity
        For Each p As Reflection.PropertyInfo In BE.GetType.GetProperties
            ' Only direct children of the form are scanned, so a tagged editor inside a panel or
            ' group is never matched. For each property, the first listed editor whose Tag equals
            ' its name gets the value, and Exit For skips any later control with the same Tag.
            For Each co In Me.Controls
                'TIPOS
                If TypeOf co Is DevExpress.XtraEditors.CheckEdit Or TypeOf co Is DevExpress.XtraEditors.LookUpEdit Or _
                    TypeOf co Is DevExpress.XtraEditors.SimpleButton Or TypeOf co Is DevExpress.XtraEditors.DateEdit Or TypeOf co Is DevExpress.XtraEditors.SpinEdit Or TypeOf co Is DevExpress.XtraEditors.TextEdit Then
                    If p.Name = co.tag Then
                        co.editvalue = (p.GetValue(BE, Nothing))
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub

    Public Sub fillBE()
        'Entity << Form 
        For Each p As Reflection.PropertyInfo In BE.GetType.GetProperties
            For Each co In Me.Controls
                'TIPOS
                If TypeOf co Is DevExpress.XtraEditors.CheckEdit Or TypeOf co Is DevExpress.XtraEditors.LookUpEdit Or _
                    TypeOf co Is DevExpress.XtraEditors.SimpleButton Or TypeOf co Is DevExpress.XtraEditors.DateEdit Or TypeOf co Is DevExpress.XtraEditors.SpinEdit Or TypeOf co Is DevExpress.XtraEditors.TextEdit Then
                    If p.Name = co.tag Then
                        ' EditValue is passed through without conversion, so it must be assignable
                        ' to the property's type. Otherwise SetValue throws, and guardar reports
                        ' it in its error alert.
                        p.SetValue(BE, co.editvalue, Nothing)
                        Exit For
                    End If
                End If
            Next
        Next

    End Sub

    Public Sub producto()
        '---Puede crear control exclusivo de seleccion de productos dentro de cada objeto
        '   Consulte además "manual de estilos de control"
    End Sub

    Public Sub eliminar()
        '---eliminar
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Function validar() As Boolean
        '---Validar
        Return False
    End Function

    Public Sub guardar()
        Try
            ' A True result from validar cancels the save. As written, validar returns False, so
            ' every save goes on to preparar.
            If validar() Then
                Return
            End If
            preparar()
            If Id = 0 Then
                ' nuevo and actualizar report success as a Boolean. On False the form stays open,
                ' so the user can try again.
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag "1" is set before closing so that code still holding the form can tell
                    ' that the save succeeded.
                    Me.Tag = "1"
                    Me.Close()

                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub preparar()
        'prepara el objeto para guardar los datos
        fillBE()
    End Sub

    Public Sub validarUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

    Private Sub plantilla_editar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '--------------------------------------requerido
        inicio()
        '--------------------------------------fin require    
    End Sub

#Region "Botones del Sistema"

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

#End Region

End Class
