' Lets the user load client SKU rows from an import dialog, review them in a grid, and save them
' in bulk under one RUC. The imported table is kept in TB, and each save rebuilds lista from it
' through preparar before passing it to SkuClientes_BL.nuevoVarios. A successful save refreshes
' the owning SkuClientes form and closes this one.
Imports DevExpress.XtraBars
Imports DevExpress.Utils

Imports System.Resources

Imports DevExpress.XtraEditors.Repository
Imports System.Data
Imports System.Configuration
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors.Controls
Imports Reportes.Win
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars.Alerter
Imports System.Windows.Forms
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class SkuClientesEdit


    ''' <summary>
    ''' The caller must set Padre before saving, because a successful save calls its actualizar.
    ''' </summary>
    Private _padre As SkuClientes
    ''' <summary>
    ''' Starts empty, so saving before any import is rejected as having no data.
    ''' </summary>
    Private TB As New DataTable
    Dim lista As new List(Of SkuCliente_BE)
    Dim BLSkuClientes As New SkuClientes_BL

    Public Property Padre() As SkuClientes

        Get

            Return _padre

        End Get

        Set(ByVal value As SkuClientes)

            _padre = value

        End Set

    End Property

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Dim frm As New SkuClientesImportar()
        frm.ShowDialog()

        ' A Tag of 1 means the dialog produced a table. Any other value leaves the grid unchanged.
        If frm.Tag = 1 Then

            Dim GVE As New Producto_BE

            TB = frm.Tabla

            For Each dr As DataRow In TB.Rows


            Next


            TB.AcceptChanges()
            gcSku.DataSource = TB
            gvSku.BestFitColumns()

        End If

        frm.Dispose()

    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick


        If txtRuc.EditValue = "" Then

            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Ruc válido.", , My.Resources.problema)
            Exit Sub

        End If

        Dim valor As String = txtRuc.EditValue

        ' Rejects any RUC that is not exactly 11 characters long, for example a 10-character
        ' entry.
        If valor.Length <> 11 Then

            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Ruc válido.", , My.Resources.problema)
            Exit Sub

        End If

        Me.preparar()

        If lista.Count = 0 Then

            AlertControl1.Show(Me, "Denegado", "No se encontraron datos para almacenar.", , My.Resources.problema)
            Exit Sub

        End If

        ' If nuevoVarios returns False, no message is shown and the form stays open.
        If BLSkuClientes.nuevoVarios(lista) = True Then

            AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", , My.Resources.accept)

            Padre.actualizar()
            Me.Close()

        End If

    End Sub


    Sub preparar()

        ' Clearing first keeps rows from being duplicated when Guardar is clicked again after a
        ' failed save.
        lista.Clear()
        For Each dr As DataRow In TB.Rows

            Dim SKU As New SkuCliente_BE

            SKU.Ruc_cliente = txtRuc.EditValue
            SKU.Idempresa = ConfigurationManager.AppSettings("idempresa")

            ' The imported table must have codigo_producto and sku_cliente columns, or dr.Item
            ' throws.
            SKU.Codigo_producto = dr.Item("codigo_producto")
            SKU.Sku_cliente = dr.Item("sku_cliente")

            lista.Add(SKU)

        Next

    End Sub


End Class
