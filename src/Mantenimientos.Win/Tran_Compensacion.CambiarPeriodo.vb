' Moves the compensation focused in the grid to a different accounting period. Cambiar_Periodo
' first refuses to run while either background worker is busy. It then checks that the row's
' current period is still open in the compensation book named in the app settings, and collects a
' new date and remark through Tran_Periodo followed by a yes/no confirmation. After confirmation
' it calls Grabar_Voucher, which reports failure through the shared Msje_Error field, before
' Compensacion_BL applies the change and the grid is refreshed.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Utilitarios.Configuraciones.AppFiles
Imports System.Security.AccessControl
Imports System.Web
Imports System.Configuration

Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.Utils.DragDrop
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Drawing2D

Imports SPM
Imports DevExpress.XtraGrid.Views.Grid

Imports Newtonsoft.Json
Imports Notificaciones

Partial Public Class Tran_Compensacion
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Cambiar_Periodo()
        Try

            ' Both workers are checked so a period change never overlaps a running query or
            ' posting.
            If BackgroundWorker1.IsBusy = True Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If

            If BackgroundWorker2.IsBusy = True Then
                AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If


            ' Any idcompensacion not greater than zero falls through to the "no record selected"
            ' alert.
            If BandedGridView2.GetFocusedRowCellValue("idcompensacion") > 0 Then

                Dim _fecha_actual As Date = BandedGridView2.GetFocusedRowCellValue("fecha")
                Dim year As Integer = _fecha_actual.Year
                _fecha_actual = BandedGridView2.GetFocusedRowCellValue("fecha")

                ' The lookup uses the row's current year and month, so a compensation sitting in a
                ' closed month cannot be moved out of it; "S" marks the period as closed.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(year, _fecha_actual.Month, ConfigurationManager.AppSettings("codigo_libro_compensacion")) = "S" Then
                    AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                    Exit Sub
                End If

                ' The dialog is prefilled with the row's period, book, remark and date, and the
                ' new date and remark are read back from c.Fecha and c.Obs.
                Using c As New Tran_Periodo
                c.Anio_Contable = CDate(BandedGridView2.GetFocusedRowCellValue("fecha")).Year
                c.Mes_Contable = CDate(BandedGridView2.GetFocusedRowCellValue("fecha")).Month
                c.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compensacion")
                c.Obs = BandedGridView2.GetFocusedRowCellValue("glosa")
                c.Fecha = BandedGridView2.GetFocusedRowCellValue("fecha")
                c.Cambiar_Fecha = True
                c.ShowDialog()

                ' Only a Tag of "1" continues; any other value leaves the compensation unchanged.
                If c.Tag = "1" Then
                    Using _Msg As New Mensaje_Confirmacion
                    _Msg.Titulo = "Cambio de Periodo"
                    _Msg.Mensaje = "¿Desea cambiar de periodo la Compensacion?"
                    _Msg.ShowDialog()

                    If _Msg.Tag = "1" Then
                        If _Msg.Respuesta = True Then

                            ' Cleared first so a message left over from an earlier call does not
                            ' abort this one; non-empty text after Grabar_Voucher stops the
                            ' process before Cambio_Periodo.
                            Msje_Error = ""
                            Grabar_Voucher(BandedGridView2.GetFocusedRowCellValue("idcompensacion"), c.Fecha, c.Obs)
                            If Msje_Error <> "" Then Exit Sub

                            ' Passes the form-level BE_Vou along with both audit ids, the voucher
                            ' id, the new date, the remark and the state code.
                            If Compensacion_BL.Cambio_Periodo(BandedGridView2.GetFocusedRowCellValue("idcompensacion"),
                             BandedGridView2.GetFocusedRowCellValue("idauditoria"),
                              BandedGridView2.GetFocusedRowCellValue("idvoucher"),
                              BandedGridView2.GetFocusedRowCellValue("idauditoria_vou"), BE_Vou, c.Fecha, c.Obs, BandedGridView2.GetFocusedRowCellValue("codigo_estado")) = True Then
                                AlertControl1.Show(Me, "Cambio de Periodo", "Se cambio de periodo la Compensacion", "ok", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se cambio de periodo la Compensacion", "error", My.Resources.problema)
                            End If

                        End If
                    End If
                    End Using

                End If
                End Using

            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            ' The exception text goes in the alert's fourth argument, while the user sees the
            ' fixed support message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
