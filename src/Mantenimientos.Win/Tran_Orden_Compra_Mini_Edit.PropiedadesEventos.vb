' Handles events and exposes properties for the purchase-order edit form, passing each grid edit
' and toolbar click to routines such as Actualizar, Grabar, Producto and Eliminar. Grid cells open
' for editing only while the Editar flag is set. btnEditar sets it, and moving to another row
' clears it. After any cell change, the product's quantity may be rebuilt from cajas and botellas,
' and Actualizar runs for that product code. TB then accepts its changes and the labels refresh.
' Approval requests go out only for a document that already has a record id.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports DevExpress.XtraBars

Partial Public Class Tran_Orden_Compra_Mini_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Master() As Boolean
        Get
            Return _Master
        End Get
        Set(ByVal value As Boolean)
            _Master = value
        End Set
    End Property

    Public Property Padre() As Tran_Orden_Compra
        Get
            Return _padre
        End Get
        Set(ByVal value As Tran_Orden_Compra)
            _padre = value
        End Set
    End Property

    Public Property Seguridad() As Boolean
        Get
            Return _seguridad
        End Get
        Set(ByVal value As Boolean)
            _seguridad = value
        End Set
    End Property

    Public Property Flag_comparativo() As String
        Get
            Return _flag_comparativo
        End Get
        Set(ByVal value As String)
            _flag_comparativo = value
        End Set
    End Property

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' Runs Inicio when the form first loads.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        ' Every branch runs only when the focused row has a product code. The AcceptChanges and
        ' label refresh at the end run for every edit, even with no product code.
        If Me.GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            If e.Column.FieldName = "cantidad" Then
                Actualizar(Me.GridView2.GetFocusedRowCellValue("codigo_producto"))
            ElseIf e.Column.FieldName = "precio_unitario" Then

                Actualizar(Me.GridView2.GetFocusedRowCellValue("codigo_producto"))


            ElseIf e.Column.FieldName = "porc_descuento" Then
                ' A discount above 100 triggers an alert and is capped back to 100 before
                ' Actualizar runs.
                If Me.GridView2.GetFocusedRowCellValue("porc_descuento") > 100 Then
                    Me.AlertControl1.Show(Me, "Error", "El %Dscto. no puede ser mayor al 100 %", "error", My.Resources.problema)
                    Me.GridView2.SetFocusedValue(100.0)
                End If

                Actualizar(Me.GridView2.GetFocusedRowCellValue("codigo_producto"))

            ElseIf e.Column.FieldName = "flag_inafecto" Then

                Actualizar(Me.GridView2.GetFocusedRowCellValue("codigo_producto"))

            ElseIf e.Column.FieldName = "cajas" Or e.Column.FieldName = "botellas" Then
                ' Rebuilds the row's total quantity from its boxes and bottles. For example, take
                ' cajas 2 and botellas 3 with two presentations: one flagged predeterminado and
                ' one with factor 12. The default row adds 3 and the other adds 2*12, so cant is
                ' 27.
                Dim cant As Integer = 0

                ' For unit code "04", cajas is taken directly as the quantity, and no
                ' presentations are looked up.
                If Me.GridView2.GetFocusedRowCellValue("codigo_unimed") <> "04" Then
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(Me.GridView2.GetFocusedRowCellValue("codigo_unimed"))
                    ' If the unit has no presentation rows, cant stays 0 and that zero is written
                    ' to the product's rows.
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each F As DataRow In TBPresentaciones.Rows
                            If F("flag_predeterminado") = "S" Then
                                cant += Me.GridView2.GetFocusedRowCellValue("botellas")
                            Else
                                cant += Format(Me.GridView2.GetFocusedRowCellValue("cajas") * F("factor_alm_multiplica_por"), 0)
                            End If
                        Next
                    End If
                Else
                    cant = CInt(Me.GridView2.GetFocusedRowCellValue("cajas"))
                End If

                ' Writes the quantity to every TB row with this product code, so duplicate lines
                ' of one product all get the same cantidad.
                For Each Linea As DataRow In TB.Select("codigo_producto='" & Me.GridView2.GetFocusedRowCellValue("codigo_producto") & "'")
                    Linea.Item("cantidad") = cant
                Next

                Actualizar(Me.GridView2.GetFocusedRowCellValue("codigo_producto"))
            ElseIf e.Column.FieldName = "flag_inafecto" Then
                Actualizar(Me.GridView2.GetFocusedRowCellValue("codigo_producto"))
            End If
        End If

        ' Marks all of TB's rows as unchanged after each edit, so row states never record these
        ' edits as pending.
        Me.TB.AcceptChanges()
        Me.GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub chIncluyeIGV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chIncluyeIGV.CheckedChanged
        Actualizar("")
        Actualizar_Labels()

    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick

        Imprimir()

    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' Opens the product entry only when the header passes Validar_Cabecera.
        If Validar_Cabecera() Then Producto()

    End Sub

    Private Sub GridView2_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridView2.ShowingEditor
        ' Blocks in-place editing unless btnEditar has set Editar for the current row.
        If Editar = False Then
            e.Cancel = True
        End If

    End Sub

    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        ' Moving to another row locks editing again, so each row needs its own click on Editar.
        Editar = False
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar = True
        ' Opens the editor right away for the focused cell now that Editar allows it.
        GridView2.ShowEditor()

    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnDistribucion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDistribucion.ItemClick
        Distribucion()
    End Sub

    Private Sub btnAprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        ' A record id of zero means the document has not been saved, so approval is refused with
        ' an alert.
        If Id_Registro > 0 Then
            Using Aprobacion As New EnvioAprobacion
            Aprobacion.ShowDialog()


            ' A Tag of 1 on the dialog means the user confirmed. The request is then sent with the
            ' user chosen in the dialog and the current audit id.
            If Aprobacion.Tag = 1 Then
                Compra_Orden_BL.envioAprobacion(Id_Registro, Aprobacion.codigo_usuario, IdAuditoria)

            End If
            End Using

        Else
            Me.AlertControl1.Show(Me, "Denegado", "Debe guardar el documento", "", My.Resources.problema)
        End If
    End Sub

    Private Sub deFechaEmision_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deFechaEmision.EditValueChanged

        ' Acts only on a new document and only when the date really changed. It copies the
        ' emission date into the delivery date and loads the tax rate for the year and month of
        ' that date.
        If _Id_Registro = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            deFechaEntrega.EditValue = deFechaEmision.EditValue
            Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)
        End If
    End Sub

#Region "Validar"

    Public Sub Valida_Usuario()
        Try

        Catch ex As Exception
            ' Any exception is shown in the alert control with its message, not rethrown.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


#End Region

End Class
