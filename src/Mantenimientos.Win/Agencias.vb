' Lists agency records in a grid and opens AgenciasEdit dialogs to add or change them. Loading,
' the refresh button and the close of each dialog all go through CargarDatos, which rebinds the
' grid to BL.Pedidos_Agencia and reports failures in an alert instead of throwing. Nuevo scans the
' bound DataTable to propose the next ID, so it relies on CargarDatos having bound one. Editar
' copies the focused row into the dialog, and Exportar writes the grid to a temporary spreadsheet
' and opens it.
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraTreeList
Imports Utilitarios.EmailSender

Public Class Agencias
    Dim BE As New Pedido_Agencia_BE
    Dim BL As New Pedidos_BL

    ''' <summary>
    ''' Holds the running maximum ID while Nuevo scans the rows. Nuevo resets it to 0 each call, so
    ''' no earlier value carries over.
    ''' </summary>
    Dim id As Integer = 0
    ''' <summary>
    ''' Set by Nuevo to the grid's bound table for the ID scan.
    ''' </summary>
    Dim TB As DataTable

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub


    Private Sub GridControl1_DoubleClick1(sender As Object, e As EventArgs)
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        CargarDatos()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        CargarDatos()
    End Sub

    Sub CargarDatos()
        Try
            ' BestFitColumns runs after binding so the column widths match the newly loaded
            ' values.
            Me.GridControl1.DataSource = BL.Pedidos_Agencia()
            Me.GridView1.BestFitColumns()
        Catch ex As Exception
            ' If fetching fails, the assignment above never happens and the grid keeps its
            ' previous source. The message goes to an alert rather than being thrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim frm As New AgenciasEdit
        frm.Nuevo = True

        id = 0
        TB = Nothing
        TB = DirectCast(GridControl1.DataSource, DataTable)

        ' Proposes the highest existing ID plus one. For IDs 3, 7 and 5 it proposes 8, and an
        ' empty list proposes 1. If the grid holds no DataTable from CargarDatos it also proposes 1.
        If TB IsNot Nothing Then
            For Each row As DataRow In TB.Rows
                ' The cell is an Object, which late binding compares and assigns. So idagencia
                ' must hold a value that converts to Integer.
                If id < row("idagencia") Then id = row("idagencia")
            Next
        End If

        frm.txtID.EditValue = id + 1

        ' The list is reloaded after the dialog closes, whatever the result, so the grid shows any
        ' saved change.
        frm.ShowDialog()

        CargarDatos()
    End Sub

    Sub Editar()
        ' Editing is only allowed while the Edit button is visible.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then

            ' An ID of 0 or below counts as nothing selected.
            If GridView1.GetFocusedRowCellValue("idagencia") > 0 Then
                Dim frm As New AgenciasEdit
                frm.Nuevo = False

                ' Each field is read from the focused row by column name, so these names must
                ' match the columns that Pedidos_Agencia returns.
                frm.txtID.EditValue = GridView1.GetFocusedRowCellValue("idagencia")
                frm.txtIdentificado.EditValue = GridView1.GetFocusedRowCellValue("identificado")
                frm.txtDoc.EditValue = GridView1.GetFocusedRowCellValue("numero_identidad")
                frm.txtAgencia.EditValue = GridView1.GetFocusedRowCellValue("agencia")
                frm.txtDireccion.EditValue = GridView1.GetFocusedRowCellValue("direccion")
                frm.txtGlosa.EditValue = GridView1.GetFocusedRowCellValue("glosa")

                frm.ShowDialog()

                CargarDatos()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If
    End Sub

    Sub Exportar()
        ' The ".xls" ending lets Process.Start open the file with the program registered for that
        ' extension.
        Dim fichero As String = My.Computer.FileSystem.GetTempFileName & "_Agencias.xls"
        ' GetTempFileName creates an empty temp file. The appended suffix makes a second, new
        ' path, and the export writes to that path.
        GridView1.ExportToXls(fichero)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Process.Start returns without waiting for the spreadsheet program to close.
        Process.Start(fichero)
    End Sub

    ''' <summary>
    ''' Double-clicking the grid acts like the Edit button, including the visibility check inside
    ''' Editar.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub
End Class
