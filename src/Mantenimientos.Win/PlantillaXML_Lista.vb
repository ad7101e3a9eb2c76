' Lists templates from PlantillaERP_BL in a grid bound to TBDatos, where the user can remove rows
' and then save the table back. Setting IDTipo reloads the grid immediately using the current
' VerTodos, so VerTodos must be set first to take effect. A successful save closes the form with
' OK; the exit buttons close it with No.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

Public Class PlantillaXML_Lista

    Private Shared Function GetBLPlantilla() As PlantillaERP_BL
        Dim BLPlantilla As New PlantillaERP_BL
        Return BLPlantilla
    End Function

    Dim TBDatos As New DataTable
    ''' <summary>
    ''' Used only for saving, while Actualizar loads through a separate instance from
    ''' GetBLPlantilla.
    ''' </summary>
    Dim BLPlantilla As New PlantillaERP_BL
    Dim _VerTodos As Boolean
    Private _IDTipo As eTipoConsulta

    Property VerTodos() As Boolean
        Get
            Return _VerTodos
        End Get
        Set(ByVal Value As Boolean)
            _VerTodos = Value
        End Set
    End Property

    Property IDTipo() As eTipoConsulta
        Get
            Return _IDTipo
        End Get
        Set(ByVal value As eTipoConsulta)
            _IDTipo = value
            ' Every assignment triggers a reload, even if the value is unchanged.
            Actualizar()
        End Set
    End Property

    Sub Actualizar()
        Dim oBL As PlantillaERP_BL = GetBLPlantilla()

        ' Replaces the bound table, so any unsaved deletions in the previous table are dropped
        ' from the grid.
        TBDatos = oBL.Lista(_IDTipo, _VerTodos)
        GridControl1.DataSource = TBDatos

    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barSalir.ItemClick
        Me.DialogResult = DialogResult.No
        Me.Close()


    End Sub

  
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub

    Private Sub barGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barGrabar.ItemClick
        Try
            If MessageBox.Show("Grabar los cambios realizados?", "Grabar", MessageBoxButtons.YesNoCancel) = System.Windows.Forms.DialogResult.Yes Then
                If (BLPlantilla.Grabar(TBDatos)) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo los cambios realizados", My.Resources.ok)
                    ' Clears the pending row states only after a successful save, so a failed save
                    ' keeps the deletions for a retry.
                    TBDatos.AcceptChanges()
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "No se Grabo", "No se pudo grabar los cambios, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Exceptions are shown in an alert and the form stays open.
            AlertControl1.Show(Me, "Error", "Consulte Dpto de Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub PlantillaXML_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub barQuitarVista_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barQuitarVista.ItemClick
        ' Negative handles are not data rows, so nothing is deleted.
        If GridView1.FocusedRowHandle >= 0 Then
            If MessageBox.Show("Quitar la Vista: " & Me.GridView1.GetFocusedRowCellDisplayText("plantilla"), "Quitar", MessageBoxButtons.YesNoCancel) = System.Windows.Forms.DialogResult.Yes Then
                ' Deleting through the view marks the rows in TBDatos as deleted, and Grabar
                ' receives them that way.
                GridView1.DeleteSelectedRows()
            End If
        End If
    End Sub
End Class
