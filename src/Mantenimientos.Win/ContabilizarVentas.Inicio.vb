' Sets the sales-accounting form's starting state: the current month up to today as the date
' range, a loaded month list, and a disabled month selector.
Imports Utilitarios
Imports Utilitarios.ProcesoThread


Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting


Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports Mantenimientos.Win.Utilitarios
Imports TelviZo.BusinessEntities.Enums
Imports SPM



Partial Public Class ContabilizarVentas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        ' Built from year, month and day, so the end date has no time of day, unlike Now.
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        cboMes.Properties.DataSource = Varios_BL.Lista_CB_Mes
        marca = True
        cboMes.Enabled = False

    End Sub

End Class
