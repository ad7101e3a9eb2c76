' Edits one holiday identified by month and day, either creating it or updating an existing one.
' The caller sets Mes and Dia before the form loads, because Load reads them. When both are above
' zero the form loads that record and saves with Actualiza; otherwise it starts blank and saves
' with Nuevo. Grabar copies the editors into the shared entity BE and closes the form only after a
' successful save.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

Public Class Man_Feriado_Edit

#Region "PROPIEDADES"
    ''' <summary>
    ''' Starts empty for new holidays; in edit mode CargarDatos replaces it with the stored record,
    ''' which Grabar then overwrites from the editors.
    ''' </summary>
    Private BE As New Feriado_BE
    ''' <summary>
    ''' Read from the loaded record and copied back to BE on save; stays 0 when creating.
    ''' </summary>
    Private IdAuditoria As Integer
    ''' <summary>
    ''' Month of the holiday to edit; 0 means a new record.
    ''' </summary>
    Private _Mes As Integer
    Public Property Mes() As Integer
        Get
            Return _Mes
        End Get
        Set(ByVal value As Integer)
            _Mes = value
        End Set
    End Property

    Private _Dia As Integer
    Public Property Dia() As Integer
        Get
            Return _Dia
        End Get
        Set(ByVal value As Integer)
            _Dia = value
        End Set
    End Property
#End Region

#Region "BOTONES"

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

#Region "METODOS"

    Private Sub Man_Marca_Edit_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    ''' <summary>
    ''' Shows the save button only if the user may create (when _Dia is 0) or edit; on an error the
    ''' button keeps its current visibility.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            If _Dia = 0 Then ' significa que es un nuevo feriado
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MantFeriados, eTipoAcceso.NUEVO), BarItemVisibility.Always, BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MantFeriados, eTipoAcceso.EDITAR), BarItemVisibility.Always, BarItemVisibility.Never)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub CargarDatos()
        Try
            Valida_Usuario()
            cbMes.Properties.DataSource = [Enum].GetValues(GetType(eMeses))
            ' Both values must be positive for edit mode, so Mes=3 with Dia=0 still opens a blank
            ' new record.
            If _Mes > 0 And _Dia > 0 Then
                ' Month and day are the record's key, so they cannot change while editing.
                cbMes.Enabled = False
                seDia.Enabled = False
                BE = Feriado_BL.Obtener(_Mes, _Dia)
                cbMes.EditValue = CType(_Mes, eMeses)
                seDia.EditValue = _Dia
                txtDesc.EditValue = BE.Feriado
                chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
            Else
                cbMes.Enabled = True
                seDia.Enabled = True
                ' New records default to the current month; the day is left for the user.
                cbMes.EditValue = CType(Now.Month, eMeses)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            ' Nothing is copied into BE when any editor fails its validation rule.
            If Not DxValidationProvider1.Validate() Then Exit Sub

            BE.Mes = cbMes.EditValue
            BE.Dia = seDia.EditValue
            BE.Feriado = txtDesc.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria

            If _Mes > 0 And _Dia > 0 Then
                ' On failure the form stays open so the user can retry.
                If Feriado_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Feriado: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            Else
                Dim Feriado_Cantidad As Integer
                ' Any existing row with the same month and day rejects the save as a duplicate
                ' before Nuevo runs.
                Feriado_Cantidad = Feriado_BL.Contar_Registro(cbMes.EditValue, seDia.EditValue)
                If Feriado_Cantidad > 0 Then
                    AlertControl1.Show(Me, "Error", "Este Feriado ya existe", "error", My.Resources.problema)
                    Exit Sub
                End If

                If Feriado_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Feriado: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
