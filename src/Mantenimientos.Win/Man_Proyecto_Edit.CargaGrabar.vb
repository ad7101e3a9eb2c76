' Edit form for a project record. On load it shows or hides the save button according to the
' user's access, then either defaults the start date for a new record or fills the editors from
' the record fetched by Id_Registro. Saving copies the editors into the shared BE object and calls
' insert or update depending on Id_Registro, closing the form only when that call reports success.
' Errors from loading or saving are caught and shown as alerts.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors

Partial Public Class Man_Proyecto_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    ''' <summary>
    ''' Zero means a new record. Inicio and Grabar test for zero, while ValidaUsuario treats only
    ''' values above zero as an edit.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As Integer)
            _Id_Registro = Value
        End Set
    End Property
  
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()

    End Sub

    ''' <summary>
    ''' Inicio runs once here, so Id_Registro must be assigned before the form is shown.
    ''' </summary>
    Private Sub Man_Marca_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Public Sub ValidaUsuario()

        Try

            ' An edit needs Modificar access and a new record needs Grabar access. Without that
            ' access the save button is set to Never.
            If _Id_Registro > 0 Then
                'Para otros casos
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Proyecto, Definiciones.eTipoAcceso.Modificar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Else
                'Para registro nuevo
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Proyecto, Definiciones.eTipoAcceso.Grabar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            End If
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub Inicio()
        Try
            ValidaUsuario()

            ' A new record gets the current date and time as its start date and leaves the other
            ' editors empty.
            If _Id_Registro = 0 Then
                deFechaInicio.EditValue = Now

            Else
                ' BE is filled from the stored record here, and Grabar later writes the editor
                ' values back into this same object.
                BE = Proyecto_BL.Obtener(_Id_Registro)
                txtDesc.EditValue = BE.Proyecto
                txtResponsable.EditValue = BE.Responsable_Proyecto
                txtAprueba.EditValue = BE.Aprueba_Programacion_Pagos
                txtEntrega.EditValue = BE.Entrega_Programacion_Pagos
                txtRecibe.EditValue = BE.Recibe_Programacion_Pagos
                deFechaInicio.EditValue = BE.Fecha_Inicio
                ' The audit id is kept in IdAuditoria so that Grabar can copy it back into BE on
                ' update.
                IdAuditoria = BE.IdAuditoria

                txtDireccion.EditValue = BE.Direccion
                txtObs.EditValue = BE.Obs
                chEstado.EditValue = BE.Codigo_Estado
                busCentroCostos.Codigo = BE.Centro_Costo


            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub Grabar()

        Try
            'VALIDANDO DATABOUND
            If Not DxValidationProvider1.Validate() Then Exit Sub

            ' For a new record this sets IdProyecto to zero.
            BE.IdProyecto = _Id_Registro
            BE.Proyecto = txtDesc.EditValue

            BE.Responsable_Proyecto = txtResponsable.EditValue
            BE.Aprueba_Programacion_Pagos = txtAprueba.EditValue
            BE.Entrega_Programacion_Pagos = txtEntrega.EditValue
            BE.Recibe_Programacion_Pagos = txtRecibe.EditValue

            BE.Fecha_Inicio = deFechaInicio.EditValue
            BE.IdAuditoria = IdAuditoria

            BE.Direccion = txtDireccion.EditValue
            BE.Obs = txtObs.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            ' Both a null and an empty code compare equal to Nothing on a String, so Centro_Costo
            ' is stored as "" in either case.
            If busCentroCostos.Codigo = Nothing Then
                BE.Centro_Costo = ""
            Else
                BE.Centro_Costo = busCentroCostos.Codigo
            End If

            Dim flag As Boolean

            ' A zero Id_Registro calls Nuevo, and any other value calls Actualiza.
            If Id_Registro = 0 Then
                flag = Proyecto_BL.Nuevo(BE)
                If flag Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Proyecto: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    ' The form closes only after a successful save. On failure it stays open so
                    ' the user can retry.
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                flag = Proyecto_BL.Actualiza(BE)
                If flag Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Proyecto: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


End Class
