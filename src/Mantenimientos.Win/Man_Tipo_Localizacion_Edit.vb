' Edit form for one location-type record. On load, Inicio gives the three radio options their
' level values and, when Id_Registro is nonzero, fills the name box and the radio group from the
' record fetched by the business layer. Grabar validates the input, copies it into the shared BE
' entity and, for a new record, rejects a name already in the caller-supplied TBTipoLocalizacion.
' It then inserts or updates, and closes the form when the save succeeds.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Tipo_Localizacion_Edit
#Region "Propiedades"
    ''' <summary>
    ''' Shared by Inicio and Grabar. In edit mode it is replaced by the loaded entity, so Actualiza
    ''' receives that entity's other fields unchanged along with the edited name and level.
    ''' </summary>
    Private BE As New TipoLocalizacion_BE

    ''' <summary>
    ''' Used only for the duplicate-name check on new records. When it is Nothing, that check is
    ''' skipped.
    ''' </summary>
    Private _TBTipoLocalizacion As DataTable
    Public Property TBTipoLocalizacion() As DataTable
        Get
            Return _TBTipoLocalizacion
        End Get
        Set(value As DataTable)
            _TBTipoLocalizacion = value
        End Set
    End Property
    Private _Id_Registro As Integer

    ''' <summary>
    ''' Zero puts the form in new-record mode; any other value is the key passed to Obtener. It must
    ''' be set before the form loads, because Load reads it.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
#End Region


#Region "Procedimientos"
    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        ' These values are assigned at run time so that RadioGroup1.EditValue yields a level
        ' value, which Grabar parses into BE.Nivel.
        RadioGroup1.Properties.Items.Item(0).Value = General.eNivelTipoLocalizacion.Raiz
        RadioGroup1.Properties.Items.Item(1).Value = General.eNivelTipoLocalizacion.Intermedio
        RadioGroup1.Properties.Items.Item(2).Value = General.eNivelTipoLocalizacion.Ultimo_Nivel

        Try
            ValidaUsuario()
            If _Id_Registro = 0 Then
                lblTipoLocalizacion.Caption = "TipoLocalizacion"
                Text = "Tipo Localizacion"
                RadioGroup1.SelectedIndex = 0
            Else
                lblTipoLocalizacion.Caption = "TipoLocalizacion (# " & _Id_Registro & ")"
                Text = "Tipo Localizacion (# " & _Id_Registro & ")"
                BE = Tipo_Localizacion_BL.Obtener(_Id_Registro)
                txtTipoLocalizacion.EditValue = BE.Tipo_Localizacion
                RadioGroup1.EditValue = BE.Nivel
                ' The index is taken as Nivel - 1; for example, Nivel 2 selects index 1, the
                ' second option.
                RadioGroup1.SelectedIndex = BE.Nivel - 1
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try
            Dim rowsTI As DataRow()
            Dim rowTI As DataRow

            ' On failed validation the method returns quietly, before BE is touched.
            If Not DxValidationProvider1.Validate() Then
                Exit Sub
            End If
            ' If no option holds a parseable value, Parse throws and the catch block shows the
            ' support alert.
            BE.Nivel = Integer.Parse(RadioGroup1.EditValue)
            BE.Tipo_Localizacion = txtTipoLocalizacion.EditValue

            If Id_Registro = 0 Then
                If Not IsNothing(Me.TBTipoLocalizacion) Then
                    ' Single quotes are doubled so that a name like O'Brien is filtered as
                    ' 'O''Brien'. Appending "" turns a Nothing value into an empty string.
                    rowsTI = TBTipoLocalizacion.Select("TIPO_LOCALIZACION='" & Replace(txtTipoLocalizacion.EditValue & "", "'", "''") & "'")

                    ' Any match shows the alert and exits, so the loop body runs at most once.
                    For Each rowTI In rowsTI
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una zona duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If

            End If

            If Id_Registro = 0 Then
                ' The form closes only on success; when the call returns False it stays open with
                ' the input intact.
                If Tipo_Localizacion_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Localización: " & txtTipoLocalizacion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Tipo_Localizacion_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Localización: " & txtTipoLocalizacion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region


    Private Sub btnGrabar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    ''' <summary>
    ''' Inicio runs here, so Id_Registro must be set before the form is shown.
    ''' </summary>
    Private Sub Man_Tipo_Localizacion_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()

    End Sub
End Class
