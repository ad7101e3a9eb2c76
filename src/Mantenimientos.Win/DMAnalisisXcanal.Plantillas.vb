' Manages saved pivot-grid layouts and the filters on this form. CargaPlantillas lists the stored
' layouts as nav bar items. Clicking an item runs Mensajebtn, which restores that layout into
' PivotGridControl1. GuardaPlantilla saves the current layout as a new record and then reloads the
' list so it appears. The department, province and district combos are chained: a change in one
' clears the next and narrows its filter. Failures are caught and shown through AlertControl1
' instead of being raised.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Data

Partial Public Class DMAnalisisXcanal
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub CargaPlantillas()
        Dim Tabla = New DataTable
        Try


            ' Clears the existing links first so that reloading after a save does not duplicate
            ' entries.
            navLista2.ItemLinks.Clear()
            Tabla = BLPlantillas.Lista(Definiciones.eTipoConsulta.ByTipoPlantilla, True)

            Dim i As Integer
            ' The loop counts from 1, so row i-1 is read and i is the name suffix; for example,
            ' the third row becomes navVista_3. An empty table adds no items.
            For i = 1 To Tabla.Rows.Count
                Dim navVista As New DevExpress.XtraNavBar.NavBarItem
                navVista.Caption = " - " & Tabla.Rows(i - 1)("plantilla")
                ' Tag keeps the layout id, which Mensajebtn reads back to fetch the saved XML.
                navVista.Tag = Tabla.Rows(i - 1)("idplantilla")
                navVista.Name = "navVista_" & i
                ' Every item shares one handler; the sender identifies which layout was clicked.
                AddHandler navVista.LinkClicked, AddressOf Mensajebtn
                navLista2.ItemLinks.Add(navVista)
            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Mensajebtn(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)

        Try
            ' If Tag cannot convert to Integer, the Catch shows the error alert.
            Dim Tipo As Integer = CInt(DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Tag)

            ' Restores the layout stored for that id, then RefreshData recomputes the grid under
            ' it.
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(Tipo))
            PivotGridControl1.RefreshData()
            ' The form title takes the caption, including its " - " prefix.
            Me.Text = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub GuardaPlantilla()
        Dim Entidad As New PlantillaERP_BE

        Try
            Entidad.IDPlantilla = 0
            ' Uses the same type that CargaPlantillas lists by, so the saved layout shows up in
            ' the nav bar.
            Entidad.IDTipo = Definiciones.eTipoConsulta.ByTipoPlantilla
            Dim uco As New PlantillaXML_Edit
            uco.BEPlantillaXML = Entidad
            ' Cancelling the dialog saves nothing.
            If uco.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' GetTempFileName creates an empty file. The layout is written to that name plus
                ' ".xml", and the Finally deletes both files whether or not the read succeeds.
                Dim Temporal As String = My.Computer.FileSystem.GetTempFileName
                Dim Archivo As String = Temporal & ".xml"
                Try
                    PivotGridControl1.SaveLayoutToXml(Archivo)
                    ' Archivo stores the XML text itself, not a path.
                    Entidad.Archivo = IO.File.ReadAllText(Archivo)
                Finally
                    IO.File.Delete(Archivo)
                    IO.File.Delete(Temporal)
                End Try

                Dim res As Boolean = BLPlantillas.Agregar(Entidad)
                If res = True Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try


    End Sub
    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub
    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs)
        Buscar()
    End Sub
    ''' <summary>
    ''' Only the first row is used; its first two code characters become the province prefix, so
    ''' "150101" gives '15'.
    ''' </summary>
    Private Sub cboDepartamento_Actualizado(Valor As String) Handles cboDepartamento.Actualizado
        cboProvincia.Limpiar()
        If cboDepartamento.Tabla IsNot Nothing Then
            If cboDepartamento.Tabla.Rows.Count > 0 Then
                Dim codprov As String = cboDepartamento.Tabla.Rows(0)("codigo_ubigeo_real")
                cboProvincia.Filtro = "codigo_pais='167' and tipo_ubigeo=2 and left(codigo_ubigeo_real,2)='" & codprov.Substring(0, 2) & "'"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same as the department step, but it takes four characters and tipo_ubigeo 3, so "150101"
    ''' gives '1501'.
    ''' </summary>
    Private Sub cboProvincia_Actualizado(Valor As String) Handles cboProvincia.Actualizado
        cboDistrito.Limpiar()
        If cboProvincia.Tabla IsNot Nothing Then
            If cboProvincia.Tabla.Rows.Count > 0 Then
                Dim codDist As String = cboProvincia.Tabla.Rows(0)("codigo_ubigeo_real")
                Dim codprov As String = codDist.Substring(0, 4)
                cboDistrito.Filtro = "codigo_pais='167' and tipo_ubigeo=3 and left(codigo_ubigeo_real,4)='" & codDist.Substring(0, 4) & "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' When checked, row totals and grand totals are shown; totals for single values stay hidden in
    ''' both states.
    ''' </summary>
    Private Sub chkMostrar_CheckedChanged(sender As Object, e As EventArgs) Handles chkMostrar.CheckedChanged
        If chkMostrar.Checked Then
            PivotGridControl1.OptionsView.ShowRowTotals = True
            PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        Else
            PivotGridControl1.OptionsView.ShowRowTotals = False
            PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        End If
        PivotGridControl1.Refresh()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

End Class
