' Lists development orders in a grid and launches the forms that act on them. On load it sets a
' date range from the first of the current month to today, colours rows by two status codes, and
' fills the grid from OrdenDesarrollo_BL.Listar_Todos. Toolbar and button handlers each call one
' routine, and most routines read the focused row's idod, idauditoria, codigo_estado or idfase to
' open a dialog or MDI child for that order. The loaded DataTable TB and a reference to this form
' are passed to the edit form. Auditoria, Fase and a successful anular reload the grid themselves.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class OrdenDesarrollo
#Region "Atributos"
    ''' <summary>
    ''' Result of the latest Actualizar call; it is replaced on every reload and handed to
    ''' OrdenDesarrollo_Edit as TBOrdenDesarrollo.
    ''' </summary>
    Dim TB As New DataTable
    Dim fechaIni As DateTime
    Dim fechaFin As DateTime
    Public Property Idmodulo As Integer
    ''' <summary>
    ''' Set to 0 by Nuevo and to the focused idod by Editar; the Editar button handler uses it to
    ''' find the row again after the dialog closes.
    ''' </summary>
    Public Property Id_Registro As Integer
#End Region


#Region "Metodos"

#End Region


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
        ' Runs after Editar's modal dialog returns and searches from row 0 for the row whose idod
        ' matches Id_Registro. If Editar opened nothing, Id_Registro still holds its earlier
        ' value.
        GridView2.FocusedRowHandle = GridView2.LocateByValue(0, GridView2.Columns("idod"), Id_Registro)
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Goes through the same checks as the toolbar button, so double-click editing is ignored
        ' while btnEditar is hidden or disabled.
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

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnFases_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFases.ItemClick
        Fase()
    End Sub

    Private Sub btnreceta_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReceta.ItemClick
        receta()
    End Sub

    Private Sub btnTallasColores_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTallasColores.ItemClick
        TallasyColores()
    End Sub
    Sub Valida_Usuario()

        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Sub Inicio()
        Try

            ' On the 15th of a month, for example, the range is the 1st through the 15th, both at
            ' midnight.
            deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = New DateTime(Now.Year, Now.Month, Now.Day)

            Valida_Usuario()

            ''Actualiza datos del crontrol grillas
            Dim color = General.TB_Estados.Select("codigo_estado='01'")
            ' The id_color value of status '01' in General.TB_Estados becomes the ARGB back colour
            ' of the first format condition. If that status row is absent, color(0) throws, and
            ' the Catch shows the alert and skips Actualizar.
            CType(GridView2.FormatConditions(0), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = System.Drawing.Color.FromArgb(color(0).Item("id_color"))

            Dim color2 = General.TB_Estados.Select("codigo_estado='05'")
            ' Status '05' supplies the colour for the second format condition; anular and receta
            ' treat '05' as the annulled state.
            CType(GridView2.FormatConditions(1), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = System.Drawing.Color.FromArgb(color2(0).Item("id_color"))

            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Actualizar()
        Try
            ' Reads the current date editors each time, so btnBuscar and the other reload paths
            ' apply whatever range the user has typed.
            TB = OrdenDesarrollo_BL.Listar_Todos(deFechaInicio.EditValue, deFechaFin.EditValue)
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Nuevo()
        Dim frm As New OrdenDesarrollo_Edit
        ' An Id_Registro of 0 is how the edit form is told to create a new order rather than load
        ' one.
        frm.Id_Registro = 0
        Id_Registro = frm.Id_Registro
        frm.TBOrdenDesarrollo = TB
        frm.Padre = Me
        frm.ShowDialog()
    End Sub

    Sub Editar()
        ' Editing needs btnEditar to be visible and enabled, so hiding or disabling that button
        ' also blocks double-click editing.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' With no focused row the value is Nothing, which compares as not greater than zero
            ' under late binding, so the alert is shown.
            If GridView2.GetFocusedRowCellValue("idod") > 0 Then
                Dim frm As New OrdenDesarrollo_Edit
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("idod")
                Id_Registro = frm.Id_Registro
                frm.TBOrdenDesarrollo = TB
                frm.Padre = Me
                frm.ShowDialog()

            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        Dim rutaAppHome As String

        ' GetTempFileName creates an empty temporary file. Appending the suffix yields a different
        ' path, which ExportToXls then writes.
        rutaAppHome = My.Computer.FileSystem.GetTempFileName() + "_OrdenDesarrollo.xls"

        GridView2.ExportToXls(rutaAppHome)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file in whichever application Windows associates with .xls.
        System.Diagnostics.Process.Start(rutaAppHome)

    End Sub
    Sub Auditoria()
        ' The row is checked by idod, but the audit viewer is given the row's idauditoria.
        If GridView2.GetFocusedRowCellValue("idod") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Sub anular()
        ' Orders already in status '05' are passed over without any message.
        If GridView2.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de anular la orden de desarrollo #" & GridView2.GetFocusedRowCellValue("idod") & "?"
            frm.ShowDialog()
            If frm.Respuesta = True Then
                ' Taken as text before the call so both result messages can show the order number.
                Dim v_orden_desarrollo As String = GridView2.GetFocusedRowCellValue("idod")
                ' Anula receives the order id and its audit id, and only a True result triggers
                ' the reload.
                If OrdenDesarrollo_BL.Anula(GridView2.GetFocusedRowCellValue("idod"), GridView2.GetFocusedRowCellValue("idauditoria")) = True Then
                    AlertControl1.Show(Me, "Anulado", "Se anulo la orden de desarrollo N°: " & v_orden_desarrollo, "ok", My.Resources.ok)
                    Actualizar()
                Else
                    AlertControl1.Show(Me, "Error", "No se anulo la orden de desarrollo N°: " & v_orden_desarrollo, "error", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Sub Fase()
        ' Unlike the other actions, Fase shows no message when no row is selected.
        If GridView2.GetFocusedRowCellValue("idod") > 0 Then
            Dim frm As New Seguimiento_Fases
            frm.IdAuditoria = GridView2.GetFocusedRowCellValue("idauditoria")
            frm.IdOd = GridView2.GetFocusedRowCellValue("idod")
            frm.IdFase = GridView2.GetFocusedRowCellValue("idfase")

            frm.ShowDialog()
            Actualizar()
        End If
    End Sub

    Sub receta()
        If GridView2.GetFocusedRowCellValue("codigo_estado") = "05" Then
            AlertControl1.Show(Me, "Denegado", "No puede agregar una receta a una OD en estado Anulado", "", My.Resources.problema)
        Else
            ' Only btnEditar's visibility is checked here, not whether it is enabled.
            If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
                If GridView2.GetFocusedRowCellValue("idod") > 0 Then

                    ' Recipe windows are MDI children tagged "OD-RECETA-" plus the idod, for
                    ' example "OD-RECETA-42". If one with that tag is already open it gets focus,
                    ' so each order has at most one such window opened from here. This requires
                    ' the form to have an MdiParent.
                    For Each frm As Form In MdiParent.MdiChildren
                        If frm.Tag = "OD-RECETA-" & GridView2.GetFocusedRowCellValue("idod") Then
                            frm.Focus()
                            Exit Sub
                        End If
                    Next

                    Dim frm1 As New Receta_edit
                    frm1.idod = GridView2.GetFocusedRowCellValue("idod")

                    frm1.Tag = "OD-RECETA-" & GridView2.GetFocusedRowCellValue("idod")
                    frm1.MdiParent = MdiParent
                    frm1.padre = Me
                    ' The form opens non-modally, so no reload follows here; the recipe form
                    ' receives this form as padre.
                    frm1.Show()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses the same gating as receta (not status '05', btnEditar visible, positive idod) but opens
    ''' tallasycolores as a modal dialog.
    ''' </summary>
    Sub TallasyColores()
        If GridView2.GetFocusedRowCellValue("codigo_estado") = "05" Then
            AlertControl1.Show(Me, "Denegado", "No puede agregar una receta a una OD en estado Anulado", "", My.Resources.problema)
        Else
            If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
                If GridView2.GetFocusedRowCellValue("idod") > 0 Then
                    Dim frm As New tallasycolores
                    frm.Id_Registro = GridView2.GetFocusedRowCellValue("idod")
                    frm.Padre = Me
                    frm.ShowDialog()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        End If
    End Sub

End Class
