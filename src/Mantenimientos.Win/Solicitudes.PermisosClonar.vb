' Gates the requests form's toolbar by user permissions and clones the focused request into a new,
' unapproved one. validaUsuario picks the permission program from Idmodulo and shows or hides each
' toolbar button with UsuarioBL.EsAccesible. The clone button's click runs clonar. clonar reads
' the focused grid row, asks for confirmation, and loads the header, detail lines and cost-center
' distributions through Compra_Solicitud_BL. It rebuilds them as entities, resets the header's
' identity and status, saves it with Nuevo, and refreshes the grid with Actualizar.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Partial Public Class Solicitudes
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Each button is set from its own access type, so a user may see, for example, Nuevo but not
    ''' Clonar.
    ''' </summary>
    Public Sub validaUsuario()
        Try

            ' Compras checks ePrograma.Compras and Inventarios checks ePrograma.Almacen. Any other
            ' module matches no case, so the buttons keep whatever visibility they already had.
            Select Case Idmodulo

                Case General.eModulo.Compras
                    ' In DevExpress BarItemVisibility, 0 is Always and 1 is Never, so an
                    ' accessible action is shown and any other is hidden.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.Nuevo), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.Editar), 0, 1)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.Anular), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.Exportar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.Auditoria), 0, 1)
                    btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.aprobarsolicitud), 0, 1)
                    btnRecuperarSC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.Recuperar), 0, 1)
                    btnAtenderSC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.Atender), 0, 1)
                    btnClonar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compras, eTipoAcceso.Clonación), 0, 1)

                Case General.eModulo.Inventarios
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.Nuevo), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.Editar), 0, 1)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.Anular), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.Exportar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.Auditoria), 0, 1)
                    btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.aprobarsolicitud), 0, 1)
                    btnRecuperarSC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.Recuperar), 0, 1)
                    btnAtenderSC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.Atender), 0, 1)
                    btnClonar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacen, eTipoAcceso.Clonación), 0, 1)

            End Select


        Catch ex As Exception
            ' A failed permission lookup goes to the alert with its message and is not rethrown,
            ' so the form still opens.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Private Sub btnClonar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonar.ItemClick
        clonar()
    End Sub


    Public Sub clonar()
        ' Cloning needs a focused row whose idsolicitud is positive. A grid without a selection,
        ' or a group row, does nothing.
        If Val(BandedGridView1.GetFocusedRowCellValue("idsolicitud")) > 0 Then

            Dim entidadSC As New Compra_Solicitud_BE
            Dim dtDetalles As New DataTable
            Dim dtDetalles_Dist As New DataTable

            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de clonar la SC " & BandedGridView1.GetFocusedRowCellValue("documento") & " ?"
            msg.ShowDialog()
            ' Nothing is read or written unless the user confirms the dialog.
            If msg.Respuesta Then
                ' The original header is the base of the clone, so every header field not reset
                ' below is copied as it stands.
                entidadSC = Compra_Solicitud_BL.Obtener_Cabecera(BandedGridView1.GetFocusedRowCellValue("idsolicitud"))

                dtDetalles = Compra_Solicitud_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idsolicitud"))
                dtDetalles_Dist = Compra_Solicitud_BL.Listar_Todos_Detalles_Distribuciones_centrocosto(BandedGridView1.GetFocusedRowCellValue("idsolicitud"))

                Dim Bien As Compra_Solicitud_BE.DetalleBE

                Dim Detalles As New List(Of Compra_Solicitud_BE.DetalleBE)
                For Each fila As DataRow In dtDetalles.Rows

                    Bien = New Compra_Solicitud_BE.DetalleBE
                    Bien.Codigo_Producto = fila.Item("codigo_producto")
                    Bien.Descripcion_Articulo = fila.Item("descripcion_articulo")
                    Bien.Marca = fila.Item("marca")
                    Bien.Flag_InAfecto = fila.Item("flag_inafecto")
                    ' Values pass through Format and so are rounded: quantity to 4 decimals,
                    ' reference price to 8 and total to the culture's default for "n". For
                    ' example, a quantity of 2.123456 becomes "2.1235".
                    Bien.Cantidad_Solicitada = Format(fila.Item("cantidad_solicitada"), "n4")
                    Bien.Precio_Referencial = Format(fila.Item("precio_referencial"), "n8")
                    Bien.Importe_total = Format(fila.Item("importe_total"), "n")
                    Bien.Codigo_UniMed = Trim(fila.Item("codigo_unimed"))

                    Bien.Obs_Item = fila.Item("obs_item")
                    Bien.IdAlmacen = fila.Item("idalmacen")
                    ' A null cost center, partida or cuenta becomes an empty string, and a null
                    ' tipo_compra becomes 0. The other columns are read as they come.
                    Bien.Centro_costo = IIf(IsDBNull(fila.Item("centro_costo")), "", fila.Item("centro_costo"))
                    Bien.Fecha_Entrega = fila.Item("fecha_entrega")
                    Bien.Codigo_estado = fila.Item("codigo_estado")
                    Bien.Partida = IIf(IsDBNull(fila.Item("partida")), "", fila.Item("partida"))
                    Bien.Cuenta = IIf(IsDBNull(fila.Item("cuenta")), "", fila.Item("cuenta"))
                    Bien.Tipo_compra = IIf(IsDBNull(fila.Item("tipo_compra")), 0, fila.Item("tipo_compra"))


                    Detalles.Add(Bien)
                    Dim detalle_dist As Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE
                    Dim linea As Integer = 0
                    Dim distribuciones As New List(Of Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE)

                    ' Distributions are matched to a line by product and warehouse. For product
                    ' P01 in warehouse 3 the filter reads "codigo_producto='P01' and idalmacen=3",
                    ' so two lines with the same product and warehouse both receive the same
                    ' distributions.
                    For Each fila2 As DataRow In dtDetalles_Dist.Select("codigo_producto='" & fila.Item("codigo_producto") & "' and idalmacen=" & fila.Item("idalmacen"))

                        detalle_dist = New Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE()

                        linea = linea + 1

                        detalle_dist.Codigo_producto = fila2.Item("codigo_producto")
                        detalle_dist.IdAlmacen = fila2.Item("idalmacen")
                        detalle_dist.Centro_Costo = fila2.Item("centro_costo")

                        ' The clone's distribution carries percentage and amount but a requested
                        ' quantity of zero. A null percentage or amount becomes 0.
                        detalle_dist.Cantidad_Solicitada = 0
                        detalle_dist.Porcentaje = IIf(IsDBNull(fila2.Item("porcentaje")), 0, fila2.Item("porcentaje"))
                        detalle_dist.Importe = IIf(IsDBNull(fila2.Item("importe")), 0, fila2.Item("importe"))
                        distribuciones.Add(detalle_dist)
                    Next
                    Bien.Distribuciones = distribuciones

                Next

                ' The header is reset so the save makes a fresh record: its ids and number are
                ' zero, it is not approved, received or rejected, and its status code is "03".
                entidadSC.Detalles = Detalles
                entidadSC.IdAuditoria = 0
                entidadSC.IdSolicitud = 0
                entidadSC.Numero_Solicitud = 0
                entidadSC.Flag_Aprobado = "N"
                entidadSC.Flag_Recepcionado = "N"
                entidadSC.Flag_Rechazado = "N"
                ' The clone's delivery date is the latest delivery date among the copied lines.
                entidadSC.Fecha_entrega = dtDetalles.Compute("max(fecha_entrega)", "")
                entidadSC.Codigo_Estado = "03"

                Dim IdSolicitud As Integer
                ' Nuevo gets both the entity and the raw distribution table. The code treats a
                ' result greater than zero as the new request's id, and any other result leaves no
                ' message and no refresh.
                IdSolicitud = Compra_Solicitud_BL.Nuevo(entidadSC, dtDetalles_Dist)
                If IdSolicitud > 0 Then
                    Dim beSC As New Compra_Solicitud_BE
                    ' The header is read back so the alert can show the number that was assigned
                    ' on save, since the clone was sent with number 0.
                    beSC = Compra_Solicitud_BL.Obtener_Cabecera(IdSolicitud)
                    AlertControl1.Show(Me, "Éxito", "Se creo la OC N° " & beSC.Numero_Solicitud & ".", "", My.Resources.accept)
                    ' The grid is reloaded so the new request appears in the list.
                    Actualizar()

                End If
            End If

        End If
    End Sub

End Class
