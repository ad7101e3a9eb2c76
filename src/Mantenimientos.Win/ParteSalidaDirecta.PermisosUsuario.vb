' Shows or hides the form's toolbar buttons from the current user's access rights, and reports any
' lookup failure in an alert instead of throwing.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls

Partial Public Class ParteSalidaDirecta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Validacion de Usuario para el Formulario"

    Sub validaUsuario()
        Try
            ' Each button is shown (0) when its access type is granted and hidden (1) otherwise;
            ' the new button depends on view access.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Inventario_ParteSalidaDirecta, eTipoAcceso.Visualizacion), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Inventario_ParteSalidaDirecta, eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Inventario_ParteSalidaDirecta, eTipoAcceso.Auditoria), 0, 1)
        Catch ex As Exception
            ' After a failure, buttons set earlier keep their new visibility and later ones stay
            ' unchanged.
            AlertControl1.Show(Me, "Error",
                        "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message,
                        My.Resources.problema)
        End Try
    End Sub

#End Region


End Class
