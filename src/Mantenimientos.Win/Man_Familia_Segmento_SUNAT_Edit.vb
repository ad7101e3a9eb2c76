' Provides a DevExpress editor form for one SUNAT segment record, opened either for a new record
' (empty Id_Registro) or for an existing one. Loading runs Inicio, which sets the captions and,
' when editing, reads the record's current sequence from TBFamilia into secuencia_actual. Grabar
' validates the editors, copies their values into BE, and asks FamiliaCategoria_BL whether the
' typed sequence is already taken when the record is new or its sequence has changed. The caller
' must set Id_Registro and TBFamilia before the form loads. Errors are caught and shown through
' AlertControl1.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraVerticalGrid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class Man_Familia_Segmento_SUNAT_Edit

    ''' <summary>
    ''' Filled from the editors in Grabar; the same instance is reused, so each later save
    ''' overwrites its fields.
    ''' </summary>
    Dim BE As New Familia_SegmentoSUNAT_BE

    Private IdAuditoria As Integer
    ''' <summary>
    ''' Sequence the edited record already has; it stays 0 for a new record and is set only in
    ''' Inicio.
    ''' </summary>
    Private secuencia_actual As Integer

#Region "Declaraciones"

    Private _Id_Registro As String

    ''' <summary>
    ''' Needs the columns secuencia_categoria and idsegmento_sunat; if it is Nothing when editing,
    ''' Inicio's lookup throws and the error alert is shown instead.
    ''' </summary>
    Public Property TBFamilia As DataTable

    ''' <summary>
    ''' An empty value means a new record; any other text is read with Val, so "12" becomes record
    ''' 12.
    ''' </summary>
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As String)
            _Id_Registro = value
        End Set
    End Property

    Public Property Padre() As Man_Familia_SUNAT
        Get
            Return _Padre
        End Get
        Set(ByVal value As Man_Familia_SUNAT)
            _Padre = value
        End Set
    End Property

    Private _Padre As Man_Familia_SUNAT
#End Region

#Region "Eventos"

    Private Sub Man_Familia_Categoria_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

#Region "Procedimientos"

    Sub ValidaUsuario()

        Try

            If _Id_Registro = "" Then


            Else


            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Salir()

        Me.Close()

    End Sub

    Sub Inicio()
        Try


            ValidaUsuario()

            ' Also true when the id was never set, because VB string "=" treats Nothing as an
            ' empty string.
            If _Id_Registro = "" Then

                lbFPV.Caption = "Segmento"
                Text = "Segmento (SUNAT)"
                txtIdCategoria.EditValue = ""

            Else

                ' The captions show the id, e.g. "Segmento (# 12)". If no row has that id, Compute
                ' returns DBNull, whose text is empty, so Val gives 0.
                lbFPV.Caption = "Segmento (# " & _Id_Registro & ")"
                Text = "Segmento (SUNAT) (# " & _Id_Registro & ")"
                ' The record's own sequence, from its row in TBFamilia (the editor is not loaded
                ' with it), so keeping that number is not taken for a duplicate.
                secuencia_actual = Val(TBFamilia.Compute("max(secuencia_categoria)", "idsegmento_sunat = " & Val(_Id_Registro)).ToString())

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the highest sequence over all rows, e.g. rows 3 and 7 give 7, or 0 when none has a
    ''' value. IIf evaluates both branches, so Compute runs twice.
    ''' </summary>
    Function Secuencia() As Integer
        Return IIf(IsDBNull(TBFamilia.Compute("max(secuencia_categoria)", "")), 0, TBFamilia.Compute("max(secuencia_categoria)", ""))
    End Function

    Sub Grabar()
        Try

            If DxValidationProvider1.Validate = False Then Exit Sub

            ' Val turns blank or non-numeric text into 0, so "" and "abc" are refused while "5"
            ' passes.
            If Val(txtIdCategoria.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una secuencia.", "", My.Resources.problema)
                txtIdCategoria.Focus()
                Exit Sub
            End If

            BE.Codigo_Segmento = txtIdCategoria.EditValue
            BE.Segmento_SUNAT = txtSegmento.EditValue
            BE.Codigo_Estado = chEstado.EditValue

            BE.IdAuditoria = IdAuditoria

            ' A new record is always checked. An existing record is checked only if the typed
            ' sequence differs from its own, e.g. keeping 4 skips the check and typing 6 runs it.
            If txtIdCategoria.OldEditValue = Nothing And Val(_Id_Registro) = 0 Then

                'Verifica que no Exista Secuencia Duplicado
                Dim buscaCodigo As Boolean

                ' True means another record already uses this sequence, so the save stops with the
                ' cursor back in the field.
                buscaCodigo = FamiliaCategoria_BL.buscaSecuenciaSUNAT(txtIdCategoria.EditValue)
                If buscaCodigo = True Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtIdCategoria.Focus()
                    Exit Sub
                End If

            ElseIf txtIdCategoria.OldEditValue = Nothing And Val(_Id_Registro) > 0 Then

            ElseIf txtIdCategoria.OldEditValue <> Nothing And txtIdCategoria.EditValue <> secuencia_actual Then

                'Verifica que no Exista Secuencia Duplicado

                Dim buscaCodigo As Boolean

                buscaCodigo = FamiliaCategoria_BL.buscaSecuenciaSUNAT(txtIdCategoria.EditValue)
                If buscaCodigo = True Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtIdCategoria.Focus()
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

End Class
