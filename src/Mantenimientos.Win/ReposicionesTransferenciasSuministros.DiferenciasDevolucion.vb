' Runs the button actions on the transfer record focused in GridView1: exporting the detail grid,
' reissuing undispatched differences, recording a return, reissuing a transfer with nothing
' dispatched and opening its requirement. Reissue, return and reissue of undispatched transfers
' follow one path. Each validates the focused row's state and quantities, loads its header through
' Reposiciones_BL, restamps and saves it as a new header, copies its detail lines under the
' returned id and calls Actualizar. The return path also fills the form-level BE kardex entity in
' Grabar_Parte and saves it with Kardex_BL.Nuevo. The steps read the focused row again and again,
' so the same row must stay focused from the checks through the saves.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Definiciones
Imports System.Speech
Imports System.Speech.Synthesis

Partial Public Class ReposicionesTransferenciasSuministros
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Botones de Control"

    ''' <summary>
    ''' Exports GridView3 to an .xls file in the Windows temp folder and opens that file with the
    ''' program associated with the extension.
    ''' </summary>
    Private Sub btnExportaDetalle_Click(sender As System.Object, e As System.EventArgs) Handles btnExportaDetalle.Click
        ' GetTempFileName creates an empty temp file and returns its path. The suffix is appended
        ' to that path, so the export writes a second, differently named file beside it.
        Dim archivo = My.Computer.FileSystem.GetTempFileName() & "_detalle_Transferencias.xls"


        GridView3.ExportToXls(archivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Process.Start on a file path opens it through the shell. If no program is registered for
        ' .xls, the exception is not caught here.
        System.Diagnostics.Process.Start(archivo)

    End Sub

    ''' <summary>
    ''' Creates a new transfer for the quantities that were requested but not dispatched on the
    ''' focused transfer. It requires a selected id, no existing follow-up row in TB, state "10" and
    ''' a partial dispatch: something dispatched but less than requested. Any exception, including
    ''' one from the business calls, is caught and shown to the user rather than propagated.
    ''' </summary>
    Private Sub AtenderDiferencias()
        Try

            'SE ENCUENTRA EL ALMACEN ORIGEN

            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then

                Dim cadena As String = String.Empty
                ' A row in TB whose idreposicion_origen equals the focused id means a follow-up
                ' already exists. The filter is built by concatenating the id into the DataTable
                ' expression.
                Dim datos() As DataRow = Me.TB.Select("idreposicion_origen = " & GridView1.GetFocusedRowCellValue("idreposicion"))

                ' Any match sets cadena, which turns the request into the "twice" refusal below.
                If datos.Count() > 0 Then
                    cadena = "1"
                End If

                If cadena = String.Empty Then

                    If GridView1.GetFocusedRowCellValue("codigo_estado") = "10" Then
                        Dim id_docuVale = GridView1.GetFocusedRowCellValue("idreposicion")
                        ' Zero dispatched means there is nothing to reconcile. The
                        ' equal-quantities test below covers the fully dispatched case, so only
                        ' partial dispatches get past both checks.
                        If GridView1.GetFocusedRowCellValue("cantidad_despachada") = 0 Then
                            ''SE GENERA UN AVISO AL USUARIO
                            AlertControl1.Show(Me, "Denegado", "El registro seleccionado aun no ha sido despachado.",
                                  My.Resources.problema)
                        Else
                            Dim cantSolcitada As Decimal = 0
                            'se verifica que la cantidad de la cabecera sean iguales a la cantidad de despachadas que

                            If GridView1.GetFocusedRowCellValue("cantidad_solicitada") = GridView1.GetFocusedRowCellValue("cantidad_despachada") Then
                                AlertControl1.Show(Me, "Denegado", "La transferencia fue atendida totalmente.", My.Resources.problema)
                            Else
                                Dim idReposicionNueva As Decimal = 0
                                ' The source header is loaded and then modified in place to become
                                ' the new header.
                                Dim Cabecera = Reposiciones_BL.traerReposicionesCabeceraPorID(id_docuVale)
                                Cabecera.Usuario_Creacion = System.Configuration.ConfigurationManager.AppSettings("usuario_id")
                                Cabecera.Usuario_Maquina = Definiciones.Maquina()
                                ' Creation and emission dates are both set to now, so the source
                                ' header's dates are not carried over.
                                Cabecera.Fecha_Creacion = Now
                                Cabecera.Fecha_Emision = Now
                                ' The number of days to expiry comes from a system parameter; for
                                ' example, a value of 7 sets Fecha_Vence seven days after now.
                                ' AddDays takes a Double, so the parameter is converted
                                ' implicitly.
                                Dim diasVencimiento = Varios_BL.sysParametroNet("REQUERIMIENTO TELAS - FECHA VENCIMIENTO")
                                Cabecera.Fecha_Vence = Now.AddDays(diasVencimiento)
                                ' Secuencia is one higher than the source header's. State "01" is
                                ' the state that ReAtender accepts as active.
                                Cabecera.Secuencia += 1
                                Cabecera.Codigo_Estado = "01"
                                ' Nuevo_Cabecera returns the id of the new header. That id is kept
                                ' in idReposicionNueva and becomes IdReposicion of every detail
                                ' line below.
                                idReposicionNueva = Reposiciones_BL.Nuevo_Cabecera(Cabecera)
                                Dim ListaDetalle As New List(Of ReposicionesDetalle_BE)
                                ' The details are read again from the business layer, not from the
                                ' grid, so every line of the source transfer is copied.
                                Dim tabla = Reposiciones_BL.Listar_Todos_Detalle(id_docuVale)
                                For Each fila As DataRow In tabla.Rows
                                    Dim Detalle As New ReposicionesDetalle_BE
                                    ' Each line carries only its own undispatched remainder. For
                                    ' example, cantidad 100 with cantidad_despachada 60 gives 40
                                    ' for both Cantidad and Cantidad_Asignada. A fully dispatched
                                    ' line still gets a detail, with 0.
                                    cantSolcitada = fila("cantidad") - fila("cantidad_despachada")
                                    Detalle.IdReposicion = idReposicionNueva
                                    Detalle.Cantidad = cantSolcitada
                                    Detalle.Cantidad_Asignada = cantSolcitada
                                    Detalle.Codigo_Producto = fila("codigo_producto")
                                    ' Every copied line gets IdItem "1"; no per-line numbering is
                                    ' done here.
                                    Detalle.IdItem = "1"
                                    ListaDetalle.Add(Detalle)
                                Next
                                Reposiciones_BL.Nuevo_Detalle(ListaDetalle)
                                Actualizar()
                            End If
                        End If
                    Else
                        ''SE GENERA UN AVISO AL USUARIO
                        AlertControl1.Show(Me, "Denegado", "El registro seleccionado no se encuentra en estado Atendido.", "Denegado",
                              My.Resources.problema)
                    End If
                Else
                    ''SE GENERA UN AVISO AL USUARIO
                    AlertControl1.Show(Me, "Denegado", "No se puede solicitar Atender la diferencia dos veces.", "Denegado",
                          My.Resources.problema)

                End If
            Else
                ''SE GENERA UN AVISO AL USUARIO
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.",
                    My.Resources.problema)
            End If

        Catch ex As Exception
            ''SE GENERA UN AVISO AL USUARIO
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message,
                        My.Resources.problema)

        End Try

    End Sub

    ''' <summary>
    ''' Records a return against the focused transfer after two confirmations: the yes/no dialog and
    ''' the DevolucionRTF form, where the quantity to return is entered. It creates a new header of
    ''' type 5 in state "23", detail lines carrying the returned quantity and a kardex movement
    ''' built by Grabar_Parte. The state and dispatch checks match AtenderDiferencias, but no
    ''' follow-up row in TB blocks a return.
    ''' </summary>
    Private Sub btnDevoluciom_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevoluciom.ItemClick

        Try
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then

                Dim msg As New Mensaje_Confirmacion
                msg.Titulo = "Devolución"
                msg.Mensaje = "¿Desea realizar la Devolución de la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                msg.ShowDialog()

                ' Both Tag "1" and a true Respuesta are needed. Otherwise the method ends without
                ' any message.
                If msg.Tag = "1" Then
                    If msg.Respuesta Then
                        If GridView1.GetFocusedRowCellValue("codigo_estado") = "10" Then
                            Dim formu As New DevolucionRTF

                            ' The return form receives the focused row's requirement, product,
                            ' quantities and id. Its CantDevolver is read after it closes.
                            formu.Requerimiento = GridView1.GetFocusedRowCellValue("documentoReq")
                            formu.Codigo = GridView1.GetFocusedRowCellValue("codigo_producto")
                            formu.CantSolicitada = GridView1.GetFocusedRowCellValue("cantidad_solicitada")
                            formu.CantDespachada = GridView1.GetFocusedRowCellValue("cantidad_despachada")
                            formu.Id_Registro = GridView1.GetFocusedRowCellValue("idreposicion")
                            formu.ShowDialog()

                            ' Only a Tag of "1" from the return form continues; any other value
                            ' ends the action silently.
                            If formu.Tag = "1" Then
                                Dim datos() As DataRow = Me.TB.Select("idreposicion_origen = " & GridView1.GetFocusedRowCellValue("idreposicion"))

                                Dim id_docuVale = GridView1.GetFocusedRowCellValue("idreposicion")

                                ' As in AtenderDiferencias, a return needs a partial dispatch, so
                                ' transfers with nothing dispatched or everything dispatched are
                                ' refused.
                                If GridView1.GetFocusedRowCellValue("cantidad_despachada") = 0 Then
                                    ''SE GENERA UN AVISO AL USUARIO
                                    AlertControl1.Show(Me, "Denegado", "El registro seleccionado aun no ha sido despachado.",
                                          My.Resources.problema)
                                Else
                                    Dim cantSolcitada As Decimal = 0
                                    'se verifica que la cantidad de la cabecera sean iguales a la cantidad de despachadas que

                                    If GridView1.GetFocusedRowCellValue("cantidad_solicitada") = GridView1.GetFocusedRowCellValue("cantidad_despachada") Then
                                        AlertControl1.Show(Me, "Denegado", "La transferencia fue atendida totalmente.", My.Resources.problema)
                                    Else
                                        Dim idReposicionNueva As Decimal = 0
                                        Dim Cabecera = Reposiciones_BL.traerReposicionesCabeceraPorID(id_docuVale)
                                        Cabecera.Usuario_Creacion = System.Configuration.ConfigurationManager.AppSettings("usuario_id")
                                        Cabecera.Usuario_Maquina = Definiciones.Maquina()
                                        Cabecera.Fecha_Creacion = Now
                                        Cabecera.Fecha_Emision = Now
                                        ' IdTipo 5 and state "23" set this header apart from the
                                        ' one AtenderDiferencias creates, which keeps the source
                                        ' IdTipo and uses state "01".
                                        Cabecera.IdTipo = 5
                                        Dim diasVencimiento = Varios_BL.sysParametroNet("REQUERIMIENTO TELAS - FECHA VENCIMIENTO")
                                        Cabecera.Fecha_Vence = Now.AddDays(diasVencimiento)
                                        Cabecera.Secuencia += 1
                                        Cabecera.Codigo_Estado = "23"
                                        idReposicionNueva = Reposiciones_BL.Nuevo_Cabecera(Cabecera)
                                        Dim ListaDetalle As New List(Of ReposicionesDetalle_BE)
                                        Dim tabla = Reposiciones_BL.Listar_Todos_Detalle(id_docuVale)
                                        For Each fila As DataRow In tabla.Rows
                                            Dim Detalle As New ReposicionesDetalle_BE
                                            cantSolcitada = fila("cantidad") - fila("cantidad_despachada")

                                            Detalle.IdReposicion = idReposicionNueva
                                            ' Every line receives the same CantDevolver, whatever
                                            ' its own quantities. With two source lines and 5 to
                                            ' return, two details of 5 each are saved.
                                            ' Cantidad_Entregada is set here too, unlike in the
                                            ' reissue paths.
                                            Detalle.Cantidad = formu.CantDevolver
                                            Detalle.Cantidad_Asignada = formu.CantDevolver
                                            Detalle.Cantidad_Entregada = formu.CantDevolver
                                            Detalle.Codigo_Producto = fila("codigo_producto")
                                            Detalle.IdItem = "1"
                                            ListaDetalle.Add(Detalle)
                                        Next
                                        Reposiciones_BL.Nuevo_Detalle(ListaDetalle)
                                        ' Grabar_Parte must run before Kardex_BL.Nuevo because it
                                        ' fills BE, the entity that Nuevo saves. It also reads the
                                        ' focused row, so focus must not change in between. The
                                        ' Decimal id is narrowed to the Integer parameter on this
                                        ' call.
                                        Grabar_Parte(idReposicionNueva, formu.CantDevolver, tabla)
                                        ' Saves BE as a kardex movement with the other four
                                        ' arguments passed as Nothing.
                                        Dim res = Kardex_BL.Nuevo(BE, Nothing, Nothing, Nothing, Nothing)
                                        Actualizar()
                                    End If
                                End If
                            End If
                        Else
                            ''SE GENERA UN AVISO AL USUARIO
                            AlertControl1.Show(Me, "Denegado", "El registro seleccionado no se encuentra en estado Atendido.", "Denegado",
                                  My.Resources.problema)
                        End If


                    End If
                End If

            Else
                ''SE GENERA UN AVISO AL USUARIO
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.",
                    My.Resources.problema)
            End If

        Catch ex As Exception
            ''SE GENERA UN AVISO AL USUARIO
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message,
                        My.Resources.problema)

        End Try
    End Sub
    ''' <summary>
    ''' Fills the form-level BE with the kardex movement for a return: document "007", movement 50,
    ''' state "10", currency "01" and the origin warehouse of the focused row. It builds one detail
    ''' per row of RepoDet, each with the same quantity cantidadDev and zero price and costs, and
    ''' assigns the list to BE.Detalles, replacing any earlier list. Nothing is saved here; the
    ''' caller saves BE afterwards.
    ''' </summary>
    Sub Grabar_Parte(ByVal idreposicion As Integer, ByVal cantidadDev As Integer, ByVal RepoDet As DataTable)
        BE.IdKardex = 0
        ' idreposicion is zeroed and the new transfer's id goes into idreposicion_origen, which
        ' links the movement to the transfer the caller just created.
        BE.idreposicion = 0
        BE.idreposicion_origen = idreposicion
        ' The warehouse is read from the focused grid row at this moment, not passed in.
        BE.IdAlmacen = GridView1.GetFocusedRowCellValue("idalmacen_origen")
        BE.Numero_Documento = 0
        BE.Numero_Serie = 0
        BE.IdAuditoria = 0
        BE.Codigo_Documento = "007"
        BE.Fecha = Date.Now
        BE.Tipo_Cambio_Almacen = 0
        BE.Tipo_Persona = 0
        BE.IdPersona = 0
        BE.Nombre = ""
        BE.Glosa = ""
        BE.IdMovimiento = 50  'DEVOLUCION DE TELAS
        BE.Direccion_entrega = ""
        BE.Codigo_Moneda = "01"
        BE.Idobra = 0
        BE.Idsucursal_referencia = 0
        BE.Codigo_Transportista = 0
        ' A print mode already on BE is kept; only NONE is replaced by NORMAL.
        BE.Modo_impresion = IIf(BE.Modo_impresion = eModoImpresion.NONE, eModoImpresion.NORMAL, BE.Modo_impresion)
        BE.Idpersona_referencia = 0 ' si es egreso interno aca se pone el almacen de referencia
        BE.Fecha_traslado = Date.Now
        BE.Codigo_Estado = "10"

        ''REFERENCIA EN LETRAS
        BE.Codigo_Documento_Factura = ""
        BE.Numero_Documento_Factura = ""

        'PASO 1: llenar la relacion detalle
        Dim contador As Integer = 0
        Dim item As Kardex_BE.DetalleBE
        Dim il As New List(Of Kardex_BE.DetalleBE)
        For Each Fila As DataRow In RepoDet.Rows
            item = New Kardex_BE.DetalleBE
            contador += 1
            Dim Cantidad As Decimal = 0
            Cantidad = cantidadDev
            item.Secuencia = contador
            item.Codigo_Producto = Fila("codigo_producto")
            item.Codigo_producto_conversion = ""
            ' Format with "n4" produces a string with four decimal places, laid out by the current
            ' culture, which is converted on assignment to item.Cantidad.
            item.Cantidad = Format(Cantidad, "n4")

            Dim Precio As Decimal = 0
            item.Precio_Unitario = Precio

            item.Valor_manual = "N"

            ' Codigo_Moneda is fixed at "01", so the first branch is taken, and both branches set
            ' the two costs to zero.
            Dim Codigo_Moneda As String = "01"
            If Codigo_Moneda = "01" Then '01 SOLES 'MONEDA PRECIO BASE EN KARDEX
                item.Costo_Movimiento = 0
                item.Costo_MovimientoD = 0
            ElseIf Codigo_Moneda = "02" Then
                item.Costo_Movimiento = 0
                item.Costo_MovimientoD = 0
            End If
            item.Precio_venta = 0
            item.Idmaquinaria = 0
            item.IdOrden = 0
            item.Glosa_detalle = ""
            item.Partida = ""
            item.Cantidad_Atendida_Orden_Compra = 0
            ' Every line takes its requirement id from the focused row, so all lines share one
            ' IdRequerimiento.
            item.IdRequerimiento = GridView1.GetFocusedRowCellValue("idrequerimiento")
            item.Cantidad_Atendida_Requerimiento = 0
            il.Add(item)
        Next
        BE.Detalles = il

    End Sub

    ''' <summary>
    ''' Opens the focused row's requirement in a non-modal window under this form's MDI parent,
    ''' tagged with a fixed prefix plus the requirement id. Without a positive idrequerimiento it
    ''' shows a refusal instead.
    ''' </summary>
    Private Sub btnVerREQ_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerREQ.ItemClick
        If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
            Dim frm As New Tran_Requerimiento_Kardex_Edit_TRF
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("idrequerimiento")
            frm.Tag = "REQUERIMIENTO-KARDEX-" & GridView1.GetFocusedRowCellValue("idrequerimiento")
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "",
                       My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation and calls ReAtender only when Respuesta is true. Unlike the return
    ''' path, the dialog's Tag is not checked here. An exception is shown as an alert.
    ''' </summary>
    Private Sub btnReatender_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReatender.ItemClick
        Try
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Está seguro de Reatender las diferencias de la TRF Nº " & GridView1.GetFocusedRowCellValue("documentoReq") + ".?"
            msg.ShowDialog()

            If msg.Respuesta Then
                ReAtender()
            End If
        Catch ex As Exception
            ''SE GENERA UN AVISO AL USUARIO
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message,
                        My.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' Reissues a transfer that is still in state "01" with nothing dispatched, creating a new
    ''' header in state "01" with each line's remaining quantity. It uses the same TB follow-up
    ''' check as AtenderDiferencias, so a transfer is reissued only if no row in TB already points
    ''' back to it. The header copy and detail loop match AtenderDiferencias step by step.
    ''' </summary>
    Private Sub ReAtender()
        Try

            'SE ENCUENTRA EL ALMACEN ORIGEN

            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then

                Dim cadena As String = String.Empty
                Dim datos() As DataRow = Me.TB.Select("idreposicion_origen = " & GridView1.GetFocusedRowCellValue("idreposicion"))

                If datos.Count() > 0 Then
                    cadena = "1"
                End If

                If cadena = String.Empty Then

                    If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" Then
                        Dim id_docuVale = GridView1.GetFocusedRowCellValue("idreposicion")
                        ' The state test repeats the one just passed, so only cantidad_despachada
                        ' decides this branch; And evaluates both sides.
                        If GridView1.GetFocusedRowCellValue("cantidad_despachada") = 0 And GridView1.GetFocusedRowCellValue("codigo_estado") = "01" Then
                            Dim cantSolcitada As Decimal = 0
                            Dim idReposicionNueva As Decimal = 0


                            Dim Cabecera = Reposiciones_BL.traerReposicionesCabeceraPorID(id_docuVale)
                            Cabecera.Usuario_Creacion = System.Configuration.ConfigurationManager.AppSettings("usuario_id")
                            Cabecera.Usuario_Maquina = Definiciones.Maquina()
                            Cabecera.Fecha_Creacion = Now
                            Cabecera.Fecha_Emision = Now
                            Dim diasVencimiento = Varios_BL.sysParametroNet("REQUERIMIENTO TELAS - FECHA VENCIMIENTO")
                            Cabecera.Fecha_Vence = Now.AddDays(diasVencimiento)
                            Cabecera.Secuencia += 1
                            Cabecera.Codigo_Estado = "01"
                            idReposicionNueva = Reposiciones_BL.Nuevo_Cabecera(Cabecera)
                            Dim ListaDetalle As New List(Of ReposicionesDetalle_BE)
                            Dim tabla = Reposiciones_BL.Listar_Todos_Detalle(id_docuVale)
                            For Each fila As DataRow In tabla.Rows
                                Dim Detalle As New ReposicionesDetalle_BE
                                ' A line with cantidad 50 and cantidad_despachada 0 yields its
                                ' full 50. The values come from the detail table, not the header,
                                ' so a line with cantidad 50 and cantidad_despachada 10 would
                                ' yield 40.
                                cantSolcitada = fila("cantidad") - fila("cantidad_despachada")
                                Detalle.IdReposicion = idReposicionNueva
                                Detalle.Cantidad = cantSolcitada
                                Detalle.Cantidad_Asignada = cantSolcitada
                                Detalle.Codigo_Producto = fila("codigo_producto")
                                Detalle.IdItem = "1"
                                ListaDetalle.Add(Detalle)
                            Next
                            Reposiciones_BL.Nuevo_Detalle(ListaDetalle)
                            Actualizar()

                        Else
                            ''SE GENERA UN AVISO AL USUARIO
                            AlertControl1.Show(Me, "Denegado", "El registro seleccionado ha sido despachado.",
                                  My.Resources.problema)
                        End If
                    Else
                        ''SE GENERA UN AVISO AL USUARIO
                        AlertControl1.Show(Me, "Denegado", "El registro seleccionado no se encuentra en estado Activo.", "Denegado",
                              My.Resources.problema)
                    End If
                Else
                    ''SE GENERA UN AVISO AL USUARIO
                    AlertControl1.Show(Me, "Denegado", "No se puede solicitar Reatender dos veces.", "Denegado",
                          My.Resources.problema)

                End If
            Else
                ''SE GENERA UN AVISO AL USUARIO
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.",
                    My.Resources.problema)
            End If


        Catch ex As Exception
            ''SE GENERA UN AVISO AL USUARIO
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message,
                        My.Resources.problema)

        End Try
    End Sub
#End Region

End Class
