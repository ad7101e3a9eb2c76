' Lists provision headers in a banded grid so the user can tick rows and confirm a selection.
' Inicio colours the grid's four format conditions from status rows, sets column visibility and an
' optional supplier, then calls Actualizar. Actualizar builds a supplier filter, disables the
' toolbar and starts BackgroundWorker1. Actualizar_Inicio fills TB and records any error in
' Msje_Error, and Actualizar_Fin restores the toolbar and binds TB or shows that error. Grabar
' keeps the ticked rows in _Filas and closes the form with Tag set to "1".
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraBars

Imports System.ComponentModel

Partial Public Class Tran_Provision_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Placed before Filtro_Auxiliar in the filter text passed to Listar_Todos_Cabecera; nothing
    ''' here assigns it.
    ''' </summary>
    Dim _Filtro As String
    ''' <summary>
    ''' When positive, Inicio preloads it as the supplier code, so the first load is already
    ''' filtered.
    ''' </summary>
    Dim _IdPersona As Integer
    ''' <summary>
    ''' Rows of TB whose ok column is True, captured by Grabar just before the form closes.
    ''' </summary>
    Dim _Filas() As DataRow

    Public Sub Valida_Usuario()
        Try
            ' Each button shows only if the user has that access type for Programa; an exception
            ' leaves the earlier visibility and raises an alert.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(Programa, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(Programa, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try
            Valida_Usuario()
            Dim estados() As DataRow
            ' Each status code must exist in TB_Estados. If a Select returns no rows, indexing (0)
            ' throws, the alert is shown and the rest of Inicio, including the first Actualizar,
            ' is skipped. id_color is read as an ARGB integer.
            estados = TB_Estados.Select("codigo_estado='09'")
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(estados(0)("id_color"))

            Dim estados_14() As DataRow
            estados_14 = TB_Estados.Select("codigo_estado='14'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(estados_14(0)("id_color"))

            Dim estados_12() As DataRow
            estados_12 = TB_Estados.Select("codigo_estado='12'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(estados_12(0)("id_color"))

            Dim estados_05() As DataRow
            estados_05 = TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(estados_05(0)("id_color"))

            ' Any value other than exactly "S", including a missing key, hides the project column.
            If Configuration.ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If

            If _IdPersona > 0 Then
                busProveedor.Codigo = _IdPersona
            End If
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        If busProveedor.Codigo = Nothing Then
            Filtro_Auxiliar = ""
        Else
            ' Only the first row of the supplier's table is checked; a supplier marked "S" in
            ' flag_multiple gets no supplier filter.
            If busProveedor.Tabla.Rows(0)("flag_multiple") = "S" Then
                Filtro_Auxiliar = ""
            Else
                ' Single quotes are doubled, so a code like ab'c becomes 'ab''c' in the filter;
                ' the leading AND lets this be appended after _Filtro.
                Filtro_Auxiliar = "AND a.idpersona='" & Replace(busProveedor.Codigo, "'", "''") & "'"
            End If

        End If

        BarEditItem1.Visibility = BarItemVisibility.Always
        btnGrabar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        ' The buttons stay disabled until Actualizar_Fin re-enables them, so they cannot start
        ' another load while this one runs.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' CInt(Nothing) is 0 for both numeric arguments. Exceptions are stored rather than
            ' shown, and TB then keeps its previous value.
            TB = Provision_BL.Listar_Todos_Cabecera(CInt(Nothing), CInt(Nothing), _Filtro & " " & Filtro_Auxiliar, True, True, True)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True

        ' On error the grid keeps its previous data source.
        If Not Msje_Error = "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB

            BandedGridView1.BestFitColumns()

        End If
    End Sub

    Public Sub Grabar()
        Try
            ' Commits a pending edit in the focused row, so a just-ticked ok box counts in the
            ' Select below.
            BandedGridView1.UpdateCurrentRow()
            If BandedGridView1.RowCount = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                Exit Sub
            End If

            ' True concatenates as the text True, giving the filter ok='True'.
            _Filas = TB.Select("ok='" & True & "'")
            If _Filas.Length = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                Exit Sub
            End If

            Me.Tag = "1"
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()
        Dim RutaArchivo As String
        ' GetTempFileName creates an empty temp file; the suffix gives a separate name whose .xls
        ' extension lets Process.Start open it with the associated program.
        RutaArchivo = My.Computer.FileSystem.GetTempFileName & "_Documentos_X_Pagar.xls"
        BandedGridView1.ExportToXls(RutaArchivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(RutaArchivo)
    End Sub

    Public Sub Auditoria()
        ' The check uses idprovision, but the audit form receives idauditoria from the same row;
        ' after it closes the list is reloaded.
        If BandedGridView1.GetFocusedRowCellValue("idprovision") > 0 Then
            Dim frmAuditoria As New Ver_Auditoria
            frmAuditoria.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
            frmAuditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
