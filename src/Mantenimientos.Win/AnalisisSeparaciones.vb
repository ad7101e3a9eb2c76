' Loads a separations analysis table from the business layer on a worker thread and shows it in a
' pivot grid, with Excel export. Form load and the refresh button both run hilos, which starts
' actualizar and waits for it; the two share tb and msg.
Imports TelviZo.BusinessLogic
Imports System.Threading
Imports DevExpress.XtraBars

Public Class AnalisisSeparaciones

    Private tb As New DataTable
    Private msg As String

    Private BL As New Separaciones_BL

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        hilos()
    End Sub

    Public Sub actualizar()
        Try
            msg = ""
            tb = BL.analisisSeparaciones()
        Catch ex As Exception
            ' The message is stored for hilos to show on the UI thread after the worker ends.
            msg = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Returning True would make hilos skip the refresh; as written it returns False.
    ''' </summary>
    Public Function validar() As Boolean
        Return False
    End Function

    Public Sub hilos()

        If validar() Then
            Exit Sub
        End If

        BarEditItem1.Visibility = BarItemVisibility.Always
        btnActualizar.Enabled = False
        Dim thread As Thread = New Thread(New ThreadStart(AddressOf actualizar))
        thread.Start()

        ' Spins until actualizar ends, so tb and msg are set before they are read below.
        While thread.IsAlive

        End While
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnActualizar.Enabled = True

        ' A non-empty msg means the load threw, so the grid keeps its previous data.
        If msg <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg, My.Resources.problema)
        Else
            PivotGridControl1.DataSource = tb
            PivotGridControl1.BestFit()
        End If

    End Sub

    Public Sub inicio()
        hilos()

    End Sub


    Private Sub AnalisisSeparaciones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Public Sub Exportar()

        ' The suffix follows the temp file's full name, so the export is a new file beside it.
        Dim ruta As String = My.Computer.FileSystem.GetTempFileName() + "_Partes_Entrada.xls"
        PivotGridControl1.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(ruta)

    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

End Class
