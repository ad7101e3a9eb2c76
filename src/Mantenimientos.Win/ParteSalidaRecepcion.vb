Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>
''' The partes de salida of transfers still waiting for reception, as ParteSalida lists them.
''' Recepcionar opens the focused one in ParteEdit in reception mode.
''' </summary>
Public Class ParteSalidaRecepcion

    Public Property Idmodulo As Integer
    Dim TB As New DataTable
    Dim Msje_Error As String

#Region "Eventos"

    ''' <summary>
    ''' Yes requests cancellation and lets the form close. No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Recepcionar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Recepcionar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#End Region

#Region "Metodos"

    Sub Inicio()
        Try
            Dim dr() As DataRow

            ' FormatConditions 0, 1 and 2 are built in the designer for states "10", "05" and
            ' "23", in that order, as in ParteSalida.
            dr = General.TB_Estados.Select("codigo_estado='10'")
            CType(GridView1.FormatConditions(0), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            dr = General.TB_Estados.Select("codigo_estado='05'")
            CType(GridView1.FormatConditions(1), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            dr = General.TB_Estados.Select("codigo_estado='23'")
            CType(GridView1.FormatConditions(2), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))

            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The buttons disabled below stay off until Actualizar_Fin turns them back on.
    ''' </summary>
    Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnEditar.Enabled = False
            btnActualizar.Enabled = False
            btnAuditoria.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Lists the partes de salida ('008') of transfer movements, in
    ''' every warehouse and at any date, that are neither annulled nor received yet.
    ''' </summary>
    Sub Actualizar_Inicio()

        Msje_Error = ""

        Try
            TB = Kardex_BL.Listar_Todos_Cabecera(0, Nothing, Nothing, "a.codigo_documento='008' AND a.codigo_estado<>'05' AND a.flag_recepcionado='N' " &
                                                 "AND a.idmovimiento IN (SELECT idmovimiento FROM almacen_movimiento WHERE flag_transferencia='S')")
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Runs from RunWorkerCompleted on the UI thread. On error the grid keeps its previous rows.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnEditar.Enabled = True
        btnActualizar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If

    End Sub

    Sub Exportar()

        Dim Archivo As String
        ' Same destinations as ParteSalida: the ruta_xls folder under module 30, otherwise a
        ' temporary file opened with the program registered for .xls.
        If Idmodulo = 30 And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            Archivo = "Recepcion_Partes_Salida_" & Date.Now.ToString("yyyyMMddHHmmss") & ".xls"
            GridView1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & Archivo)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", Archivo), "OK", My.Resources.ok)
        Else
            Archivo = My.Computer.FileSystem.GetTempFileName() & "_Recepcion_Partes_Salida.xls"
            GridView1.ExportToXls(Archivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(Archivo)
        End If

    End Sub

    ''' <summary>
    ''' Opens the focused parte in ParteEdit with Flag_Recepcion, where its Recepcionar receives it.
    ''' The list is read again when that window closes.
    ''' </summary>
    Sub Recepcionar()
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            ' The same privilege ParteSalida's Editar asks for, with the same "Q" bypass.
            If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idmovimiento"), "R") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then

                ' A reception window already open for the same idkardex is focused instead.
                For Each frm As Form In MdiParent.MdiChildren
                    If frm.Tag = "PARTE-SALIDA-RECEPCION-" & GridView1.GetFocusedRowCellValue("idkardex") Then
                        frm.Focus()
                        Exit Sub
                    End If
                Next
                Dim cForm As New ParteEdit
                cForm.IdRegistro = GridView1.GetFocusedRowCellValue("idkardex")
                cForm.Codigo_Documento = "008"
                cForm.Flag_Recepcion = True
                cForm.Tag = "PARTE-SALIDA-RECEPCION-" & GridView1.GetFocusedRowCellValue("idkardex")
                cForm.MdiParent = MdiParent
                cForm.Idmodulo = Idmodulo
                cForm.origenForm = 2
                AddHandler cForm.FormClosed, Sub() If Not IsDisposed Then Actualizar()
                cForm.Show()
            Else
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Sub Auditoria()
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim cForm As New Ver_Auditoria
            cForm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            cForm.idkardex = GridView1.GetFocusedRowCellValue("idkardex")
            cForm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

#End Region

End Class
