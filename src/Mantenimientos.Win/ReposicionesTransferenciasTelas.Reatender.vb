' Reissues the replenishment record focused in GridView1 as a new record. It runs only if the
' record is selected, has not been reissued before, is in state "01" and has nothing dispatched.
' It copies the header with new dates and the next sequence, then copies each detail line with its
' pending quantity. Both are saved through Reposiciones_BL, and Actualizar refreshes the grid.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ReposicionesTransferenciasTelas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ReAtender()

        Try
            ' Only an id above zero counts as a selection. Any exception thrown anywhere below is
            ' shown with this same title plus the exception message.
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then

                Dim yaReatendido As String = String.Empty
                ' A row in TB whose idreposicion_origen equals this id means the record was
                ' already reissued, so a second reissue is refused.
                Dim fila() As DataRow = TB.Select("idreposicion_origen = " & GridView1.GetFocusedRowCellValue("idreposicion"))
                If fila.Count > 0 Then
                    yaReatendido = "1"
                End If

                If yaReatendido = String.Empty Then

                    If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" Then

                        Dim idreposicion As Object = GridView1.GetFocusedRowCellValue("idreposicion")

                        If GridView1.GetFocusedRowCellValue("cantidad_despachada") = 0 And GridView1.GetFocusedRowCellValue("codigo_estado") = "01" Then

                            Dim Cantidad As Decimal = 0
                            Dim idReposicionNueva As Decimal = 0
                            Dim ReposicionesCabe As ReposicionesCabecera_BE
                            ' Header fields not overwritten below keep the values loaded from the
                            ' original record.
                            ReposicionesCabe = Reposiciones_BL.traerReposicionesCabeceraPorID(idreposicion)

                            '*****Cabecera
                            ReposicionesCabe.Usuario_Creacion = Configuration.ConfigurationManager.AppSettings("usuario_id")
                            ReposicionesCabe.Usuario_Maquina = Definiciones.Maquina
                            ReposicionesCabe.Fecha_Creacion = Now
                            ReposicionesCabe.Fecha_Emision = Now
                            Dim fechaVencimiento As Object = Varios_BL.sysParametroNet("REQUERIMIENTO TELAS - FECHA VENCIMIENTO")
                            ' The system parameter is used as a number of days. For example, a
                            ' value of 7 sets the due date to a week from now.
                            ReposicionesCabe.Fecha_Vence = Now.AddDays(fechaVencimiento)
                            ' The new header follows the original's sequence, so 2 becomes 3.
                            ReposicionesCabe.Secuencia = ReposicionesCabe.Secuencia + 1
                            ReposicionesCabe.Codigo_Estado = "01"

                            ' The id returned here is the one that links every new detail line.
                            idReposicionNueva = Reposiciones_BL.Nuevo_Cabecera(ReposicionesCabe)


                            '*****Detalle
                            Dim ReposicionesDeta As ReposicionesDetalle_BE
                            Dim list As New List(Of ReposicionesDetalle_BE)

                            Dim dt As DataTable
                            dt = Reposiciones_BL.Listar_Todos_Detalle(idreposicion)
                            For Each row As DataRow In dt.Rows
                                ReposicionesDeta = New ReposicionesDetalle_BE
                                ' Each line carries only what is still pending. For example, 10
                                ' ordered with 4 dispatched gives 6, which is used for both
                                ' quantity and assigned quantity. A fully dispatched line is still
                                ' added, with zero.
                                Cantidad = row.Item("cantidad") - row.Item("cantidad_despachada")

                                ReposicionesDeta.IdReposicion = CInt(idReposicionNueva)
                                ReposicionesDeta.Cantidad = Cantidad
                                ReposicionesDeta.Cantidad_Asignada = Cantidad
                                ReposicionesDeta.Codigo_Producto = row.Item("codigo_producto")
                                ReposicionesDeta.IdItem = "1"
                                list.Add(ReposicionesDeta)
                            Next

                            ' All lines are saved in one call after the loop. Actualizar then
                            ' reloads TB, so the reissue check now finds the new record.
                            Reposiciones_BL.Nuevo_Detalle(list)
                            Actualizar()

                        Else
                            AlertControl1.Show(Me, "Denegado", "El registro seleccionado ha sido despachado.", My.Resources.problema)
                        End If

                    Else
                        AlertControl1.Show(Me, "Denegado", "El registro seleccionado no se encuentra en estado Activo.", "Denegado", My.Resources.problema)
                    End If

                Else
                    AlertControl1.Show(Me, "Denegado", "No se puede solicitar Reatender dos veces.", "Denegado", My.Resources.problema)
                End If

            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
