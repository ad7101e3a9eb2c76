' Shows every row returned by the consignment-configuration business object in a grid, and opens
' ConfiguracionConsignacionesEdit to add or change a row. On load, Inicio calls Actualizar, which
' fills TB and binds it to GridControl1. Toolbar buttons and a grid double-click route to Nuevo,
' Editar, Exportar and Salir. Nuevo and Editar show the edit form modally and then call
' Actualizar, so the grid reflects any change. Most routines catch errors and report them through
' AlertControl1 instead of letting them propagate.
Imports DevExpress.XtraEditors

Public Class ConfiguracionConsignaciones

    ''' <summary>
    ''' Holds the last table returned by Listar_Todos and serves as the grid's data source; each
    ''' refresh replaces it.
    ''' </summary>
    Private TB As DataTable
    Private BL As New TelviZo.BusinessLogic.ConfiguracionConsignaciones_BL

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub


    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub


    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub


    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Sub Valida_Usuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error" _
                               , "Comuniquese con el Departamento de Soporte Tecnico del Sistema" _
                               , ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try

            Valida_Usuario()

            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error" _
                               , "Comuniquese con el Departamento de Soporte Tecnico del Sistema" _
                               , ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            ' Listar_Todos is called with an empty string argument. The new table replaces the
            ' grid source, and BestFitColumns then resizes the columns to fit the fresh data.
            TB = BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error" _
                               , "Comuniquese con el Departamento de Soporte Tecnico del Sistema" _
                               , ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Try
            Dim x As New ConfiguracionConsignacionesEdit
            ' strTipo is left empty here and set to "E" in Editar; that and IDSECUENCIA are the
            ' only differences between the two ways of opening the edit form.
            x.strTipo = ""
            x.ShowDialog()
            ' ShowDialog blocks until the form closes, so Dispose and the refresh run only after
            ' the user is done; a form shown modally is not disposed on close, hence the explicit
            ' call.
            x.Dispose()
            Me.Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error" _
                               , "Comuniquese con el Departamento de Soporte Tecnico del Sistema" _
                               , ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Editar()
        Try
            Dim x As New ConfiguracionConsignacionesEdit
            x.strTipo = "E"
            ' The key passed to the edit form is read from the IDSECUENCIA column of the focused
            ' grid row.
            x.IDSECUENCIA = CStr(GridView2.GetFocusedRowCellValue("IDSECUENCIA"))
            x.ShowDialog()
            x.Dispose()
            Me.Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error" _
                               , "Comuniquese con el Departamento de Soporte Tecnico del Sistema" _
                               , ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Exportar()
        Dim archivo As String
        ' GetTempFileName creates a temp file and returns its path; appending the suffix gives a
        ' new .xls path next to it, so each export writes a separate file.
        archivo = My.Computer.FileSystem.GetTempFileName + "_ConfiguracionConsignaciones.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel" _
             , "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica" _
             , "OK", My.Resources.ok)
        ' Opens the file with the shell's associated application. This routine has no Try, so an
        ' export or open failure reaches the caller.
        Process.Start(archivo)
    End Sub

    Sub Auditoria()

    End Sub

End Class
