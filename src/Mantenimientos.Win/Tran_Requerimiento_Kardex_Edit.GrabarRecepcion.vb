' Saves, changes the state of and prints a kardex requirement held in this form.
' Grabar_Requerimiento copies the header controls and the grid table TB into the shared entity BE,
' and the save, receive and resend actions all rely on it. Each of those actions first commits the
' pending grid edit, runs Validar_Cabecera, requires at least one row with a non-zero quantity,
' and asks for confirmation. _Id_Registro tells an insert from an update and identifies the record
' for every state change. Receive, reject, revert and resend close the form on success. Any
' exception is shown through AlertControl1.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Printing.Preview
Imports System.IO
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Partial Public Class Tran_Requerimiento_Kardex_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Inserts the requirement when _Id_Registro is 0 and updates it otherwise; in both cases BE is
    ''' rebuilt from the form just before the business-layer call.
    ''' </summary>
    Public Sub Grabar()
        Try
            ' Commits the cell being edited in GridView2 to TB, so the quantity check and the
            ' detail copy see the value the user just typed.
            GridView2.UpdateCurrentRow()

            If Not Validar_Cabecera() Then Exit Sub

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar el Requerimiento", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each Fila As DataRow In TB.Rows
                ' Only an exact zero blocks the save; the first such row stops the whole
                ' operation, so negative quantities pass this check.
                If Fila("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            Dim Mensaje_Confirmacion As New Mensaje_Confirmacion
            Mensaje_Confirmacion.Titulo = "Requerimiento"
            Mensaje_Confirmacion.Mensaje = "¿Desea Grabar el Requerimiento?"
            Mensaje_Confirmacion.ShowDialog()
            ' Work continues only when the dialog sets its Tag to "1" and also returns Respuesta
            ' as True; in any other case nothing is stored and no message is shown.
            If Mensaje_Confirmacion.Tag = "1" Then
                Dim Respuesta As Boolean = Mensaje_Confirmacion.Respuesta
                If Respuesta Then
                    Grabar_Requerimiento()
                    ' A zero id means the record has not been stored yet; Nuevo returns the new
                    ' id, and only a positive value counts as success.
                    If _Id_Registro = 0 Then
                        Dim resultado As Integer = Requerimiento_Kardex_BL.Nuevo(BE)
                        If resultado > 0 Then
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Requerimiento", "Ok", My.Resources.ok)
                            ' The new id is kept so that later saves from this form take the
                            ' Actualiza branch; the form Tag is set to the key built from it
                            ' before Inicio runs again.
                            _Id_Registro = resultado
                            Me.Tag = "REQUERIMIENTO-KARDEX-" & _Id_Registro
                            Inicio()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo el Requerimiento", "error", My.Resources.problema)
                        End If
                    Else
                        If Requerimiento_Kardex_BL.Actualiza(BE) Then
                            AlertControl1.Show(Me, "Requerimiento Actualizado", "Se actualizo el Requerimiento", "Ok", My.Resources.ok)
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo el Requerimiento", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Only copies data and does no validation itself, so callers run Validar_Cabecera first. An
    ''' empty selection (Codigo = Nothing) becomes "" for the text fields and 0 for the numeric
    ''' ones.
    ''' </summary>
    Public Sub Grabar_Requerimiento()

        BE.IdRequerimiento = _Id_Registro
        BE.IdAuditoria = IdAuditoria

        If busCentroCostos.Codigo = Nothing Then
            BE.Centro_Costo = ""
        Else
            BE.Centro_Costo = busCentroCostos.Codigo
        End If

        If busAreaTrabajo.Codigo = Nothing Then
            BE.Area_Trabajo = ""
        Else
            BE.Area_Trabajo = busAreaTrabajo.Codigo
        End If

        BE.Fecha_Requerimiento = deFecha.EditValue
        BE.Fecha_Entrega = deFechaEntrega.EditValue

        ' The person type is 3 only when a worker is chosen; without one, both the id and the type
        ' are sent as 0.
        If busTrabajador.Codigo = Nothing Then
            BE.IdPersona = 0
            BE.Tipo_Persona = 0
        Else
            BE.IdPersona = busTrabajador.Codigo
            BE.Tipo_Persona = 3
        End If

        If cboProveedores.Codigo = Nothing Then
            BE.IdProveedor = 0
        Else
            BE.IdProveedor = cboProveedores.Codigo
        End If
        ' Checking rbTansf sends 49 and any other choice sends 3; the two radio handlers at the
        ' end of the class keep exactly one of the pair checked.
        If rbTansf.Checked Then
            BE.IdTipo_Transferencia = 49
        Else
            BE.IdTipo_Transferencia = 3
        End If
        If busProyecto.Codigo = Nothing Then
            BE.IdProyecto = 0
        Else
            BE.IdProyecto = busProyecto.Codigo
        End If

        BE.Obs = txtComentario.EditValue
        BE.Codigo_Documento = busDocumento.Codigo
        BE.Numero_Serie = cbSerie.EditValue

        If busAlmacen.Codigo = Nothing Then
            BE.IdAlmacen = 0
        Else
            BE.IdAlmacen = busAlmacen.Codigo
        End If

        BE.Nombre_Solicitante = txtNombreSolicitante.EditValue

        ' The detail list is rebuilt on every call from TB and replaces BE.Detalles, so rows
        ' deleted from the grid are not sent.
        Dim dets As New List(Of Requerimiento_Kardex_BE.DetalleBE)
        Dim det As Requerimiento_Kardex_BE.DetalleBE
        For Each Fila As DataRow In TB.Rows
            det = New Requerimiento_Kardex_BE.DetalleBE
            det.Codigo_Producto = Fila("codigo_producto")
            ' The quantity is rounded to four decimals through a culture-formatted string, for
            ' example 1.23456 becomes "1.2346" and 2.5 becomes "2.5000".
            det.Cantidad = Format(Fila("cantidad"), "n4")
            ' Partida is trimmed, and it is left unassigned when the cell is DBNull.
            If Not (Fila("partida") Is DBNull.Value) Then det.Partida = Trim(Fila("partida"))
            ' A null machinery cell is sent as 0.
            det.Idmaquinaria = IIf(IsDBNull(Fila("idmaquinaria")), 0, Fila("idmaquinaria"))

            dets.Add(det)
        Next
        BE.Detalles = dets
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order; the first missing value shows an alert, moves focus to its
    ''' control and returns False.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Documento", "error", My.Resources.problema)
            busDocumento.Focus()
            Return False
        End If

        If cbSerie.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Serie del Documento", "error", My.Resources.problema)
            cbSerie.Focus()
            Return False
        End If

        If busAreaTrabajo.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Area de Trabajo", "error", My.Resources.problema)
            busAreaTrabajo.Focus()
            Return False
        End If

        If busAlmacen.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Almacen de Entrega", "error", My.Resources.problema)
            busAlmacen.Focus()
            Return False
        End If


        ' The project is required only while its control is visible, and both Nothing and 0 count
        ' as missing.
        If busProyecto.Visible And (busProyecto.Codigo = Nothing Or busProyecto.Codigo = 0) Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proyecto", "error", My.Resources.problema)
            busProyecto.Focus()
            Return False
        End If

        If cboProveedores.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proveedor", "error", My.Resources.problema)
            cboProveedores.Focus()
            Return False
        End If


        ' This side effect runs on every successful validation, even if the user then cancels the
        ' confirmation, so the project cannot be changed afterwards.
        busProyecto.Enabled = False

        Return True
    End Function

    ''' <summary>
    ''' Repeats the checks of Grabar, then asks for a comment and stores the current edits with
    ''' Actualiza before calling Recepciona. If the update fails, the receive step is not tried, and
    ''' both failures show the same message.
    ''' </summary>
    Public Sub Recepcionar()
        Try
            GridView2.UpdateCurrentRow()

            If Not Validar_Cabecera() Then Exit Sub

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar el Requerimiento", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each Fila As DataRow In TB.Rows
                If Fila("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            Dim Mensaje_Confirmacion As New Mensaje_Confirmacion
            Mensaje_Confirmacion.Titulo = "Recepcionar el Requerimiento"
            Mensaje_Confirmacion.Mensaje = "¿Desea Recepcionar el Requerimiento?"
            Mensaje_Confirmacion.ShowDialog()
            If Mensaje_Confirmacion.Tag = "1" Then
                Dim Respuesta As Boolean = Mensaje_Confirmacion.Respuesta
                If Respuesta Then
                    Dim Comentario As New Motivo_Referencia
                    Comentario.Titulo = "Comentario"
                    Comentario.PWD = False
                    ' The text entered here reaches the business layer as Comentario.Referencia.
                    Comentario.ShowDialog()

                    ' Cancelling the comment dialog ends the action silently, with nothing stored.
                    If Comentario.Tag = "1" Then

                        Grabar_Requerimiento()
                        If Requerimiento_Kardex_BL.Actualiza(BE) Then
                            If Requerimiento_Kardex_BL.Recepciona(_Id_Registro, IdAuditoria, Comentario.Referencia) Then
                                AlertControl1.Show(Me, "Recepcionado", "Se recepciono el Requerimiento", "Ok", My.Resources.ok)
                                Me.Close()
                            Else
                                AlertControl1.Show(Me, "Error", "No se recepciono el Requerimiento", "error", My.Resources.problema)
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se recepciono el Requerimiento", "error", My.Resources.problema)
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Does no validation and no save, so unsaved edits on the form are discarded when it closes.
    ''' Note the argument order of Rechaza: the comment comes before IdAuditoria, unlike Recepciona
    ''' and ReEnvia.
    ''' </summary>
    Public Sub Rechazar()
        Try
            Dim Mensaje_Confirmacion As New Mensaje_Confirmacion
            Mensaje_Confirmacion.Titulo = "Rechazar el Requerimiento"
            Mensaje_Confirmacion.Mensaje = "¿Desea Rechazar el Requerimiento?"
            Mensaje_Confirmacion.ShowDialog()
            If Mensaje_Confirmacion.Tag = "1" Then
                Dim Respuesta As Boolean = Mensaje_Confirmacion.Respuesta
                If Respuesta Then
                    Dim Comentario As New Motivo_Referencia
                    Comentario.Titulo = "Comentario"
                    Comentario.PWD = False
                    Comentario.ShowDialog()

                    If Comentario.Tag = "1" Then
                        Respuesta = Requerimiento_Kardex_BL.Rechaza(_Id_Registro, Comentario.Referencia, IdAuditoria)
                        If Respuesta Then
                            AlertControl1.Show(Me, "Rechazado", "Se rechazo el Requerimiento", "Ok", My.Resources.ok)
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se rechazo el Requerimiento", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the details again from storage rather than from the grid and adds up cantidad_atendida
    ''' across them.
    ''' </summary>
    Public Sub Extornar()
        Try

            Dim TB_Detalles As DataTable = Requerimiento_Kardex_BL.Listar_Todos_Detalles(_Id_Registro)
            Dim Atendiendo As Decimal = 0

            For Each Fila As DataRow In TB_Detalles.Rows
                Atendiendo += Fila("cantidad_atendida")
            Next

            ' The receipt is reverted only when nothing has been attended yet. For example, rows
            ' with 0 and 2.5 attended add up to 2.5, so the method ends without any message.
            If Atendiendo = 0 Then

                Dim Mensaje_Confirmacion As New Mensaje_Confirmacion
                Mensaje_Confirmacion.Titulo = "Extornar la Recepccion del Requerimiento"
                Mensaje_Confirmacion.Mensaje = "¿Desea Extornar la Recepccion del Requerimiento?"
                Mensaje_Confirmacion.ShowDialog()
                If Mensaje_Confirmacion.Tag = "1" Then
                    Dim Respuesta As Boolean = Mensaje_Confirmacion.Respuesta
                    If Respuesta Then
                        If Requerimiento_Kardex_BL.Extorna(_Id_Registro, IdAuditoria) Then
                            AlertControl1.Show(Me, "Extornado", "Se extorno la Recepccion del Requerimiento", "Ok", My.Resources.ok)
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se extorno la Recepccion del Requerimiento", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as Recepcionar, with ReEnvia as the final state change; the edits are stored
    ''' first, so the record is resent with the values shown on screen.
    ''' </summary>
    Public Sub ReEnviar()
        Try
            GridView2.UpdateCurrentRow()

            If Not Validar_Cabecera() Then Exit Sub

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar el Requerimiento", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each Fila As DataRow In TB.Rows
                If Fila("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            Dim Mensaje_Confirmacion As New Mensaje_Confirmacion
            Mensaje_Confirmacion.Titulo = "Re-Enviar el Requerimiento"
            Mensaje_Confirmacion.Mensaje = "¿Desea Re-Enviar el Requerimiento?"
            Mensaje_Confirmacion.ShowDialog()
            If Mensaje_Confirmacion.Tag = "1" Then
                Dim Respuesta As Boolean = Mensaje_Confirmacion.Respuesta
                If Respuesta Then
                    Dim Comentario As New Motivo_Referencia
                    Comentario.Titulo = "Comentario"
                    Comentario.PWD = False
                    Comentario.ShowDialog()

                    If Comentario.Tag = "1" Then

                        Grabar_Requerimiento()
                        If Requerimiento_Kardex_BL.Actualiza(BE) Then
                            If Requerimiento_Kardex_BL.ReEnvia(_Id_Registro, IdAuditoria, Comentario.Referencia) Then
                                AlertControl1.Show(Me, "Re-Enviado", "Se re-envio el Requerimiento", "Ok", My.Resources.ok)
                                Me.Close()
                            Else
                                AlertControl1.Show(Me, "Error", "No se re-envio el Requerimiento", "error", My.Resources.problema)
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se re-envio el Requerimiento", "error", My.Resources.problema)
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only for a stored record. It adds one report row per grid row, repeats the header
    ''' values on every row, loads the layout from a stored template and shows a preview.
    ''' </summary>
    Public Sub Imprimir()
        Try
            If _Id_Registro > 0 Then
                Dim TB_Rpt As New DataSet
                Dim ITEMS_ As Integer = 0

                TB_Rpt = Rpt_Logistica_BL.Listar_Requerimiento_Kardex()

                Dim ROW As DataRow
                For Each Fila As DataRow In TB.Rows
                    ROW = TB_Rpt.Tables(0).NewRow
                    ROW("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                    ROW("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                    ROW("proyecto") = busProyecto.Descripcion
                    ROW("fecha") = deFecha.EditValue
                    ROW("fecha_entrega") = deFechaEntrega.EditValue
                    ROW("area_trabajo") = busAreaTrabajo.Descripcion
                    ROW("almacen") = busAlmacen.Descripcion
                    ROW("centro_costo") = busCentroCostos.Descripcion
                    ' The series is padded to three digits and the number to seven, for example
                    ' series 1 and number 245 give "001-0000245".
                    ROW("documento") = CShort(cbSerie.EditValue).ToString("000") & "-" & Numero_Documento.ToString("0000000")
                    ROW("glosa") = txtComentario.EditValue
                    ' The purchase code replaces the product code unless it is blank or "NO
                    ' DEFINIDO".
                    If Trim(Fila("codigo_compra")) = "" Or Fila("codigo_compra") = "NO DEFINIDO" Then
                        ROW("codigo_producto") = Fila("codigo_producto")
                    Else
                        ROW("codigo_producto") = Fila("codigo_compra")
                    End If

                    ROW("producto") = Fila("producto")
                    ROW("cantidad") = Fila("cantidad")

                    ' Quotes in the partida are doubled so the value can sit inside the Select
                    ' filter string; only the first match is used, and partida_nombre stays unset
                    ' when nothing matches.
                    Dim Filas() As DataRow = TB_Partida.Select("partida='" & Trim(Fila("partida").ToString()).Replace("'", "''") & "'")

                    For Each FILA_ As DataRow In Filas
                        ROW("partida_nombre") = Fila("partida") & " - " & FILA_("partida_nombre")
                        Exit For
                    Next

                    ' Items are numbered from 1 in grid order.
                    ITEMS_ += 1
                    ROW("item") = ITEMS_
                    TB_Rpt.Tables(0).Rows.Add(ROW)
                Next
                ' Marks the added rows as unchanged before the table is handed to the report.
                TB_Rpt.Tables(0).AcceptChanges()

                Dim Rpt As Reportes.Win.Rpt_Requerimiento_Kardex = New Reportes.Win.Rpt_Requerimiento_Kardex
                Dim TB_Plantilla As DataTable = New DataTable, archivo_repx As String

                ' LoadLayout reads from a path, so the stored layout text is written to a
                ' temporary file first, named at random in the temp folder.
                archivo_repx = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & "_repx"

                ' The first row's "archivo" column holds the layout text; if no template exists,
                ' printing stops with an alert.
                TB_Plantilla = Plantilla_BL.Lista_CB(ePlantilla.Requerimientos, "S")
                If IsNothing(TB_Plantilla) OrElse TB_Plantilla.Rows.Count = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                    Exit Sub
                End If

                File.WriteAllText(archivo_repx, TB_Plantilla.Rows(0).Item("archivo"))
                Rpt.LoadLayout(archivo_repx)
                File.Delete(archivo_repx)

                ' The report's own connection gets the application connection string, and its data
                ' source becomes the data set built above.
                Rpt.SqlConnection1.ConnectionString = General.Conexion()
                Rpt.DataSource = TB_Rpt

                Rpt.ShowPreview()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The delete button only forwards to Eliminar.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    ''' <summary>
    ''' Each radio handler sets the other button to the opposite state. Checking rbVenta clears
    ''' rbTansf; that handler then sets rbVenta to True, which it already is, so no further event
    ''' fires.
    ''' </summary>
    Private Sub rbVenta_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbVenta.CheckedChanged
        If rbVenta.Checked Then
            rbTansf.Checked = False
        Else
            rbTansf.Checked = True
        End If

    End Sub

    Private Sub rbTansf_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbTansf.CheckedChanged
        If rbTansf.Checked Then
            rbVenta.Checked = False
        Else
            rbVenta.Checked = True
        End If
    End Sub
End Class
