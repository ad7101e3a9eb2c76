' Edits one local's replenishment settings. On load, Inicio fetches the record for idlocal from
' ReposicionesLocal_BL and fills the controls. Grabar validates the form, copies the controls back
' into that same BE object, and calls Nuevo or Actualiza depending on flag_nuevo, closing the form
' on success. The caller must set idlocal, and for saving flag_nuevo and idempresa, before the
' form loads. The corner checkbox decides which of the person, branch and warehouse combos can be
' edited.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports Utilitarios
Imports Reportes.Win

Public Class ReposicionesTipoEdit

    ''' <summary>
    ''' Filled by Inicio and written back by Grabar, so a field no control shows, such as IdEmpresa,
    ''' keeps its loaded value when the record is saved.
    ''' </summary>
    Dim BE As New ReposicionesLocal_BE
    Dim IdAuditoria As Integer

#Region "Variables"
    ''' <summary>
    ''' Read by Inicio to fetch the record and copied into BE.IdLocal by Grabar, so it must be set
    ''' before the form is shown.
    ''' </summary>
    Public Property idlocal As Integer
    Public Property local As String
    Public Property idsucursal As Integer
    Public Property idpersona As Integer
    Public Property idalmacen As Integer
    Public Property prioridad As Integer
    Public Property curva_minima As Integer
    Public Property curva_maxima As Integer
    Public Property idempresa As Integer
    Public Property flag_nuevo As Boolean
#End Region

#Region "Botones"


    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
#End Region

    Private Sub Man_Almacen_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

#Region "Metodos"

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ' Any failure while fetching or filling the controls lands in the catch below, which
            ' shows an alert and leaves the form open.
            BE = ReposicionesLocal_BL.Obtener(idlocal)

            txtLocal.EditValue = BE.Local
            chkCorner.EditValue = BE.Flag_Corner

            cboSucursales.Codigo = BE.IdSucursal
            cboPersona.Codigo = BE.IdPersona
            cboAlmacen.Codigo = BE.IdAlmacen

            txtPrioridad.EditValue = BE.Prioridad
            txtCurvaMinima.EditValue = BE.Curva_Minima
            txtCurvaMaxima.EditValue = BE.Curva_Maxima
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        ' These are passed unchanged to Nuevo and Actualiza as their session and audit arguments.
        Dim _Idsesion As Char = ""
        Dim _CodigoUsuario As Char = ""
        Dim _Descripcion As Char = ""
        Dim _Valor As Char = ""
        Dim _Formulario As Char = ""
        Dim _Tecla_Rapida As Char = ""
        Dim _Menu_Contextual As Char = ""
        Dim _Nombre_Maquina As Char = ""
        Try
            ' On failed validation the method returns before anything is copied into BE, so the
            ' loaded values stay intact.
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If

            BE.IdLocal = idlocal
            BE.Local = txtLocal.EditValue
            BE.Flag_Corner = chkCorner.EditValue
            BE.IdSucursal = cboSucursales.Codigo
            BE.IdPersona = cboPersona.Codigo
            BE.IdAlmacen = cboAlmacen.Codigo
            BE.Prioridad = txtPrioridad.EditValue
            BE.Curva_Minima = txtCurvaMinima.EditValue
            BE.Curva_Maxima = txtCurvaMaxima.EditValue
            ' Company rule: idempresa 5 gives 5; idempresa 0 with a loaded IdEmpresa of 3 keeps 3;
            ' when both are 0 the value becomes 1.
            If idempresa <> 0 Then
                BE.IdEmpresa = idempresa
            ElseIf BE.IdEmpresa = 0 Then
                BE.IdEmpresa = 1
            End If

            ' flag_nuevo picks insert or update. On success the form closes. When the call returns
            ' False, an alert is shown and the form stays open with its data, so the user can try
            ' again.
            If flag_nuevo Then
                If ReposicionesLocal_BL.Nuevo(BE, _Idsesion, _CodigoUsuario, _Nombre_Maquina, _Formulario, _Descripcion, _Tecla_Rapida, _Menu_Contextual) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el local: " & txtLocal.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If ReposicionesLocal_BL.Actualiza(BE, _Idsesion, _CodigoUsuario, _Nombre_Maquina, _Formulario, _Descripcion, _Tecla_Rapida, _Menu_Contextual) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el local: " & txtLocal.EditValue, "Ok", My.Resources.ok)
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

    Private Sub chkCorner_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCorner.CheckedChanged
        ' The value "S" enables only the person combo. Any other value enables the branch and
        ' warehouse combos and disables the person combo.
        If chkCorner.EditValue = "S" Then
            cboPersona.Enabled = True
            cboSucursales.Enabled = False
            cboAlmacen.Enabled = False
        Else
            cboPersona.Enabled = False
            cboSucursales.Enabled = True
            cboAlmacen.Enabled = True
        End If
    End Sub
End Class
