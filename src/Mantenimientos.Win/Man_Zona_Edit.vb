' Provides an edit form for one zone record. When Id_Registro is zero the form creates a new zone;
' otherwise Load fetches that record and saving updates it. The caller sets Id_Registro and,
' optionally, TBZonas before the form loads. Saving validates the fields and checks the name
' against TBZonas for duplicates. It then passes the shared BE entity to Zonas_BL.Nuevo or
' Actualiza and closes the form on success. Exceptions in Inicio and Grabar are caught and shown
' through AlertControl1 instead of propagating.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Zona_Edit
    ''' <summary>
    ''' Inicio fills BE from Zonas_BL.Obtener, and Grabar overwrites its IdZona and Zona before
    ''' passing it to the business layer.
    ''' </summary>
    Dim BE As New Zonas_BE
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Holds existing zones and is used only for the duplicate-name check in Grabar; when it is
    ''' Nothing, that check is skipped.
    ''' </summary>
    Private _TBZonas As DataTable
    ''' <summary>
    ''' Zero means a new zone; any other value is the IdZona that is loaded and later updated.
    ''' </summary>
    Private _Id_Registro As Integer

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    Public Property TBZonas() As DataTable
        Get
            Return _TBZonas
        End Get
        Set(ByVal value As DataTable)
            _TBZonas = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Zona_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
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
            ' For an existing record the caption shows its id, so Id_Registro 7 gives "Zona (#
            ' 7)".
            If _Id_Registro = 0 Then
                lbZona.Caption = "Zona"
                Me.Text = "Zona"
            Else
                lbZona.Caption = "Zona (# " & _Id_Registro & ")"
                Me.Text = "Zona (# " & _Id_Registro & ")"
                BE = Zonas_BL.Obtener(_Id_Registro)
                txtZona.EditValue = BE.Zona
                txtCodigo.EditValue = BE.IdZona
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' Returns before the duplicate check or save if the validation provider rejects any
            ' field.
            If Not DxValidationProvider1.Validate Then Exit Sub

            BE.IdZona = _Id_Registro
            BE.Zona = txtZona.EditValue

            If Id_Registro = 0 Then
                If Not (IsNothing(TBZonas)) Then
                    ' Single quotes are doubled so a name like O'Neil becomes 'O''Neil' and cannot
                    ' end the filter literal early. The loop exits on the first row found, so any
                    ' match blocks the save.
                    Dim DRRegistrosDuplicados() As DataRow = TBZonas.Select("zona='" & Replace(CStr(txtZona.EditValue), "'", "''") & "'")
                    For Each filaDuplicada As DataRow In DRRegistrosDuplicados
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una zona duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not (IsNothing(TBZonas)) Then
                    ' Rows whose idzona equals txtCodigo are excluded, so keeping the record's own
                    ' name is not reported as a duplicate.
                    Dim DRRegistrosDuplicadosEdit() As DataRow = TBZonas.Select("zona='" & Replace(CStr(txtZona.EditValue), "'", "''") & "' and idzona <> " & txtCodigo.EditValue)
                    For Each filaDuplicada As DataRow In DRRegistrosDuplicadosEdit
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una zona duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If


            ' Salir runs only after a successful save, so on failure the form stays open with the
            ' entered values.
            If Id_Registro = 0 Then
                If Zonas_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Zona: " & txtZona.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Zonas_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Zona: " & txtZona.EditValue, "Ok", My.Resources.ok)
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
