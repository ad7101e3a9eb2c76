' Edit form for one consumption voucher record, which binds controls to entity properties by
' matching each control's Tag to a property name. On load, inicio fills the currency lookup and,
' when Id is non-zero, fetches the entity and copies its properties into the controls. Saving runs
' validar, copies control values back into BE the same way, then inserts when Id is 0 or updates
' otherwise. A successful save sets the form's Tag to "1" and closes it, so Id must be assigned
' before the form loads.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic.Varios_BL
Imports DevExpress.XtraBars
Imports System.Reflection
Imports DevExpress.XtraTreeList

Public Class ValesConsumoEdit
    ''' <summary>
    ''' Shared by fillForm, fillBE and guardar; replaced by traerPorID when an existing record is
    ''' edited.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.ValesConsumo_BE
    Private TB As New DataTable
    Private TBMonedas As New DataTable
    Private BL As New TelviZo.BusinessLogic.ValesConsumo_BL
    ''' <summary>
    ''' Zero means a new record; any other value selects the record to load and later update.
    ''' </summary>
    Private _id As Int32 = 0

    Public Property Id() As Int32
        Get
            Return _id
        End Get
        Set(ByVal value As Int32)
            _id = value
        End Set
    End Property

    Public Sub inicio()

        Try
            TBMonedas = TelviZo.BusinessLogic.Varios_BL.ListaCBMonedas("", "")
            cbMoneda.Properties.DataSource = TBMonedas
            ' Selects the first currency row as the default, for both new and existing records,
            ' before fillForm may overwrite it.
            cbMoneda.ItemIndex = 0
            If Me.Id = 0 Then
                chkActivo.EditValue = "01"

            Else
                ' BE must be replaced before fillForm runs, because fillForm reads its values from
                ' BE.
                BE = BL.traerPorID(Me.Id)
                'Ejecuta el metodo para llenar el formulario
                fillForm()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub fillForm()
        Dim formControl As Object

        ' Only top-level controls in Me.Controls are searched, so a tagged control nested in a
        ' panel or group is never filled. Exit For stops at the first control whose Tag matches,
        ' so when two controls share a Tag only the first in collection order gets the value.
        For Each attr As System.Reflection.PropertyInfo In BE.GetType().GetProperties()
            For Each formControl In Me.Controls
                If TypeOf formControl Is CheckEdit Or TypeOf formControl Is LookUpEdit Or TypeOf formControl Is SimpleButton Or TypeOf formControl Is DateEdit Or TypeOf formControl Is SpinEdit Or TypeOf formControl Is TextEdit Then
                    If attr.Name = formControl.tag Then
                        formControl.editvalue = attr.GetValue(BE, Nothing)
                        Exit For
                    End If

                ElseIf TypeOf formControl Is UC_Buscador_Nuevo Then

                    If attr.Name = formControl.tag Then
                        ' Search controls take their value through codigo rather than EditValue.
                        formControl.codigo = attr.GetValue(BE, Nothing)
                        Exit For
                    End If

                End If
            Next
        Next

    End Sub

    Public Sub fillBE()
        Dim formControl As Object

        For Each attr As System.Reflection.PropertyInfo In BE.GetType().GetProperties()
            For Each formControl In Me.Controls
                ' SimpleButton is absent here, unlike in fillForm, so button values are shown but
                ' never written back.
                If TypeOf formControl Is CheckEdit Or TypeOf formControl Is LookUpEdit Or TypeOf formControl Is DateEdit Or TypeOf formControl Is SpinEdit Or TypeOf formControl Is TextEdit Then
                    If attr.Name = formControl.tag Then
                        If attr.PropertyType.Name = "Int32" Then
                            ' Int32 properties get an explicit conversion; for example, an
                            ' EditValue of "12" becomes 12. Any other property receives the raw
                            ' EditValue, so a type mismatch throws inside SetValue, and guardar
                            ' catches it.
                            attr.SetValue(BE, CType(formControl.editvalue, Int32), Nothing)
                        Else
                            attr.SetValue(BE, formControl.editvalue, Nothing)
                        End If
                        Exit For
                    End If
                ElseIf TypeOf formControl Is UC_Buscador_Nuevo Then
                    If attr.Name = formControl.tag Then
                        ' Search controls always map to Int32 properties here, whatever the
                        ' property's declared type.
                        attr.SetValue(BE, CType(formControl.codigo, Int32), Nothing)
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

    ''' <summary>
    ''' Returns True when validation fails. All three checks run, so several alerts can appear and
    ''' focus ends on the last failing field.
    ''' </summary>
    Public Function validar() As Boolean
        Dim flagError As Boolean = False

        If txtVale.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Nro de Vale", "", My.Resources.problema)
            txtVale.Focus()
            flagError = True

        End If

        If txtImporte.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Importe", "", My.Resources.problema)
            txtImporte.Focus()
            flagError = True

        End If

        ' Fails only when both Acreedor and Cliente are empty; either one is enough. And evaluates
        ' both sides.
        If txtAcreedor.EditValue = Nothing And cboCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Acreedor ó Cliente", "", My.Resources.problema)
            txtAcreedor.Focus()
            flagError = True

        End If

        Return flagError
    End Function

    Public Sub guardar()
        Try
            'Verificamos antes de guardar
            If validar() Then
                Exit Sub
            End If

            'Asignamos los datos del formulario a BE
            preparar()

            'Nuevo
            If Id = 0 Then
                If TelviZo.BusinessLogic.ValesConsumo_BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag becomes "1" only after a successful insert or update; a failed save
                    ' leaves the form open and Tag unchanged.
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
        fillBE()
    End Sub

    Public Sub validarUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load calls inicio once, so a later change to Id does not reload the form.
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
End Class
