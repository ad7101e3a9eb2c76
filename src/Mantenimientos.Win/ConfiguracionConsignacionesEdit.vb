' Form that creates or edits a consignment setting linking a client to a warehouse flagged for
' consignments. The caller sets strTipo and IDSECUENCIA before showing it: "E" loads the existing
' record on open and saves through an update, while any other value saves a new record. Both save
' paths close the form afterwards.
Imports TelviZo.BusinessLogic

Public Class ConfiguracionConsignacionesEdit

    Dim TBAlmacen As New DataTable
    Dim TBDetalle As New DataTable

    Public Property strTipo As String
    Public Property IDSECUENCIA As String

    Private Sub ConfiguracionConsignacionesEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TBAlmacen = Almacen_BL.Listar_Todos(" FLAG_CONSIGNACIONES='S'")
        cboAlmacen.Properties.DataSource = TBAlmacen
        If strTipo = "E" Then
            ' Single quotes in the id are doubled so it stays one SQL literal inside the filter.
            TBDetalle = ConfiguracionConsignaciones_BL.Listar_Todos(" a.idsecuencia='" & Replace(IDSECUENCIA, "'", "''") & "' ")
            ' With several matching rows the last one fills the controls; with none they stay
            ' empty.
            For Each drTemp As DataRow In TBDetalle.Rows
                cboAlmacen.EditValue = drTemp("IDALMACEN")
                cboCliente.Codigo = CStr(drTemp("IDCLIENTE"))
            Next
        End If
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        ' An empty client lookup table means no client was chosen.
        If cboCliente.Tabla Is Nothing OrElse cboCliente.Tabla.Rows.Count = 0 Then
            MsgBox("Seleccione un cliente", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If strTipo = "E" Then
            ' Client id and identity number come from the first lookup row.
            ConfiguracionConsignaciones_BL.Actualizar(IDSECUENCIA, CStr(cboCliente.Tabla.Rows.Item(0).Item("idpersona")), CStr(cboCliente.Tabla.Rows.Item(0).Item("numero_identidad")), CStr(cboAlmacen.EditValue))
            AlertControl1.Show(Me, "Actualizacion de Consignacion ", "Consignacion se actualizo correctamente", My.Resources.Resources.ok)
            Me.Close()
        Else
            ConfiguracionConsignaciones_BL.Nuevo(CStr(cboCliente.Tabla.Rows.Item(0).Item("idpersona")), CStr(cboCliente.Tabla.Rows.Item(0).Item("numero_identidad")), CStr(cboAlmacen.EditValue))
            AlertControl1.Show(Me, "Consignacion Nueva", "Consignacion se guardo correctamente", My.Resources.Resources.ok)
            Me.Close()
        End If
    End Sub
End Class
