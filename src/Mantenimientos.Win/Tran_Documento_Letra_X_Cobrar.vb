' Lists bills receivable for a date range and opens the bill screen for new or existing credits.
' Loading the form sets the range and runs the first search. Searching and refreshing both copy
' the editor dates into fields before calling Actualizar. The form cannot close while either
' background worker is running.
Imports TelviZo.BusinessEntities.Documento_Transaccion_BE
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

Partial Public Class Tran_Documento_Letra_X_Cobrar

#Region "Declaraciones"
    Dim BE_Vou As New Voucher_BE
    Dim BE_Seg As New SeguimientoBE
    Dim TB As New DataTable
    Dim TB_C As New DataTable
    Dim Filas() As DataRow
    Dim fechaIni As Date
    Dim fechaFin As Date
    Dim Msje_Error As String
#End Region

    ''' <summary>
    ''' InitializeComponent must run first; every designer-declared control stays Nothing until it
    ''' creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Tran_Documento_Letra_X_Cobrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The range starts on the 1st of the current month and ends today with the time dropped.
        ' For example, on 14 March the range is 1 March to 14 March.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now.Date
        Buscar()
    End Sub

    Private Sub Tran_Documento_Letra_X_Cobrar_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled while either worker is busy, so the user has to wait for it to
        ' finish.
        If BackgroundWorker1.IsBusy Or BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una operacion previa, espere a que termine", "error", My.Resources.problema)
            e.Cancel = True
        End If
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Abrir(0)
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' A letter opens the credit that issued it.
        Dim id = Val(If(XtraTabControl1.SelectedTabPage Is XtraTabPage2, BandedGridView2.GetFocusedRowCellValue("idcredito"), BandedGridView1.GetFocusedRowCellValue("nro_credito")))
        ' Val returns 0 for an empty cell or a missing focused row, so those cases show the error.
        ' Rejecting 0 also stops Edit from opening a blank new bill.
        If id > 0 Then
            Abrir(CInt(id))
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        ' The suffix gives the temp file's name an .xlsx extension, so Process.Start opens it with
        ' the program registered for that type.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_Letras_X_Cobrar.xlsx"
        GridControl1.ExportToXlsx(_fileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    ''' <summary>The bills of the dates on screen.</summary>
    Sub Buscar()
        ' The fields keep the range as it was when the search ran, even if the editors change
        ' afterwards.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        Actualizar()
    End Sub

    ''' <summary>The bill's screen (0: a new one), which reloads this list when it saves.</summary>
    Sub Abrir(ByVal IdCredito As Integer)
        Dim frm As New Tran_Documento_Letra_X_Cobrar_Edit
        frm.Id_Registro = IdCredito
        frm.Padre = Me
        ' The tag is the prefix plus the id, so credit 57 gives "REGISTRO-LETRAS-X-COBRAR-57" and
        ' every new bill gets the suffix 0.
        frm.Tag = "REGISTRO-LETRAS-X-COBRAR-" & IdCredito
        ' The bill screen shares this form's MDI container and opens beside it rather than inside
        ' it.
        frm.MdiParent = Me.MdiParent
        frm.Show()
    End Sub
End Class
