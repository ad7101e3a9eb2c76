Imports TelviZo.BusinessLogic

''' <summary>
''' Lists the collections and opens the editor and audit forms for the focused row; TB holds the
''' last loaded list and is handed to the editor.
''' </summary>
Public Class Man_Colecciones
    Dim _idmodulo As Integer
    Dim TB As New DataTable
    ''' <summary>
    ''' Propiedad Idmodulo de tipo Entero
    ''' </summary>
    Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
    ''' <summary>
    ''' Evento  Load de la Forma Lista de Colecciones
    ''' </summary>
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    ''' <summary>
    ''' Evento ItemClick del Boton btnSalir
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    ''' <summary>
    ''' Evento  Click del Boton cmdSalir
    ''' </summary>
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    ''' <summary>
    ''' Evento Itemclick del Boton  Btnnuevo
    ''' </summary>
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    ''' <summary>
    ''' Evento Itemclick del Boton btnEditar
    ''' </summary>
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    ''' <summary>
    ''' Evento Doble Click en la grilla
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub
    ''' <summary>
    ''' Evento ItemClick del Boton btnExportar
    ''' </summary>
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Evento ItemClick del Boton btnActualizar
    ''' </summary>
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' Procedimiento para Validar los permisos del sistema
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Terminar el programa
    ''' </summary>
    Public Sub Salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Inicio del Programa
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()
            ' Format condition 0 matches codigo_estado "01" and condition 1 matches "02", as set
            ' in the designer, so each takes the colour of the status row with the same code. If
            ' either status has no row, rowscolor(0) throws, the catch shows the alert and
            ' Actualizar is skipped, so the grid stays empty.
            Dim rowscolor() As DataRow = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(rowscolor(0)!id_color))
            rowscolor = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(rowscolor(0)!id_color))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Procedimiento para actualizar los datos del grid
    ''' </summary>
    Public Sub Actualizar()
        Try
            TB = Colecciones_BL.Listar_Todos(False)
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Procedimiento para cargar el Formulario Editar Colecciones y agregar un registro
    ''' </summary>
    Public Sub Nuevo()
        Dim Frm As New Man_Colecciones_Edit()
        ' Id 0 marks a new entry; Editar only passes ids greater than 0.
        Frm.Id_Registro = 0
        Frm.TBColecciones = TB
        Frm.ShowDialog()
        Frm.Dispose()
        ' The list is reloaded however the dialog was closed.
        Actualizar()
    End Sub
    ''' <summary>
    ''' Procedimiento para Cargar el Formulario Editar Colecciones y editar un registro
    ''' </summary>
    Public Sub Editar()
        ' Double-click also lands here, so the grid obeys the same visibility and enabled state as
        ' the Editar button.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' With no focused row the value is Nothing, which compares as not greater than 0, so
            ' the alert shows instead of the editor.
            If GridView2.GetFocusedRowCellValue("idcoleccion") > 0 Then
                Dim Frm As New Man_Colecciones_Edit()
                Frm.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("idcoleccion"))
                Frm.TBColecciones = TB
                Frm.ShowDialog()
                Frm.Dispose()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Procedimiento para Exportar los datos de la grilla a un archivo de excel.xls
    ''' </summary>
    Public Sub Exportar()
        Dim pathFile As String
        ' The suffix gives the file an .xls extension, so Process.Start opens it with the program
        ' registered for that type.
        pathFile = My.Computer.FileSystem.GetTempFileName() & "_Colecciones.xls"
        GridView2.ExportToXls(pathFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(pathFile)
    End Sub

    Public Sub Auditoria()
        ' The check uses idcoleccion, while the audit form receives the row's idauditoria.
        If GridView2.GetFocusedRowCellValue("idcoleccion") > 0 Then
            Dim Frm As New Ver_Auditoria()
            Frm.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("idauditoria"))
            Frm.ShowDialog()
            Frm.Dispose()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
