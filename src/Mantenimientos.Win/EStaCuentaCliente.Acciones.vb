' Provides the grid actions for the customer account-statement form: exporting the GridView2 rows
' to an Excel file and opening it, checking whether a daily closing exists for the focused row's
' date, and opening the movement detail dialog for the focused row.
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Notificaciones.Win
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Docking
Imports DevExpress.Utils

Partial Public Class EStaCuentaCliente
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Exportar()

        ' The suffix makes a new path beside the temporary file that GetTempFileName creates, so
        ' the export writes to a separate file.
        Dim filename As String = My.Computer.FileSystem.GetTempFileName + "_ListaVentas.xls"

        GridView2.ExportToXls(filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with whatever application Windows associates with .xls.
        System.Diagnostics.Process.Start(filename)
    End Sub
    Function BloquearCierre() As Boolean

        Dim cantidad As Integer
        cantidad = Cierre_Diario_Pos_BL.Contar_Registro(CDate(GridView2.GetFocusedRowCellValue("Fecha")))

        ' Any count above zero means a daily closing is already recorded for that date, so the
        ' caller gets True.
        If cantidad > 0 Then
            Return True

        End If

        Return False

    End Function

    Sub VerDetalle()

        ' Val yields 0 for a zero or non-numeric code, which leads to the error alert instead of
        ' the dialog.
        If Val(GridView2.GetFocusedRowCellValue("codigo_movimiento_caja")) > 0 Then
            Dim mcf As New MovimientosCliente
            mcf.IdCliente = CInt(GridView2.GetFocusedRowCellValue("codigo_auxiliar"))
            mcf.IdRegistro = CInt(GridView2.GetFocusedRowCellValue("codigo_movimiento_caja"))
            mcf.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Sub Grabar_Historial()

    End Sub
    Sub GrabarMovimiento_Historial()

    End Sub
End Class
