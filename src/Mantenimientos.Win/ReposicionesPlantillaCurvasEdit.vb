' Form for creating or editing one template-curve record made of a marca, linea, talla and
' cantidad. The caller sets IdCurva and flag_nuevo before showing it. On load, Inicio fetches the
' record by IdCurva into BE and fills the controls from it. Grabar validates, copies the control
' values back into BE, then inserts or updates depending on flag_nuevo. Any exception becomes an
' alert instead of propagating.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Public Class ReposicionesPlantillaCurvasEdit

#Region "Declaracion de Variables"

    ''' <summary>
    ''' Shared by Inicio and Grabar, so any BE field that Grabar does not overwrite keeps the value
    ''' loaded in Inicio.
    ''' </summary>
    Dim BE As New ReposicionesPlantillaCurvas_BE
    Dim IdAuditoria As Integer

#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Used by Inicio as the lookup key and copied into BE by Grabar, so it must be set before the
    ''' form loads.
    ''' </summary>
    Property IdCurva As Integer
    Property IdMarca As Integer
    Property IdLinea As Integer
    Property IdTalla As Integer
    Property Cantidad As Integer
    Property Marca As String
    Property Linea As String
    Property Talla As String
    ''' <summary>
    ''' True makes Grabar call Nuevo (insert); False makes it call Actualiza (update).
    ''' </summary>
    Property flag_nuevo As Boolean
#End Region

#Region "Eventos Formulario"

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

    Private Sub Man_Almacen_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ' Runs whatever flag_nuevo is; if it throws, the alert is shown and the controls stay
            ' unfilled.
            BE = ReposicionesPlantillaCurvas_BL.Obtener(IdCurva)
            cboMarca.Codigo = BE.IdMarca
            cboLinea.Codigo = BE.IdLinea
            cboTalla.Codigo = BE.IdTalla
            txtCantidad.EditValue = BE.Cantidad
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Grabar()
        Try
            ' Nothing is saved while any rule registered with DxValidationProvider1 fails.
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If
            BE.IdCurva = Me.IdCurva
            BE.IdMarca = cboMarca.Codigo
            BE.IdLinea = cboLinea.Codigo
            BE.IdTalla = cboTalla.Codigo
            ' EditValue is an Object converted implicitly to Integer; a value that cannot convert
            ' throws and is reported by the Catch.
            BE.Cantidad = txtCantidad.EditValue
            If flag_nuevo Then
                If ReposicionesPlantillaCurvas_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la plantilla - curva", "Ok", My.Resources.ok)
                    ' The form closes only after a successful save; on failure it stays open for
                    ' another attempt.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If ReposicionesPlantillaCurvas_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la plantilla - curva ", "Ok", My.Resources.ok)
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
