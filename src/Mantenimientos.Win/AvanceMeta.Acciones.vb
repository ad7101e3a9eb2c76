' Drives a monthly progress grid. inicio fills the month lookup from the eMeses enum, defaults the
' year and month to today, and then loads data through actualizar. actualizar shows a progress
' item, disables inputs and bar buttons through bloqueaBotones, and starts hiloDatos.
' actualizar_inicio fills TB from Venta_BL.avanceMes for the chosen year, month, company and
' branch, and keeps any exception message in msg_error instead of throwing. The row actions work
' on the focused grid row and reload the grid only after a dialog or BL call reports a change.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraPrinting
Imports System.Configuration

Partial Public Class AvanceMeta
    Inherits DevExpress.XtraEditors.XtraForm

    Sub inicio()
        cboMesesCC.Visible = True
        Dim row As DataRow
        Dim tableMes As DataTable = New DataTable()
        ' Enum.GetValues returns the eMeses members sorted by their underlying values, so the
        ' lookup lists months in that order.
        Dim DATA_MES As Array = System.Enum.GetValues(GetType(Definiciones.eMeses))


        tableMes.Columns.Add("idmes", GetType(Integer))
        tableMes.Columns.Add("mes", GetType(String))
        tableMes.AcceptChanges()

        For Each _mes In DATA_MES
            row = tableMes.NewRow()
            row("mes") = _mes.ToString.ToUpper
            ' The enum value goes into the Integer column, so idmes holds its numeric value and
            ' mes holds its upper-cased name.
            row("idmes") = _mes
            tableMes.Rows.Add(row)
        Next
        tableMes.AcceptChanges()
        cboMesesCC.Properties.DataSource = tableMes
        txtAnio.EditValue = Now.Year
        ' A month is preselected only if some idmes equals Now.Month.
        cboMesesCC.EditValue = Now.Month
        actualizar()
    End Sub
    Public Sub nuevo()
        Dim frm As New Liquidaciones

        frm.ShowDialog()
        ' The dialog sets Tag to "1" when it saved something, and only then is the grid reloaded.
        If frm.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Public Sub editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
                Dim frm As New CriteriosExteriorEdit
                frm.Id = gvPrincipal.GetFocusedRowCellValue("")
                frm.ShowDialog()
                If frm.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If

    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is "05" are skipped without any message.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msje As New Mensaje_Confirmacion
            msje.Titulo = "Pregunta"
            msje.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msje.ShowDialog()
            If msje.Respuesta = True Then
                ' Anula receives both the entry id and the audit id, and the grid reloads only
                ' when it returns True.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim msje As New Mensaje_Confirmacion
            msje.Titulo = "Pregunta"
            msje.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msje.ShowDialog()
            If msje.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub exportar()
        ' The configured folder is used only for the POS_Online module when ruta_xls is set. The
        ' path is joined by plain concatenation, so ruta_xls must end with a separator. The
        ' 14-digit timestamp makes two exports in the same second share a name.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            Dim temp As String = "datos_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            gvPrincipal.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") & temp)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", temp), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file. Appending "_datos.xls" gives a separate
            ' path, which Process.Start then opens with the program registered for .xls.
            Dim temp As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
            gvPrincipal.ExportToXls(temp)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(temp)
        End If
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        ' BackgroundWorker.RunWorkerAsync throws if the worker is still busy, so the controls are
        ' disabled first to keep a second load from being started.
        hiloDatos.RunWorkerAsync()
    End Sub
    Sub bloqueaBotones(sw As Boolean)
        ' Only direct children of GroupControl1 are visited, so controls nested in inner
        ' containers keep their state.
        For Each c In GroupControl1.Controls
            'Validamos el tipo del control
            If TypeOf c Is LookUpEdit Or TypeOf c Is SimpleButton Or TypeOf c Is DateEdit Or TypeOf c Is SpinEdit Or TypeOf c Is TextEdit Then
                c.enabled = sw
            End If
            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If
        Next
        For Each c In BarManager1.Items
            'Validamos que el control sea button
            If TypeOf c Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are left alone. A Nothing Tag counts as "" in
                ' VB string comparison, so untagged buttons are toggled.
                If c.tag = "" Then
                    c.enabled = sw
                End If
            End If
        Next
    End Sub
    Sub actualizar_inicio()
        Try
            ' The company and branch ids come from appSettings. The year and month come straight
            ' from the editors.
            TB = Venta_BL.avanceMes(txtAnio.EditValue, Me.cboMesesCC.EditValue, ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"))
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

End Class
