' A WinForms dialog for entering a SUNAT segment under a category. On load, Inicio sets the
' captions and, when no record id is set, proposes the next sequence as one more than the highest
' secuencia_categoria in TBFamilia, so the caller must assign TBFamilia before showing the form.
' Grabar checks the inputs, copies the fields into the entity and asks FamiliaCategoria_BL whether
' the sequence is already taken. Errors are shown through AlertControl1, not rethrown.
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Windows.Forms
Imports Utilitarios
Imports Utilitarios.Enumerados

Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Public Class Man_Familia_Familia_SUNAT_Edit
    'Variables del formulario
    Dim BE As New Familia_SegmentoSUNAT_BE

    Dim IdAuditoria As Integer

    ''' <summary>
    ''' Sequence the edited value is compared against, so that keeping the same value skips the
    ''' duplicate lookup.
    ''' </summary>
    Dim secuencia_actual As Integer

    Private _Id_Registro As String
    Private _Padre As Man_Familia_SUNAT

    Public Property _Codigo_Segmento As String
    Public Property _Segmento As String

    Public Property TBFamilia As DataTable    'Datos de la instancia de nivel superior

    Public Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property

    Public Property Padre As Man_Familia_SUNAT
        Get
            Return _Padre
        End Get
        Set(value As Man_Familia_SUNAT)
            _Padre = value
        End Set
    End Property

    Private Sub Man_Familia_Familia_SUNAT_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#Region "Mantenimiento"

    'FUNCIONES

    Public Sub ValidaUsuario()

        Try

            If _Id_Registro <> "" Then

            Else

            End If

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

            ' An empty id marks a new record; only then are captions set and a sequence proposed.
            If _Id_Registro = "" Then

                lbFPV.Caption = "Segmento"
                Text = "Categoria - Segmento (SUNAT)"

                txtIdFamilia.EditValue = Secuencia() + 1

            Else

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Public Function Secuencia() As Integer

        ' Compute yields DBNull when the table has no rows or only null sequences, giving 0. For
        ' example, a maximum of 7 returns 7, and Inicio shows 8. IIf evaluates both branches, so
        ' Compute runs twice. If TBFamilia is Nothing, the exception is caught in Inicio.
        Return IIf(IsDBNull(TBFamilia.Compute("max(secuencia_categoria)", "")), 0, TBFamilia.Compute("max(secuencia_categoria)", ""))

    End Function

    Public Sub Grabar()
        Try
            If DxValidationProvider1.Validate() = False Then
                Return
            End If

            ' Val turns empty or non-numeric text into 0, so those entries are rejected just like
            ' an explicit zero.
            If Val(txtIdFamilia.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una secuencia.", "", My.Resources.problema)
                txtIdFamilia.Focus()
                Exit Sub
            End If

            'Mapeando entrada
            BE.Codigo_Segmento = txtIdFamilia.EditValue
            BE.Segmento_SUNAT = txtFamilia.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria

            ' There are three cases. With no previous value and no record id (a new entry), the
            ' sequence is checked for duplicates. With no previous value and a positive id,
            ' nothing is checked. With a previous value that differs from secuencia_actual, the
            ' sequence is checked again.
            If txtIdFamilia.OldEditValue = Nothing And Val(_Id_Registro) = 0 Then
                ' A True result means the sequence already exists. The save stops and focus
                ' returns to the field so it can be corrected.
                If FamiliaCategoria_BL.buscaSecuenciaSUNAT(txtIdFamilia.EditValue) = True Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtIdFamilia.Focus()
                    Exit Sub
                End If
            ElseIf txtIdFamilia.OldEditValue = Nothing And Val(_Id_Registro) > 0 Then
            ElseIf txtIdFamilia.OldEditValue <> Nothing And txtIdFamilia.EditValue <> secuencia_actual Then
                If FamiliaCategoria_BL.buscaSecuenciaSUNAT(txtIdFamilia.EditValue) = True Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtIdFamilia.Focus()
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

End Class
