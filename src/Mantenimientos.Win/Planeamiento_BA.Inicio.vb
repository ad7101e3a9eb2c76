' Prepares the plan form when it opens: it sets a default date range, fills the lookup lists,
' loads the import factor and exchange rate, and then either loads the saved plan detail for
' editing or hides the phase buttons for a new plan.
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.Win

Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Util.Store
Imports Google.Apis.Http

Partial Public Class Planeamiento_BA
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"

    ''' <summary>
    ''' Set only in edit mode; for a new plan it is never assigned here.
    ''' </summary>
    Public Property TBDetalle() As DataTable

#End Region

#Region "Procedimientos"

    Sub inicio()
        validar_usuario()

        ' The default range runs from the first of the current month to today, so on the 15th it
        ' covers days 1 to 15.
        Me.deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = New DateTime(Now.Year, Now.Month, Now.Day)

        cboMarca.Properties.DataSource = (Marca_BL.Lista_CB(False, False))

        Dim tbCategoria As DataTable = FamiliaCategoria_BL.Lista_CB2(True)

        ' Only warehouses whose codigo_estado is '01' are listed.
        cbAlmacen.DataSource = Almacen_BL.Listar_Todos("codigo_estado = '01'")

        Me.cboCategoria.Properties.DataSource = tbCategoria

        Cargar_Linea()
        LLenarTallas()
        LLenarMesActivacion()

        BEParametrosPuntos = BLParametrosPuntos.traerParametros

        txtFactorImportacion.EditValue = BEParametrosPuntos.factor_importacion
        txtTipoCambio.EditValue = BEParametrosPuntos.tipo_Cambio

        ' Edit mode is signalled only by the exact value "S".
        If EsEdicion = "S" Then
            TBDetalle = BL.TraerPlanBA(IdPlan, NroFase, 0)
        Else
            btnCambiarFase.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnRetornarFase.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        ' These calls run after the mode branch, so they see TBDetalle already loaded when
        ' editing.
        etiquetarbtnCambiarFase()

        visualizacionColumnasXRol()

        origenBA()
        colorfondocolumna()

    End Sub

#End Region

End Class
