' Lets the user pick a factor type and, optionally, a group, shows the matching cost centers in a
' grid, and returns the chosen rows to the parent form. Inicio fills both combos on load. Each
' change of factor, group or checkbox reruns Actualizar, which reloads the shared table TB and
' rebinds the grid. Accepting copies the selected rows into an empty clone of TB, hands it to
' padre, asks padre to refresh, and then closes the form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Mantenimientos.Win.Utils
Imports DevExpress.XtraGrid.Columns
Public Class Tran_Centro_Costo
    ''' <summary>
    ''' Last loaded cost-center table; stays empty until a factor is chosen and keeps its previous
    ''' contents while no factor is selected.
    ''' </summary>
    Dim TB As New DataTable
    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    ''' <summary>
    ''' Receives the accepted rows; it must be assigned before Aceptar runs.
    ''' </summary>
    Public Property padre As Tran_Productos_Edit
#Region "************** Operaciones **************"

    Sub ValidaUsuario()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte " & _
                        "Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ValidaUsuario()
            ' Items are added in the order ListarTipoFactor returns them, so Actualizar can map a
            ' combo index back to an IDFACTOR by position.
            Dim aTipoFactor As Object() = (From d In Compra_Orden_BL.ListarTipoFactor Select s = d("FACTOR").ToString).ToArray
            cbTipoFactor.Properties.Items.AddRange(aTipoFactor)
            Dim aGrupo As Object() = (From d In Compra_Orden_BL.ListarGrupo Select s = d("DESCRIPCION").ToString).ToArray
            cbGrupo.Properties.Items.AddRange(aGrupo)
            checkGrupo.Checked = False
            cbGrupo.Enabled = False
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte " & _
                        "Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            ' Both lists are fetched again and indexed by combo position, so they must come back
            ' in the same order as when Inicio filled the combos; picking the third factor uses
            ' the third IDFACTOR.
            Dim aGrupo As Object() = (From d In Compra_Orden_BL.ListarGrupo Select s = d("CENTRO_COSTO").ToString).ToArray
            Dim aId As Object() = (From d In Compra_Orden_BL.ListarTipoFactor Select s = d("IDFACTOR").ToString).ToArray
            If (checkGrupo.Checked) Then
                cbGrupo.Enabled = True
            Else
                cbGrupo.Enabled = False
                ' Clearing the group makes EditValue Nothing, so the group filter below is
                ' skipped.
                cbGrupo.SelectedIndex = -1
            End If
            If cbTipoFactor.SelectedIndex > -1 Then
                TB = Compra_Orden_BL.ListarCentroCosto(CInt(aId.GetValue(cbTipoFactor.SelectedIndex)))
            End If
            ' With both a factor and a group set, this result replaces the factor-only table
            ' loaded just above.
            If Not IsNothing(cbGrupo.EditValue) And cbTipoFactor.SelectedIndex > -1 Then
                TB = Compra_Orden_BL.ListarCentroCostoPorGrupo(CInt(aId.GetValue(cbTipoFactor.SelectedIndex)), CInt(aGrupo.GetValue(cbGrupo.SelectedIndex)))
            End If
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
            ' Under a group filter every row starts selected, so accepting takes the whole group.
            If Not IsNothing(cbGrupo.EditValue) And cbTipoFactor.SelectedIndex > -1 Then
                GridView2.SelectAll()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte " & _
                        "Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub CopiarRow(selectedRow As DataRow, newRow As DataRow)
        ' Rows with more than five columns take the shape carrying IDSUCURSAL and IDFACTOR; rows
        ' with five or fewer take the IDCC shape. Columns not copied keep their default in newRow.
        If selectedRow.ItemArray.Length > 5 Then
            newRow("CENTRO_COSTO") = selectedRow("CENTRO_COSTO")
            newRow("DESCRIPCION") = selectedRow("DESCRIPCION")
            newRow("PESO") = selectedRow("PESO")
            newRow("SUCURSAL") = selectedRow("SUCURSAL")
            newRow("IDSUCURSAL") = selectedRow("IDSUCURSAL")
            newRow("IDFACTOR") = selectedRow("IDFACTOR")
        Else
            newRow("IDCC") = selectedRow("IDCC")
            newRow("CENTRO_COSTO") = selectedRow("CENTRO_COSTO")
            newRow("DESCRIPCION") = selectedRow("DESCRIPCION")
            newRow("PESO") = selectedRow("PESO")
            newRow("SUCURSAL") = selectedRow("SUCURSAL")
        End If
    End Sub


    Sub Aceptar()
        Dim indices As Integer() = GridView2.GetSelectedRows
        ' Clone copies only the schema, so with nothing selected padre receives an empty table.
        Dim newDataTable As DataTable = TB.Clone
        For Each numRow As Integer In indices
            Dim newRow As DataRow = newDataTable.NewRow
            ' Selected indices are grid row handles, mapped back to their underlying DataRow.
            Dim selectedRow As DataRow = GridView2.GetDataRow(numRow)
            CopiarRow(selectedRow, newRow)
            newDataTable.Rows.Add(newRow)
        Next
        ' Marks the copied rows as unchanged before the table is handed over.
        newDataTable.AcceptChanges()
        padre.TBCC = newDataTable
        padre.ActualizarCentroCosto()
        Actualizar()
    End Sub
#End Region

#Region "************** Eventos **************"

    Private Sub Tran_Centro_Costo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cbTipoFactor_EditValueChanged(sender As Object, e As EventArgs) Handles cbTipoFactor.EditValueChanged
        Actualizar()
    End Sub

    Private Sub cbGrupo_EditValueChanged(sender As Object, e As EventArgs) Handles cbGrupo.EditValueChanged
        Actualizar()
    End Sub

    Private Sub checkGrupo_CheckedChanged(sender As Object, e As EventArgs) Handles checkGrupo.CheckedChanged
        Actualizar()
    End Sub

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
        Salir()
    End Sub
#End Region

End Class
