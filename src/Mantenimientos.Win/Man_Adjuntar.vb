' Manages a list of file attachments held in a DataTable that the caller passes in through TB, and
' shows it in a grid. Adding reads a chosen file into bytes and appends a row with the next
' secuencia number. Viewing writes the focused row's bytes to a temporary file and opens it with
' the program Windows associates with it. Grabar closes with Tag "1" after accepting changes, and
' Salir closes with Tag "0", so the caller can read Tag to learn how the form ended.
Imports DevExpress.XtraEditors

Public Class Man_Adjuntar


#Region "Atributos"
    ''' <summary>
    ''' Holds a reference to the caller's table, not a copy, so rows added or deleted here change
    ''' the caller's table directly; it must be set before the form loads.
    ''' </summary>
    Private _TB As DataTable
    Private _Programa As TelviZo.BusinessEntities.General.ePrograma
    ''' <summary>
    ''' Read only in Inicio during Load, so it must be set before the form is shown to have any
    ''' effect.
    ''' </summary>
    Private _Flag_Ver As Boolean
#End Region
    Public Property TB() As DataTable
        Get
            Return _TB
        End Get
        Set(ByVal value As DataTable)
            _TB = value
        End Set
    End Property
    Public Property Programa() As TelviZo.BusinessEntities.General.ePrograma
        Get
            Return _Programa
        End Get
        Set(ByVal value As TelviZo.BusinessEntities.General.ePrograma)
            _Programa = value
        End Set
    End Property
    Public Property Flag_Ver() As Boolean
        Get
            Return _Flag_Ver
        End Get
        Set(ByVal value As Boolean)
            _Flag_Ver = value
        End Set
    End Property
#Region "Controladores"

    Private Sub Man_Almacen_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Adjuntar(False)
    End Sub

    ''' <summary>
    ''' Handles the view button; it uses the same positive-secuencia check as the grid double-click
    ''' to decide a row is selected.
    ''' </summary>
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVer.ItemClick
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            Adjuntar(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick

        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            Adjuntar(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
#End Region

#Region "Funciones"

    Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        ' "0" tells the caller the form was left without saving; Grabar sets "1" instead.
        MyBase.Tag = "0"
        Me.Close()
    End Sub

    Sub Inicio()

        Me.ValidaUsuario()

        ' In view mode only viewing and closing stay available.
        If _Flag_Ver Then
            btnNuevo.Enabled = False
            btnEliminar.Enabled = False
            btnExportar.Enabled = False
            btnGrabar.Enabled = False
        End If
        GridControl2.DataSource = TB
        GridView2.BestFitColumns()
    End Sub

    Sub Adjuntar(ByVal Ver As Boolean)
        Try
            If Ver Then
                ' GetTempFileName creates an empty .tmp file and returns its path; appending "_"
                ' and the stored name gives a new path that ends in the original extension, e.g.
                ' "tmp1A.tmp_factura.pdf", so Process.Start opens it as a PDF.
                Dim url_archivo As String = My.Computer.FileSystem.GetTempFileName + "_" & GridView2.GetFocusedRowCellValue("nombre_archivo")
                System.IO.File.WriteAllBytes(url_archivo, GridView2.GetFocusedRowCellValue("archivo"))
                Process.Start(url_archivo)
            Else
                OpenFileDialog1.DefaultExt = "*"

                ' Cancelling leaves the table unchanged.
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

                If Not System.IO.File.Exists(OpenFileDialog1.FileName) Then
                    AlertControl1.Show(Me, "No se encontro el archivo", "No se pudo leer el archivo : " + OpenFileDialog1.FileName, "Error", My.Resources.problema)
                    Exit Sub
                End If

                Dim dr As DataRow = TB.NewRow
                ' Numbering follows the highest secuencia in the table, so a table whose highest is 3
                ' gives the new entry secuencia 4.
                Dim maxSec As Integer = 0
                For Each fila As DataRow In TB.Rows
                    ' Reading the Current version of a Deleted row raises an exception, so deleted
                    ' rows are read through Original; they still count toward the maximum, so
                    ' their numbers are not reused.
                    Dim version As DataRowVersion = If(fila.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)
                    If Not IsDBNull(fila("secuencia", version)) AndAlso CInt(fila("secuencia", version)) > maxSec Then maxSec = CInt(fila("secuencia", version))
                Next
                ' An empty table gives secuencia 1.
                dr("secuencia") = maxSec + 1
                ' Any read error from Ruta_Bytes is caught below and shown as an alert, and no row
                ' is added.
                dr("archivo") = Ruta_Bytes(OpenFileDialog1.FileName)
                dr("nombre_archivo") = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
                TB.Rows.Add(dr)
                ' Besides making the new row Unchanged, this also drops rows marked Deleted by
                ' Eliminar.
                TB.AcceptChanges()
                GridView2.RefreshData()
                GridView2.BestFitColumns()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Eliminar()
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' The success alert is shown before the rows are actually deleted.
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                ' Deleting goes through the grid's data source, so the rows leave TB itself.
                GridView2.DeleteSelectedRows()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

    Sub Exportar()
        ' Uses the same temporary-name trick as Adjuntar; the .xls ending lets the associated
        ' spreadsheet program open the file.
        Dim nombreArchivo As String = My.Computer.FileSystem.GetTempFileName + "_Adjuntos.xls"
        GridView2.ExportToXls(nombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(nombreArchivo)
    End Sub

    ''' <summary>
    ''' Reads the whole file into one array sized from the stream length. CInt throws an
    ''' OverflowException for files of 2 GB or more, and Adjuntar's handler reports it.
    ''' </summary>
    Public Function Ruta_Bytes(ByVal Path As String) As Byte()
        Dim FSt As New System.IO.FileStream(Path, System.IO.FileMode.Open, _
        System.IO.FileAccess.Read)
        Dim imageData As Byte() = New Byte(CInt(FSt.Length) - 1) {}
        FSt.Read(imageData, 0, FSt.Length)
        FSt.Close()
        Return imageData
    End Function

    Sub Grabar()
        ' Commits pending additions and deletions in TB before the caller reads Tag "1".
        TB.AcceptChanges()
        MyBase.Tag = "1"
        Me.Close()
    End Sub

#End Region


End Class
