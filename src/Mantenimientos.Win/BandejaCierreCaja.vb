' Lists cash-register closings in a grid for a date range, either for one chosen register or for
' all of them, and lets the user open a closing, export the grid or start a bulk deposit closing.
' On load, the form sets which controls each module can see, fetches the register list into
' TablaCaja, picks a default register and starts a search. Each search copies the dates, the
' corporate flag and the selected register into fields on the UI thread, then runs the query on
' BackgroundWorker1, so the worker reads only those fields and TablaCaja. The completion handler
' turns the controls back on and binds TB to the grid, or shows the error text the worker left in
' Msje_Error.
Imports System.Windows
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.OleDb
Imports Utilitarios
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Reportes.Win
Imports System.Configuration
Imports Notificaciones
Imports DevExpress.XtraCharts

Public Class BandejaCierreCaja
    Dim BEDocCaja As New Documento_Caja_BE
    Dim BEAux As Auxiliar_BE
    Dim BE As New Cierre_Diario_Pos_BE

    ''' <summary>
    ''' Register list behind cbCaja; each row's "indice" is matched against the combo's value, and
    ''' its company, branch and account columns feed the search filter.
    ''' </summary>
    Dim TablaCaja As New DataTable
    ''' <summary>
    ''' Result of the last successful search; the worker fills it and Buscar_Fin binds it to the
    ''' grid.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_Existencia As New DataTable
    Dim TB_DevDinero As New DataTable
    Dim TB_DocsEmit As New DataTable
    Dim TB_Cab As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim TB_Precio As New DataTable
    Dim TB_Dscto As New DataTable
    ''' <summary>
    ''' Snapshot of the date editors taken by Buscar; CierreDeposito also reads it, so it reflects
    ''' the last search rather than what the editors show now.
    ''' </summary>
    Dim fechaIni, fechaFin As Date
    Dim busquedaCorporativo As Boolean
    Dim valorCaja As Object
    ''' <summary>
    ''' Carries an exception message from the worker thread to Buscar_Fin; an empty string means the
    ''' search succeeded.
    ''' </summary>
    Dim Msje_Error As String

    Dim Cadena, Codigo_Banco, Cuenta_Banco As String

    Dim T_Efec_S As Decimal
    Dim T_Efec_D As Decimal
    Dim T_NoEfec_S As Decimal
    Dim T_NoEfec_D As Decimal

    Dim cantVend, cantDev, sumDocs As Decimal

    Dim Ancho As Integer = 40
    ''' <summary>
    ''' Holds the "indice" of the register that matches the configured bank and account, or 0 when
    ''' none has been matched; CargarDatos turns it into a combo position.
    ''' </summary>
    Dim Contador As Integer
    Property idmodulo As Integer
    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Buscar_Fin()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    Sub ValidaUsuario()
        Try

            ' Comercial users get the corporate checkbox and export; POS_Online users get neither.
            ' Both modules get the edit button.
            Select Case idmodulo
                Case General.eModulo.Comercial

                    chkCorporativo.Visible = True
                    btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            
                Case General.eModulo.POS_Online
                    chkCorporativo.Visible = False
                    btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End Select

            
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub CargarDatos()
        Dim Fila As DataRow
        Dim i As Integer = 0
        ValidaUsuario()
        Try

            Select Case idmodulo
                Case General.eModulo.Comercial
                    btnCerrarDeposito.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Case General.eModulo.POS_Online
                    btnCerrarDeposito.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End Select

            ' The default range runs from the first day of the current month to now.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now

            Select Case idmodulo
                Case General.eModulo.Comercial

                    TablaCaja = CuentaBanco_BL.Lista_CB_BandejaCierre(True, "flag_pos='S' ")
                Case General.eModulo.POS_Online
                    ' POS_Online lists only the registers of the branch configured for this
                    ' machine, while Comercial gets the list for the closing tray.
                    TablaCaja = CuentaBanco_BL.Lista_CB(False, "flag_pos='S' and a.idsucursal = '" & ConfigurationManager.AppSettings("idsucursal") & "'")
            End Select
            cbCaja.Properties.DataSource = TablaCaja

            ' In Comercial the loop only counts rows. In POS_Online it stops at the first row
            ' whose bank code and account match the configuration.
            For Each Fila In TablaCaja.Rows
                Select Case idmodulo
                    Case General.eModulo.Comercial
                        i = i + 1
                    Case General.eModulo.POS_Online
                        If Fila("codigo_banco") = ConfigurationManager.AppSettings("codigo_banco") And Fila("cuenta_banco") = ConfigurationManager.AppSettings("cuenta_banco") Then
                            Contador = Fila("indice")
                            Exit For
                        End If

                End Select
               
            Next

            ' Comercial with 4 registers gives i = 4 and selects position 3, the last row. In
            ' POS_Online, a match with indice 3 selects position 2; with no match, i stays 0 and
            ' the position becomes -1, so nothing is selected.
            If Contador = 0 And i > 0 Then
                cbCaja.ItemIndex = i - 1
            Else
                cbCaja.ItemIndex = Contador - 1
            End If

            ' With a single register there is nothing to choose, so the combo is locked.
            If TablaCaja.Rows.Count = 1 Then
                cbCaja.Enabled = False
            Else
                cbCaja.Enabled = True
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        ' Outside the Try, so a search starts even when loading the registers failed.
        Buscar()
    End Sub

    ''' <summary>
    ''' Opens the closing form as a non-modal MDI child, seeded with the focused grid row's closing
    ''' date, company, branch, bank code and account.
    ''' </summary>
    Sub Nuevo()
        Dim frmventa As New CierreCaja

        frmventa.MdiParent = Me.MdiParent
        frmventa.origenForm = 4
        frmventa.idmodulo = idmodulo
        Select Case idmodulo
            Case General.eModulo.Comercial
                ' In Comercial, an empty grid or a row with no date leaves the form with its own
                ' defaults. POS_Online copies the values without this check.
                If gvDetalle.GetFocusedRowCellValue("FECHA_CIERRE") <> Nothing Then

                    frmventa.fechaIni = gvDetalle.GetFocusedRowCellValue("FECHA_CIERRE")
                    frmventa.IdEmpresa = gvDetalle.GetFocusedRowCellValue("IDEMPRESA")
                    frmventa.IdSucursal = gvDetalle.GetFocusedRowCellValue("IDSUCURSAL")
                    frmventa.Codigo_Banco = gvDetalle.GetFocusedRowCellValue("CODIGO_BANCO")
                    frmventa.Cuenta_Banco = gvDetalle.GetFocusedRowCellValue("CUENTA_BANCO")

                End If

            Case General.eModulo.POS_Online
                frmventa.fechaIni = gvDetalle.GetFocusedRowCellValue("FECHA_CIERRE")

                frmventa.IdEmpresa = gvDetalle.GetFocusedRowCellValue("IDEMPRESA")
                frmventa.IdSucursal = gvDetalle.GetFocusedRowCellValue("IDSUCURSAL")
                frmventa.Codigo_Banco = gvDetalle.GetFocusedRowCellValue("CODIGO_BANCO")
                frmventa.Cuenta_Banco = gvDetalle.GetFocusedRowCellValue("CUENTA_BANCO")

        End Select
        frmventa.Show()

    End Sub
    ''' <summary>
    ''' Controls are read here on the UI thread because the worker must not touch them.
    ''' Buscar_Inicio works only from these copies.
    ''' </summary>
    Sub Buscar()
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        busquedaCorporativo = chkCorporativo.Checked
        valorCaja = cbCaja.EditValue

        ' Refresh and the corporate checkbox stay disabled until Buscar_Fin, since RunWorkerAsync
        ' throws if the worker is still busy.
        btnActualizar.Enabled = False
        chkCorporativo.Enabled = False
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Any exception is turned into Msje_Error so that the completion
    ''' handler can report it on the UI thread.
    ''' </summary>
    Sub Buscar_Inicio()

        Msje_Error = ""
        Dim Fila As DataRow
        Try

            ' A corporate search passes a blank filter, so the query covers every company, branch
            ' and account in the date range.
            If busquedaCorporativo = True Then
                TB = CierreCaja_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, " ")
            Else
                ' Only the row whose "indice" equals the selected value builds the query. If no
                ' row matches, TB keeps the previous result.
                For Each Fila In TablaCaja.Rows
                    If Fila("indice") = valorCaja Then
                        Select Case idmodulo
                            Case General.eModulo.Comercial
                                ' In Comercial, a register with indice 0 narrows the search only
                                ' by the configured company. Any other register adds its branch
                                ' and bank account.
                                If valorCaja = 0 Then
                                    TB = CierreCaja_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, " and A.IDEMPRESA='" & ConfigurationManager.AppSettings("codigo_empresa") & "'  ")
                                Else
                                    TB = CierreCaja_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, " and A.IDEMPRESA='" & Fila("idempresa") & "'AND A.IDSUCURSAL='" & Fila("idsucursal") & "'  AND A.CUENTA_BANCO='" & Fila("cuenta_banco") & "' ")
                                End If
                            Case General.eModulo.POS_Online
                                TB = CierreCaja_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, " and A.IDEMPRESA='" & Fila("idempresa") & "'AND A.IDSUCURSAL='" & Fila("idsucursal") & "'  AND A.CUENTA_BANCO='" & Fila("cuenta_banco") & "' ")

                        End Select

                    End If
                Next
            End If

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    Sub Buscar_Fin()
        btnActualizar.Enabled = True
        chkCorporativo.Enabled = True
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' TB is bound only on success. After an error the grid keeps its earlier data.
            GridControl1.DataSource = TB
        End If
    End Sub


    Private Sub btnAbrirCierreCaja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbrirCierreCaja.ItemClick

    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Nuevo()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Exportar()
        Dim exportarExcel As New DevExpress.XtraPrinting.XlsExportOptionsEx
        Dim exportarExcel2010 As New DevExpress.XtraPrinting.XlsxExportOptionsEx
        exportarExcel.ExportType = DevExpress.Export.ExportType.WYSIWYG
        exportarExcel2010.ExportType = DevExpress.Export.ExportType.WYSIWYG
        ' The suffix is appended to the path of a temp file that GetTempFileName has just created,
        ' so the export goes to a new file next to it.
        Dim rutayNombre As String = My.Computer.FileSystem.GetTempFileName + "_BandejaCierreCaja_.xlsx"
        GridControl1.ExportToXlsx(rutayNombre, exportarExcel2010)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported workbook with the program associated with .xlsx files.
        Process.Start(rutayNombre)
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Nuevo()
    End Sub

   

    ''' <summary>
    ''' A corporate search ignores the selected register, so the combo is disabled while the box is
    ''' checked. Either change starts a new search.
    ''' </summary>
    Private Sub chkCorporativo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCorporativo.CheckedChanged
        If chkCorporativo.Checked = True Then
            cbCaja.Enabled = False
            Buscar()
        Else
            cbCaja.Enabled = True
            Buscar()
        End If
    End Sub

    Private Sub btnCerrarDeposito_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrarDeposito.ItemClick
        CierreDeposito()
    End Sub
    ''' <summary>
    ''' Opens the bulk deposit closing dialog for the register configured on this machine and the
    ''' last searched dates, then refreshes the grid once the dialog closes.
    ''' </summary>
    Sub CierreDeposito()

        Dim fc As New CierreDepositoMasivo

        fc.CODIGO_ESTADO = "43"
        fc.NOMBRECAJA = cbCaja.Text
        fc.idmodulo = idmodulo
        fc.CODIGO_BANCO = ConfigurationManager.AppSettings("CODIGO_BANCO")
        fc.CUENTA_BANCO = ConfigurationManager.AppSettings("CUENTA_BANCO")
        fc.IDEMPRESA = ConfigurationManager.AppSettings("codigo_empresa")
        fc.IDSUCURSAL = ConfigurationManager.AppSettings("idsucursal")
        ' The closing date and the start date both take fechaIni from the last search.
        fc.FECHA_CIERRE = fechaIni
        fc.FECHA_INICIO = fechaIni
        fc.FECHA_FIN = fechaFin
        fc.ShowDialog()

        ' ShowDialog blocks until the dialog closes, so this refresh shows whatever the dialog
        ' changed.
        Buscar()
    End Sub
End Class
