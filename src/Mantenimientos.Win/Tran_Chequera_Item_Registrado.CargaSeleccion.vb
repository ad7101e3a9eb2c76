' Loads a list of egress records into a banded grid, colours the rows by status and hands the rows
' the user ticks back to the caller. Inicio sets the status colours, shows or hides the project
' column from configuration, pre-fills the provider and then calls Actualizar. Actualizar builds a
' provider filter, locks the buttons and starts BackgroundWorker1. Actualizar_Inicio fills TB and
' keeps any error in Msje_Error, and Actualizar_Fin unlocks the buttons and either reports that
' error or binds TB. Grabar puts the ticked rows in _Filas and sets Tag to "1" before closing.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System
Imports System.Data
Imports Utilitarios
Imports System.Drawing
Imports System.ComponentModel
Imports SPM.BusinessLogic
Imports System.Configuration
Imports SPM.BusinessEntities
Imports System.Linq
Partial Public Class Tran_Chequera_Item_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the last loaded table; Grabar reads the ticked rows from it.
    ''' </summary>
    Dim TB As DataTable
    Dim Msje_Error As String
    ''' <summary>
    ''' A fragment appended after _Filtro; when it is empty the list is not restricted to one
    ''' provider.
    ''' </summary>
    Dim Filtro_Auxiliar As String
    Public Sub Inicio()
        Dim drs_estado_pendiente_facturar As DataRow()
        Dim drs_estado_pendiente_facturar2 As DataRow()
        Dim drs_estado_pendiente_facturar3 As DataRow()
        Dim drs_estado_observado As DataRow()
        Dim drs_estado_aprobar As DataRow()
        Dim drs_estado_aprobar2 As DataRow()
        Try
            Valida_Usuario()
            Dim Color1 As Color
            ' Each lookup indexes row (0), so a status code missing from TB_Estados throws, the
            ' catch shows the alert and Actualizar never runs. Format conditions 0 to 5 are filled
            ' by index and must already exist in that order.
            drs_estado_pendiente_facturar = General.TB_Estados.Select("codigo_estado='09'")
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Drawing.Color.FromArgb(CInt(drs_estado_pendiente_facturar(0)("id_color")))

            drs_estado_pendiente_facturar2 = General.TB_Estados.Select("codigo_estado='04'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Drawing.Color.FromArgb(CInt(drs_estado_pendiente_facturar2(0)("id_color")))

            drs_estado_pendiente_facturar3 = General.TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = Drawing.Color.FromArgb(CInt(drs_estado_pendiente_facturar3(0)("id_color")))


            drs_estado_observado = General.TB_Estados.Select("codigo_estado='27'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = Drawing.Color.FromArgb(CInt(drs_estado_observado(0)("id_color")))

            drs_estado_aprobar = General.TB_Estados.Select("codigo_estado='23'")
            BandedGridView1.FormatConditions(4).Appearance.BackColor = Drawing.Color.FromArgb(CInt(drs_estado_aprobar(0)("id_color")))
            drs_estado_aprobar2 = General.TB_Estados.Select("codigo_estado='28'")
            BandedGridView1.FormatConditions(5).Appearance.BackColor = Drawing.Color.FromArgb(CInt(drs_estado_aprobar2(0)("id_color")))

            ' Only the exact value "S" shows the column; a missing setting hides it.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If

            ' With zero or a negative id the provider stays empty and the list loads unfiltered.
            If _IdPersona > 0 Then
                busProveedor.Codigo = CStr(_IdPersona)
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
            ' A provider flagged "S" for flag_multiple sees every record; otherwise code 15 gives
            ' "AND a.idpersona='15'".
            If Persona_BL.Obtener_Variable(CInt(busProveedor.Codigo), "flag_multiple", "") = "S" Then
                Filtro_Auxiliar = ""
            Else
                Filtro_Auxiliar = "AND a.idpersona='" & busProveedor.Codigo & "'"
            End If

        End If

        ' The progress item is shown and the buttons are disabled while TB is being replaced;
        ' Actualizar_Fin reverses both.
        BarEditItem1.Visibility = BarItemVisibility.Always
        btnGrabar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' The message is kept instead of shown, so that Actualizar_Fin can report it.
            TB = Con_Cuenta_Por_Pagar_BL.Listar_Egresos_Rendir(Nothing, Nothing, _Filtro & " " & Filtro_Auxiliar)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True

        ' On error the grid keeps its previous data source.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB
            BandedGridView1.BestFitColumns()
        End If
    End Sub
    Public Sub Grabar()
        Try
            ' Commits a pending checkbox edit, so that TB holds it before the Select below.
            BandedGridView1.UpdateCurrentRow()
            If BandedGridView1.RowCount = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                Exit Sub
            End If
            ' The concatenation yields the filter ok='True'.
            _Filas = TB.Select("ok='" & True & "'")
            If _Filas.Length = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                Exit Sub
            End If
            ' A Tag of "1" tells the caller that a selection was confirmed and that _Filas holds
            ' it.
            Me.Tag = "1"
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Exportar()
        ' The suffix is appended to a temp file name that GetTempFileName has already created, so
        ' the export goes to a second, new file.
        Dim NombreArchivo As String = My.Computer.FileSystem.GetTempFileName & "_No_Registrados.xls"
        BandedGridView1.ExportToXls(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(NombreArchivo)
    End Sub
    Public Sub Auditoria()
        ' An item value above zero serves as the test that a row is focused; the grid is reloaded
        ' after the audit dialog closes.
        If BandedGridView1.GetFocusedRowCellValue("item") > 0 Then
            Dim Formulario As New Ver_Auditoria
            Formulario.Id_Registro = CInt(BandedGridView1.GetFocusedRowCellValue("idauditoria"))
            Formulario.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
