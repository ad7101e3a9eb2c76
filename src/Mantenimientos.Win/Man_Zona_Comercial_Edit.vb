' Edit dialog for one commercial zone record, used both to create and to change a zone. On load,
' Inicio titles the form and, when Id_Registro is nonzero, fetches the record through
' Zonas_Comercial_BL.Obtener into the shared BE entity and fills the text boxes. Grabar validates
' the inputs and copies the id and name into BE. It then rejects a name already present in TBZonas
' and inserts or updates through the business layer, closing the form on success. Id_Registro and
' TBZonas must be set before the form loads, because Load reads Id_Registro.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class Man_Zona_Comercial_Edit

    ' Instancia a la clase Maestro
    Dim BE As New Zonas_Comercial_BE
    ' Creo una variable con el id de la tabla de la auditoria
    Dim IdAuditoria As Integer
    Private _TBZonas As System.Data.DataTable
    Private _Id_Registro As Integer
    ''' <summary>
    ''' Zero means a new zone; any other value is the id that is loaded and later updated.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
    ''' <summary>
    ''' Table of existing zones with zona and idzona columns, read only by the duplicate check in
    ''' Grabar; when it is Nothing that check is skipped.
    ''' </summary>
    Public Property TBZonas() As System.Data.DataTable
        Get
            Return _TBZonas
        End Get
        Set(ByVal value As System.Data.DataTable)
            _TBZonas = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Zona_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' Its Try block is empty, so calling it from Inicio has no effect on the form.
    ''' </summary>
    Sub ValidaUsuario()
        Try

        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sirve para iniciar todas las propiedades del negocio al abrir
    ''' el formulario
    ''' </summary>
    ''' <remarks>Areas de Aplicación:
    ''' * Iniciar el formulario de Titulo
    ''' * Iniciar el formulario en caso de edición</remarks>
    Sub Inicio()
        Try
            ValidaUsuario()
            ' For example, Id_Registro 5 gives the caption and title "Zona (# 5)", while 0 gives
            ' just "Zona".
            If _Id_Registro = 0 Then
                lbZona.Caption = "Zona"
                Me.Text = "Zona"
            Else
                lbZona.Caption = "Zona " & "(# " & _Id_Registro & ")"
                Me.Text = "Zona " & "(# " & _Id_Registro & ")"
                BE = Zonas_Comercial_BL.Obtener(_Id_Registro)
                txtZona.EditValue = BE.Zona
                txtCodigo.EditValue = BE.IdZona

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            ' Leaves before BE is touched when any validation rule on the form fails.
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If

            BE.IdZona = _Id_Registro
            BE.Zona = txtZona.EditValue


            'Lista de Todas las Zonas duplicadas en  la Bd
            If Id_Registro = 0 Then
                If Not IsNothing(TBZonas) Then
                    ' Quotes are doubled so a name such as O'Hara stays a valid filter literal.
                    ' Any matching row counts as a duplicate, and the loop exits on the first one.
                    Dim drsza As DataRow() = TBZonas.Select("zona='" & Replace(BE.Zona, "'", "''") & "'")
                    Dim drza As DataRow
                    For Each drza In drsza
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una zona duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(TBZonas) Then
                    ' The row with the current code is excluded, so saving a zone under its own
                    ' unchanged name is not flagged. txtCodigo holds the IdZona that Inicio
                    ' loaded.
                    Dim drsza As DataRow() = TBZonas.Select("zona='" & Replace(BE.Zona, "'", "''") & "' and idzona <> " & txtCodigo.EditValue)
                    Dim drza As DataRow
                    For Each drza In drsza
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una zona duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If


            If Id_Registro = 0 Then
                ' The form closes only when the business call reports success, so after a failure
                ' the user can correct the input and save again.
                If Zonas_Comercial_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Zona: " & txtZona.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Zonas_Comercial_BL.Actualiza(BE) Then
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
