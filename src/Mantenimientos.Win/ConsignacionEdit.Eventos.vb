' Partial form class for editing a consignment document. It holds the public properties that set
' up the form and the event handlers for the toolbar, the product grid, the date and payment
' editors and the document-reference lookup, each handing off to a method of the class.
' _Id_Registro is the main shared state: while it is zero, picking a reference document or
' changing the payment form overwrites fields, and otherwise those values stay as they are.
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting

Imports Reportes.Win
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.ToolTipIconType

Partial Public Class ConsignacionEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property
    Public Property Flag_consignacion() As String
        Get
            Return _flag_consignacion
        End Get
        Set(ByVal value As String)
            _flag_consignacion = value
        End Set
    End Property
    Public Property IdordenDistribucion() As Integer
        Get
            Return _idordenDistribucion
        End Get
        Set(ByVal value As Integer)
            _idordenDistribucion = value
        End Set
    End Property
    Public Property Idvendedor() As Integer
        Get
            Return _idvendedor
        End Get
        Set(ByVal value As Integer)
            _idvendedor = value
        End Set
    End Property

    ''' <summary>
    ''' While this value is zero, busDocRef_Actualizado copies the exchange rate and tax rate, and
    ''' cbFormaPago_EditValueChanged recalculates the due date. Any non-zero value turns both of
    ''' these off.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

#End Region
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub chIncluyeIGV_CheckedChanged(sender As Object, e As EventArgs) Handles chIncluyeIGV.CheckedChanged
        Actualizar_Labels()
    End Sub

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        productos()
    End Sub

    ''' <summary>
    ''' agregarVarios is cleared first so that the edit follows the single-item path, not the
    ''' multi-add path.
    ''' </summary>
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        agregarVarios = False
        editar()
    End Sub

    ''' <summary>
    ''' Only a focused row whose secuencia is greater than zero can be edited. Otherwise the same
    ''' alert as in editar is shown.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        If gvPrincipal.GetFocusedRowCellValue("secuencia") > 0 Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnVerAsiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub

    ''' <summary>
    ''' Foma_Pago runs first and reads the new emission date to reset the due date. Then the
    ''' exchange rate for code "02" and the tax rate for that date's year and month are reloaded.
    ''' </summary>
    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        Foma_Pago()
        Tipo_Cambio("02", CDate(deFechaEmision.EditValue))
        Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)
    End Sub

    Private Sub busDocRef_Actualizado(ByVal Valor As String) Handles busDocRef.Actualizado
        ' The values come from the first row of the lookup's table, and only for a new record.
        ' Saved records keep the exchange and tax rates they were stored with.
        If busDocRef.Codigo <> "" And _Id_Registro = 0 Then
            txtTipoCambio.EditValue = busDocRef.Tabla.Rows(0).Item("tipo_cambio")
            cbIGV.EditValue = busDocRef.Tabla.Rows(0).Item("porc_impuesto")
        End If
    End Sub

    Private Sub btnCliente_Click(sender As Object, e As EventArgs) Handles btnCliente.Click
        Cliente()
    End Sub

    Private Sub cbFormaPago_EditValueChanged(sender As Object, e As EventArgs) Handles cbFormaPago.EditValueChanged
        ' This comparison skips the recalculation when the value is set to the same thing again.
        ' Like the reference lookup, it only acts on new records.
        If cbFormaPago.EditValue <> cbFormaPago.OldEditValue And _Id_Registro = 0 Then
            Foma_Pago()
        End If
    End Sub

#Region "Funciones"
    Sub editar()
        If gvPrincipal.GetFocusedRowCellValue("secuencia") > 0 Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' A row is removed only when the dialog reports Tag "1" and Respuesta True, so closing or
    ''' declining the dialog leaves the grid as it is.
    ''' </summary>
    Sub Eliminar()
        Dim msg As Mensaje_Confirmacion
        Dim cod_prod As String

        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then

            msg = New Mensaje_Confirmacion

            msg.Titulo = "Eliminar"
            msg.Mensaje = "¿Seguro de eliminar el código " & gvPrincipal.GetFocusedRowCellValue("codigo_producto") & " - " & gvPrincipal.GetFocusedRowCellValue("producto") & "?"

            msg.ShowDialog()

            If msg.Tag = "1" Then
                If msg.Respuesta = True Then 'Elimina el registro
                    ' The code is read before the delete because the focused row changes
                    ' afterwards, and the alert would then name another product.
                    cod_prod = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
                    gvPrincipal.DeleteSelectedRows()
                    AlertControl1.Show(Me, "Eliminado", "Se eliminó el código : " & cod_prod, "", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro para eliminar", "", My.Resources.problema)
        End If


        ' AcceptChanges, the refresh and the column fit run on every path, including when nothing
        ' was deleted or no row was chosen.
        TB.AcceptChanges()

        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()
    End Sub

    Sub Exportar()
        'Creación del archivo en el directorio temporal:
        Dim NombreArc As String
        ' GetTempFileName creates a .tmp file. Appending the suffix gives a second, new name, so
        ' the export goes to a separate file next to it in the temp folder.
        NombreArc = My.Computer.FileSystem.GetTempFileName & "_Doc_Venta.xls"

        gvPrincipal.ExportToXls(NombreArc)

        'Alerta
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        'Abrir
        Process.Start(NombreArc)
    End Sub

#End Region

    ''' <summary>
    ''' Due date equals emission date plus the days that Varios_BL.ObenerDiasPago returns for the
    ''' chosen payment form. For example, day 5 plus 30 days gives day 35 counted from the same
    ''' start, moving into the next month as needed.
    ''' </summary>
    Public Sub Foma_Pago()
        Try
            deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, _
            Varios_BL.ObenerDiasPago(cbFormaPago.EditValue), CDate(deFechaEmision.EditValue))


        Catch ex As Exception
            ' Any failure, such as an empty date or an empty payment form, leaves the due date
            ' unchanged and shows the exception message in the alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
