' Edits an accounting entry (asiento): a header of period, book, currency, exchange rate, date and
' description, plus a grid of detail lines bound to the table TB. On load, Inicio applies the
' user's permissions, fills the lookup lists, and then follows one of two paths. If Id_Registro is
' zero, it prepares an empty new entry from Anio_Contable, Mes_Contable and Codigo_Libro.
' Otherwise it loads the stored header and its lines, and it locks editing for automatic, "05" or
' closed-period entries. Toolbar and grid events pass control to Grabar, Eliminar, Exportar,
' Imprimir, Extornar and No_Registrado, and these share TB, BE, TB_Libro, nuevo and Voucher with
' the rest of the class.
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Repository
Imports System.Configuration

Partial Public Class Tran_Voucher_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades de la Clase"
    ''' <summary>
    ''' Zero means a new entry; any other value is the header id that Inicio loads. The code reads
    ''' it through the backing field _Id_Registro.
    ''' </summary>
    Public Property Id_Registro As Integer
    ''' <summary>
    ''' Anio_Contable, Mes_Contable and Codigo_Libro are read only when Id_Registro is zero, as
    ''' defaults for a new entry.
    ''' </summary>
    Public Property Anio_Contable As Integer
    Public Property Mes_Contable As Integer
    Public Property Codigo_Libro As String
    Public Property Padre As Tran_Voucher

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Inicio reads the public properties, so the caller must set them before the form is shown.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click_1(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' The header is validated only before the first detail line is added; once TB has rows, adding
    ''' goes straight to No_Registrado. The edit paths pass True, while adding passes False.
    ''' </summary>
    Private Sub btnNoRegistrado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        If TB.Rows.Count = 0 Then
            If Validar_Cabecera() Then
                No_Registrado(False)
            End If
        Else
            No_Registrado(False)
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        ' A positive secuencia on the focused row is what marks a detail line as selected.
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As System.EventArgs) Handles deFechaEmision.EditValueChanged
        ' The rate is refreshed only for a new entry with no lines yet, so existing lines keep the
        ' rate they were entered with. Because And is used rather than AndAlso, all three
        ' conditions are always evaluated.
        If TB.Rows.Count = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue And _Id_Registro = 0 Then
            Tipo_Cambio("02", deFechaEmision.EditValue)
        End If
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnExtornar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExtornar.ItemClick
        Extornar()
    End Sub
#End Region

#Region "Metodos de la Clase (Propios)"

    Public Sub Valida_Usuario()
        Try
            'Formularios
            If _Id_Registro = 0 Then
                ' In DevExpress BarItemVisibility, 0 shows the item and 1 hides it. Save is
                ' governed by create rights for a new entry and by edit rights for an existing
                ' one.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Tran_Voucher_Edit, Definiciones.eTipoAcceso.crear), 0, 1)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Tran_Voucher_Edit, Definiciones.eTipoAcceso.editar), 0, 1)
            End If
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Tran_Voucher_Edit, Definiciones.eTipoAcceso.otros), 0, 1)
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Tran_Voucher_Edit, Definiciones.eTipoAcceso.archivo), 0, 1)
            btnExtornar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Tran_Voucher_Edit, Definiciones.eTipoAcceso.Auditoria), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            ' Fetches the selling rate for the currency on the given date; on an exception the
            ' alert is shown and the previous rate stays in the field.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Eliminar()
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            Dim it As New Mensaje_Confirmacion
            it.Titulo = "Eliminar"
            it.Mensaje = "Eliminar el Documento : " & GridView2.GetFocusedRowCellValue("doc")
            it.ShowDialog()
            ' Deletion goes ahead only when the dialog sets Tag to "1" and also returns a positive
            ' Respuesta.
            If it.Tag = "1" Then
                If it.Respuesta Then
                    Dim documento As String = GridView2.GetFocusedRowCellValue("doc")
                    GridView2.DeleteSelectedRows()
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Documento : " + documento, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' Runs on every path, including a cancel. AcceptChanges turns a deleted row into a removed
        ' one and also resets the RowState of every remaining row to Unchanged.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub

    Public Sub Exportar()
        ' The suffix is appended to the temp file name, so the export goes to a new path beside
        ' the temp file that GetTempFileName created.
        Dim exportFile As String = My.Computer.FileSystem.GetTempFileName + "_Asiento.xls"
        GridView2.ExportToXls(exportFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever application Windows associates with .xls.
        Process.Start(exportFile)
    End Sub

    Public Function Validar_Cabecera() As Boolean
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Moneda", "error", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If
        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        End If

        ' Rebuilding the date from its year, month and day drops the time part before comparing.
        ' DateSerial with day 0 of the next month gives the last day of the period: year 2024,
        ' month 2 yields DateSerial(2024,3,0), which is 29 Feb, and month 12 yields 31 Dec. Only
        ' the upper bound is checked, so earlier dates pass.
        Dim fecha1 = CType(deFechaEmision.EditValue, Date)
        Dim fecha2 = New Date(fecha1.Year, CType(deFechaEmision.EditValue, Date).Month, CType(deFechaEmision.EditValue, Date).Day)
        If fecha2 > New Date(CType(spAnio.EditValue, Integer), CType(cbMes.EditValue, Integer), DateSerial(CType(spAnio.EditValue, Integer), cbMes.EditValue + 1, 0).Day) Then
            AlertControl1.Show(Me, "Error", "La Fecha no puede ser superior al Periodo", "error", My.Resources.problema)
            deFechaEmision.Focus()
            Return False
        End If
        Return True
    End Function

    Public Sub Inicio()
        Try
            Valida_Usuario()

            ' Later code casts cbMes.EditValue to Integer and uses it as a month number, so the
            ' enum values must equal the month numbers 1 to 12.
            cbMes.Properties.DataSource = [Enum].GetValues(GetType(Definiciones.eMeses))
            TB_Libro = Libro_Contable_BL.Lista_CB(False)
            cbLibro.Properties.DataSource = TB_Libro
            cbMoneda.Properties.DataSource = Varios_BL.Lista_CB_Monedas("")
            cbPartida2.DataSource = Partida_BL.Lista_CB("E")

            ' Only the exact value "S" shows the project column; any other value, or a missing
            ' key, hides it.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If

            If _Id_Registro = 0 Then
                nuevo = True
                btnImprimir.Enabled = False
                btnExtornar.Enabled = False

                ' A new entry may use any year from 2000 up to the current year.
                spAnio.Properties.MinValue = 2000
                spAnio.Properties.MaxValue = Now.Year
                spAnio.EditValue = Anio_Contable
                cbMes.EditValue = CType(Mes_Contable, Definiciones.eMeses)
                cbLibro.EditValue = _Codigo_Libro
                cbMoneda.EditValue = "01"
                ' If today is past the end of the chosen period, the date defaults to the period's
                ' last day; for example, period March 2023 opened later gives 31 Mar 2023.
                ' Otherwise it defaults to Now.
                If New Date(Now.Year, Now.Month, Now.Day) > New Date(CType(spAnio.EditValue, Integer), CType(cbMes.EditValue, Integer), DateSerial(CType(spAnio.EditValue, Integer), cbMes.EditValue + 1, 0).Day) Then
                    deFechaEmision.EditValue = New Date(CType(spAnio.EditValue, Integer), CType(cbMes.EditValue, Integer), DateSerial(CType(spAnio.EditValue, Integer), cbMes.EditValue + 1, 0).Day)
                Else
                    deFechaEmision.EditValue = Now
                End If

                Me.Text = "Asiento"

                ' Loading with id 0 supplies the table's columns, and clearing the rows leaves an
                ' empty table ready for new lines. The same filter is used when loading an
                ' existing entry.
                TB = Voucher_BL.Listar_Todos_Detalles(0, "a.secuencia=ISNULL(a.secuencia_origen,0)")
                TB.Rows.Clear()
            Else
                nuevo = False
                btnImprimir.Enabled = True
                btnExtornar.Enabled = True

                BE = Voucher_BL.Obtener_Cabecera(_Id_Registro)
                ' Finds the entry's book in TB_Libro to read flag_noextorno; a value of "S" blocks
                ' reversal even for users who may reverse.
                Dim row As DataRow() = TB_Libro.Select("codigo_libro='" + BE.Codigo_Libro + "'")
                If row(0).Item("flag_noextorno") = "S" Then
                    btnExtornar.Enabled = False
                End If

                ' Setting the minimum and maximum to the stored year locks the year editor.
                spAnio.Properties.MinValue = BE.Anio
                spAnio.Properties.MaxValue = BE.Anio
                spAnio.EditValue = BE.Anio
                cbMes.EditValue = CType(BE.Mes, Definiciones.eMeses)
                cbLibro.EditValue = BE.Codigo_Libro
                deFechaEmision.EditValue = BE.Fecha
                txtConcepto.EditValue = BE.Glosa
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                cbMoneda.EditValue = BE.Codigo_Moneda
                IdAuditoria = BE.IdAuditoria
                Voucher = BE.Voucher

                TB = Voucher_BL.Listar_Todos_Detalles(_Id_Registro, "a.secuencia=ISNULL(a.secuencia_origen,0)")
                ' The number is padded to four digits, so 7 shows as "0007".
                Me.Text = "Asiento (# " + Voucher.ToString("0000") + ")"
                If BE.Flag_Automatico = "S" Then
                    Me.Text += " - Asiento Automatico"
                End If

                If BE.Codigo_Estado = "05" Then
                    Me.Text += " - Anulado"
                End If

                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CType(spAnio.EditValue, Integer), CType(cbMes.EditValue, Integer), CType(cbLibro.EditValue, String)) = "S" Then
                    Me.Text += " - Periodo Cerrado"
                End If

                ' For automatic entries, annulled ones (state "05") and closed periods, delete,
                ' save, add and edit are disabled. Print and reverse keep the state set above. The
                ' closed-period check is queried again here.
                If BE.Flag_Automatico = "S" Or BE.Codigo_Estado = "05" Or Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CType(spAnio.EditValue, Integer), CType(cbMes.EditValue, Integer), CType(cbLibro.EditValue, String)) = "S" Then
                    btnEliminar.Enabled = False
                    btnGrabar.Enabled = False
                    btnAgregar.Enabled = False
                    btnEditar.Enabled = False
                End If
            End If

            ' Binding happens after either branch has assigned TB, so the grid shows the new empty
            ' table or the loaded lines.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
            Actualizar_Labels()
            deFechaEmision.Focus()
        Catch ex As Exception
            ' Any failure during loading leaves the form open with whatever fields were already
            ' filled.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
