' Handles removing products, adding products chosen in a dialog, and saving a price list on this
' edit form. Each product is kept in TB_Prod with its price type, price and discount, and also as
' a plain row in TBDet keyed by codigo_producto; Eliminar and producto keep both tables in step.
' Grabar copies the header controls into BE and asks for confirmation. It then runs Grabar_Inicio
' and Grabar_Fin in that order. Grabar_Inicio inserts or updates through ListaPrecio_BL and stores
' any exception text in Msje_Error, and Grabar_Fin reads Msje_Error and Grabado to restore the
' toolbar and report the result.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports RabbitMQ

Partial Public Class ListaPrecioEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region " ELIMINAR DETALLE "

    Public Sub Eliminar()

        ' Acts only while the products grid has focus; the focused row's values are read after the
        ' refresh.
        If gvProductos.IsFocusedView Then
            txtDesc.Focus()
            gvProductos.RefreshData()

            Dim Fila As DataRow
            ' TBDet rows are matched by product code alone, so every detail row for that product
            ' goes. TB_Prod also matches on idprecio, so only the row for the focused price type
            ' is removed.
            Dim _Fila() As DataRow = TBDet.Select("codigo_producto='" & gvProductos.GetFocusedRowCellValue("codigo_producto") & "'")
            For Each Fila In _Fila
                TBDet.Rows.Remove(Fila)
            Next

            Dim Fila1 As DataRow
            Dim _Fila1() As DataRow = TB_Prod.Select("codigo_producto='" & gvProductos.GetFocusedRowCellValue("codigo_producto") & "' and idprecio=" & gvProductos.GetFocusedRowCellValue("idprecio") & "")
            For Each Fila1 In _Fila1
                TB_Prod.Rows.Remove(Fila1)
            Next

            ' Committing both tables clears any pending row states before the grid is refreshed
            ' and its columns resized.
            TB_Prod.AcceptChanges()
            TBDet.AcceptChanges()
            gvProductos.RefreshData()
            gvProductos.BestFitColumns()
        End If
    End Sub

#End Region

#Region "GRABAR"

    Public Sub Grabar()
        BE.Idauditoria = _idAuditoria
        BE.Codigo_Lista = _Id_Registro


        ' A row with a null idlista is not yet tied to a list. Only when one exists is Obs built
        ' from the machine name and the first such row's code and discount, for example "host -
        ' P001 - 5"; otherwise Obs keeps its previous value.
        Dim dr As DataRow() = TB_Prod.Select("idlista is null")
        BE.Lista = txtDesc.EditValue

        If dr.Length > 0 Then
            BE.Obs = Definiciones.Maquina() & " - " & dr(0)("codigo_producto").ToString & " - " & dr(0)("porc_descuento").ToString
        End If
        BE.Abreviado = txtAbrev.EditValue
        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Flag_Vigente = chVigente.EditValue
        BE.Flag_PuntoVenta = chPtoVta.EditValue
        BE.Flag_Exportacion = chExportaciones.EditValue
        BE.Flag_Precio_Editable = chPrecioEdit.EditValue
        BE.Flag_Descuento_Editable = chDsctoEdit.EditValue
        BE.Codigo_Almacen = cbAlmacen.EditValue
        BE.Flag_Maestro = chMaestro.EditValue

        Dim Resp As Integer
        ' Resp is an Integer, so any nonzero answer counts as yes. A zero answer skips both the
        ' save and the queue message.
        Resp = Util.confirmacion("Pregunta", "¿Esta seguro de guardar los datos?")
        If Resp Then
            Grabar_Inicio()
            Grabar_Fin()
        End If

    End Sub

    Public Sub Grabar_Inicio()
        Msje_Error = ""
        ' The message list is emptied before each attempt, so a publish carries only what this
        ' save collected.
        ListaPrecioMQ.Clear()

        Try
            EnviarPrecios()
            ' An Id_Registro of zero means a new list and goes to nuevo; any other value goes to
            ' Actualiza. Both calls receive BE and both tables.
            If Id_Registro = 0 Then
                Grabado = ListaPrecio_BL.nuevo(BE, TB_Prod, TBDet)
                ' Only a list with IdLista 4 publishes. The queue name is
                ' "lista_precios_mayorista_up" followed by PrefijoColas, and the call also gets
                ' both connections and the machine name.
                If BE.IdLista = 4 Then
                    '************* EMISION RABBITMQ**************
                    Dim Notificacion As New EnviarColaMQ
                    Notificacion.sendQueue("lista_precios_mayorista_up" & PrefijoColas, ListaPrecioMQ, "", ConexionMQ, ConexionMQSQLCompact, Definiciones.Maquina())
                    '************* EMISION RABBITMQ**************
                End If
            Else
                Grabado = ListaPrecio_BL.Actualiza(BE, TB_Prod, TBDet)

                If BE.IdLista = 4 Then
                    Dim Notificacion As New EnviarColaMQ
                    Notificacion.sendQueue("lista_precios_mayorista_up" & PrefijoColas, ListaPrecioMQ, "", ConexionMQ, ConexionMQSQLCompact, Definiciones.Maquina())
                End If

            End If
        Catch ex As Exception
            ' Exceptions from the save or the publish are kept as text instead of being rethrown.
            ' In that case Grabado keeps whatever value it had before.
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Grabar_Fin()
        ' The toolbar is restored first, so the buttons come back on every outcome, including an
        ' error.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnEliminar.Enabled = True
        btnListar.Enabled = True

        ' An error message takes precedence over Grabado. The form closes through Salir only after
        ' a successful insert or update.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            If Id_Registro = 0 Then
                If Grabado = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Lista de Precio: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Grabado = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Lista de Precio: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        End If

    End Sub

#End Region

#Region "EVENTO DE LA GRILLA"

    Private Sub menuModificar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuModificar1.Click
        ' Each menu item sets Editar before opening the cell editor on its own grid view.
        Editar = 1
        gvProductos.ShowEditor()

    End Sub


    Private Sub menuModificar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuModificar2.Click
        Editar = 1
        gvGenericos.ShowEditor()
    End Sub

    Private Sub menuModificar3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuModificar3.Click
        Editar = 1
        gvLineas.ShowEditor()
    End Sub

    Private Sub menuModificar4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuModificar4.Click
        Editar = 1
        GridView4.ShowEditor()
    End Sub

    Private Sub GridView1_ShowingEditor(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles gvProductos.ShowingEditor
        If Editar = False Then
        End If
    End Sub

    Private Sub GridView2_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvProductos.FocusedRowChanged
        ' CODIGO_PRODUCTO_TMP follows the product code of whichever gvProductos row gains focus.
        CODIGO_PRODUCTO_TMP = gvProductos.GetFocusedRowCellValue("codigo_producto")
    End Sub

#End Region

#Region "SELECCIONAR PRODUCTO"

    Private Sub btnAgregar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        producto()
    End Sub

    Sub producto()
        ' The dialog receives TB_Prod as the current list. A Tag of 1 marks a confirmed selection,
        ' and any other value leaves both tables unchanged.
        Using Selecciona As New ProductosListaPrecios
        Selecciona.TBListaActual = TB_Prod
        Selecciona.ShowDialog()

        Dim dr1 As DataRow

        If Selecciona.Tag = 1 Then
            Dim dr() As DataRow = Selecciona.Filas

            For Each row As DataRow In dr
                Dim dra As DataRow
                ' Existing rows with the same code are deleted and committed first, so choosing a
                ' product again replaces its row. For example, P001 at idprecio 1 becomes a new
                ' row with the dialog's price type.
                For Each dra In TB_Prod.Rows
                    If dra("codigo_producto") = row("codigo_producto") Then
                        dra.Delete()
                    End If
                Next
                TB_Prod.AcceptChanges()

                dr1 = TB_Prod.NewRow()
                dr1("codigo_producto") = row("codigo_producto")

                dr1("descripcion") = row("producto")
                ' One price type from the dialog's combo applies to every selected row. A null
                ' importe or porc_descuento becomes 0.0, and each row starts with no offer
                ' (precio_oferta 0, flag "N").
                dr1("idprecio") = Selecciona.cboTipoPrecio.Codigo
                dr1("tipo_precio") = Selecciona.cboTipoPrecio.Descripcion
                dr1("precio") = IIf(IsDBNull(row("importe")), 0.0, row("importe"))
                dr1("porc_descuento") = IIf(IsDBNull(row("porc_descuento")), 0.0, row("porc_descuento"))
                dr1("precio_oferta") = 0.0
                dr1("flag_precio_oferta") = "N"
                TB_Prod.Rows.Add(dr1)

            Next

            TB_Prod.AcceptChanges()
            ' The grid is rebound to the updated table and its columns resized to fit the new
            ' rows.
            gcProductos.DataSource = TB_Prod
            gvProductos.BestFitColumns()

            ' A second pass rebuilds TBDet: each selected product's detail rows are removed and
            ' replaced by one row holding its code and BE.IdLista.
            For Each row As DataRow In Selecciona.Filas
                Dim drd As DataRow
                Dim _fila() As DataRow = TBDet.Select("codigo_producto='" & row("codigo_producto") & "'")
                For Each drd In _fila
                    TBDet.Rows.Remove(drd)
                Next
                TBDet.AcceptChanges()
                Dim dr2 As DataRow
                dr2 = TBDet.NewRow()
                dr2("codigo_producto") = row("codigo_producto")
                dr2("idlista") = BE.IdLista
                TBDet.Rows.Add(dr2)

            Next
            TBDet.AcceptChanges()
        End If
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Grabar_Inicio calls this first, inside its Try and before the insert or update.
    ''' </summary>
    Sub EnviarPrecios()

    End Sub
End Class
