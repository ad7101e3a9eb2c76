' Saves a purchase order from the edit form. Grabar checks the header and every detail row in TB,
' asks for confirmation, then builds the order through Grabar_Orden_Compra and persists BE,
' TB_Dist and BE_ADJ through Compra_Orden_BL. A new order also updates the linked purchase
' requests. Every exit path reports through AlertControl1. Tasa_IGV loads the IGV field for a
' given year and month.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data
Imports System.Math
Imports Modelos.Helper
Imports Modelos.Dao
Imports SPM.Modelos
Imports Modelos.Modelos.ModelFiles
Imports MODELOS = Modelos.Modelos
Imports Newtonsoft.Json

Partial Public Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar()
        Try


            ' Commits any cell still being edited in the grid to TB, so the last typed value is
            ' included in the checks below.
            gvDetalle.UpdateCurrentRow()

            If Validar_Cabecera() = False Then
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese los productos para realizar la Orden de Compra", "", My.Resources.problema)
                Exit Sub
            End If

            ' Stops at the first failing row and shows only that row's alert. A quantity of -2
            ' gives "Cantidad inválida", while 0 gives "no tiene Cantidad".
            For Each Fila As DataRow In TB.Rows
                If Fila("cantidad") < 0 Then
                    AlertControl1.Show(Me, "Denegado", "Cód. " & Fila("codigo_producto") & " tiene una Cantidad inválida.", "", My.Resources.problema)
                    Exit Sub
                End If
                If Fila("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Cód. " & Fila("codigo_producto") & " no tiene Cantidad.", "", My.Resources.problema)
                    Exit Sub
                End If
                If Fila("precio_unitario") = 0 Then
                    ' Under the JC credential a zero or negative price is accepted. Continue For
                    ' also skips the account checks for this row, but those only run under
                    ' BriviRio.
                    If General.CredencialSistema = General.eCredencial.JC Then Continue For
                    AlertControl1.Show(Me, "Denegado", "Cód. " & Fila("codigo_producto") & " no tiene Precio Unitario.", "", My.Resources.problema)
                    Exit Sub
                End If
                ' As with a zero price, the JC credential accepts the row here and skips the rest
                ' of its checks.
                If Fila("precio_unitario") < 0 Then
                    If General.CredencialSistema = General.eCredencial.JC Then Continue For
                    AlertControl1.Show(Me, "Denegado", "Cód. " & Fila("codigo_producto") & " tiene un Precio Unitario inválido.", "", My.Resources.problema)
                    Exit Sub
                End If
                If General.CredencialSistema = General.eCredencial.BriviRio Then
                    If IsDBNull(Fila("cuenta")) Then
                        AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Cuenta al codigo " & Fila("codigo_producto"), "", My.Resources.problema)
                        Exit Sub
                    End If

                    ' Runs once for each row inside the loop. A result of 0 means no accounting
                    ' plan was found, and the save is blocked.
                    Dim AnioContable As Int32 = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
                    If AnioContable = 0 Then
                        AlertControl1.Show(Me, "Denegado", "No se encontro plan contable para la empresa, comuníquese con el área de contabilidad.", "", My.Resources.problema)
                        Exit Sub
                    End If

                    Dim Plan_Contable As New Plan_Contable_BE
                    Plan_Contable = Plan_Contable_BL.Obtener(Fila("cuenta"), AnioContable)
                    ' When the account requires a cost centre, TB_Dist must hold at least one row
                    ' matching both the product code and the warehouse id. Single quotes are
                    ' doubled so a code such as O'B becomes 'O''B' and the filter expression still
                    ' parses.
                    If Plan_Contable.CC_Obligatorio = "S" Then
                        If TB_Dist.Select("codigo_producto='" & CStr(Fila("codigo_producto") & "").Replace("'", "''") & "' and idalmacen='" & CStr(Fila("idalmacen") & "").Replace("'", "''") & "'").Count = 0 Then
                            AlertControl1.Show(Me, "Denegado", "El código " & Fila("codigo_producto") & " en el almacén " & Fila("abreviado") & " requiere distribución por centro de costo.", "", My.Resources.problema)
                            Exit Sub
                        End If
                    End If

                End If


            Next
            ' VB's And does not short-circuit, so both conditions are always evaluated. The detail
            ' is compared against the import only for a pre-distributed order that already has a
            ' number.
            If (rgFlagPreDistribuida.EditValue = "S" And Numero_Orden <> 0) Then
                Dim ven As Boolean = Validar_Lista_Detalle()
                If ven = False Then
                    Dim M As New MensajeSimple
                    M.Titulo = "Procesar Distribución TRF"
                    M.Mensaje = "Los datos ingresados en la importación no coinciden con la Orden de Compra: " & Numero_Orden
                    M.ShowDialog()
                    Exit Sub
                End If
            End If

            Dim _Mensaje_Confirmacion As New Mensaje_Confirmacion
            _Mensaje_Confirmacion.Titulo = "Orden de Compra"
            _Mensaje_Confirmacion.Mensaje = "¿Desea Grabar la Orden de Compra?"
            _Mensaje_Confirmacion.ShowDialog()
            ' The order is saved only when both Tag is "1" and Respuesta is True. Any other answer
            ' leaves the method without a message.
            If _Mensaje_Confirmacion.Tag = "1" Then
                If _Mensaje_Confirmacion.Respuesta = True Then

                    ' The latest delivery date across the detail becomes the header date. Rows
                    ' dated the 5th and the 12th give the 12th. Compute skips nulls, but if every
                    ' row is null the conversion to Date throws and the Catch below reports it.
                    Dim MayorFechaEntrega As Date = TB.Compute("max(fecha_entrega)", "")
                    deFechaEntrega.EditValue = MayorFechaEntrega
                    vencimiento()

                    ' A False result from building the order ends the save.
                    If Grabar_Orden_Compra() = False Then
                        Exit Sub
                    End If

                    ' These checks run after the order is built but before it is stored. Only the
                    ' date parts are compared, so the time of day is ignored.
                    Dim fe As Date = deFechaEntrega.EditValue
                    Dim femision As Date = deFechaEmision.EditValue
                    If fe.Date < femision.Date Then
                        AlertControl1.Show(Me, "Proceso denegado", "La Fecha de Entrega no puede ser menor a la Fecha de Emision.", "", My.Resources.problema)
                        deFechaEntrega.Focus()
                        Exit Sub
                    End If
                    Dim fvencimiento As Date = deFechaVencimiento.EditValue
                    If fe.Date > fvencimiento.Date Then
                        AlertControl1.Show(Me, "Proceso denegado", "La Fecha de Entrega no puede ser mayor a la Fecha de Vencimiento.", "", My.Resources.problema)
                        deFechaEntrega.Focus()
                        Exit Sub
                    End If


                    ' An id of 0 means a new record. Nuevo returns the new id, and any value above
                    ' 0 counts as success.
                    If _Id_Registro = 0 Then
                        Dim Idupdate As Integer = Compra_Orden_BL.Nuevo(BE, TB_Dist, BE_ADJ)
                        If Idupdate > 0 Then
                            ' The direct-purchase parent is refreshed only when the form was
                            ' opened from it.
                            If Compra_directa = True Then
                                PadreCompraDirecta.Actualizar()
                            End If
                            'grabo actualizo la sc
                            If Compra_Solicitud_BL.cambiaEstadoItemSC(TB) Then
                                Dim DVsc() As DataRow = TB.Select("idsolicitud>0")
                                For Each item In DVsc
                                    If Compra_Solicitud_BL.actualizaEstadoSC(item("idsolicitud")) Then
                                    End If
                                Next
                                AlertControl1.Show(Me, "Éxito", "Se actualizaron las SC.", "", My.Resources.accept)
                            End If
                            AlertControl1.Show(Me, "Nueva Orden de Compra", "Se grabo la Orden de Compra", "Ok", My.Resources.ok)
                            ' The new id is kept before the form closes.
                            _Id_Registro = Idupdate
                            Padre.Actualizar()
                            Padre.Focus()
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo la Orden de Compra", "error", My.Resources.problema)
                        End If
                    Else
                        ' An existing order is updated with the same three objects.
                        If Compra_Orden_BL.Actualiza(BE, TB_Dist, BE_ADJ) Then
                            AlertControl1.Show(Me, "Orden de Compra Actualizada", "Se actualizo la Orden de Compra", "Ok", My.Resources.ok)
                            Padre.Actualizar()
                            Padre.Focus()
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo la Orden de Compra", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception raised during validation or saving ends up here, with ex.Message shown
            ' as the alert detail.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub



    ''' <summary>
    ''' Reads the "tasa_igv" parameter for the given year and month into IGV. If the read fails, IGV
    ''' keeps its previous value and an alert is shown.
    ''' </summary>
    Public Sub Tasa_IGV(ByVal Anio As Int32, ByVal Mes As Int32)
        Try
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
         AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub



End Class
