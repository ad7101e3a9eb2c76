' Handles validating and saving a comodato document from this form, and keeps its lookups and
' detail grid in step. grabar checks the header with valida_cabecera and asks for confirmation. It
' then calls preparar, which copies the controls and the TB rows into be, and sends be to
' Comodato_BL.nuevo when Idcomodato is 0 or to actualizar otherwise. Lookup events fill dependent
' fields: a chosen client fills RUC and address, a distribution order sets the seller, a document
' loads its series, and a series loads the next number. TB, be, Idcomodato, formProductos and
' Timer1 are shared form state.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ComodatoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checks the document, client and seller pickers without stopping at the first gap, so each
    ''' empty one shows an alert and takes focus, and the last empty one ends up focused; returns
    ''' False if any is empty.
    ''' </summary>
    Public Function valida_cabecera()
        Dim valor = True

        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un Documento.", "", My.Resources.problema)
            busDocumento.Focus()
            valor = False
        End If
        If cboClientes.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un cliente.", "", My.Resources.problema)
            cboClientes.Focus()
            valor = False
        End If
        If cboVendedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar un cliente.", "", My.Resources.problema)
            cboVendedor.Focus()
            valor = False
        End If

        Return valor
    End Function

    ''' <summary>
    ''' Opens the product picker only after the header is valid; the picker starts fully transparent
    ''' and Timer1 fades it in while the dialog is open, and a Tag of 1 means products were chosen.
    ''' </summary>
    Public Sub producto()
        If valida_cabecera() <> True Then Exit Sub
        Timer1.Interval = 200
        formProductos = New ProductosInvetarios
        formProductos.Opacity = 0
        Timer1.Enabled = True
        formProductos.cbCategoria.EditValue = "06"

        formProductos.ShowDialog()
        If formProductos.Tag = 1 Then

            Dim dr, elegido As DataRow
            For Each elegido In formProductos.Filas
                ' A product already in TB is matched by code and its cantidad rises by 1, not by
                ' the quantity picked.
                Dim filtro() As DataRow = TB.Select("codigo_producto='" & elegido("codigo_producto") & "'")
                If filtro.Length > 0 Then
                    For Each dr In filtro
                        dr("cantidad") += 1
                    Next

                Else
                    Dim filaNueva As DataRow = TB.NewRow
                    ' The sequence is set before the row is added, so on an empty table the first
                    ' row gets 1.
                    filaNueva("secuencia") = TB.Rows.Count + 1
                    filaNueva("codigo_producto") = elegido("codigo_producto")
                    filaNueva("producto") = elegido("producto")
                    filaNueva("codigo_unimed") = elegido("codigo_unimed")
                    ' Only new rows take the picked quantity; bottles and boxes start at zero for
                    ' the user to fill in.
                    filaNueva("cantidad") = elegido("cantidad")
                    filaNueva("botellas") = 0
                    filaNueva("cajas") = 0
                    TB.Rows.Add(filaNueva)

                End If
            Next

            GridView2.RefreshData()
            GridView2.BestFitColumns()
        End If
    End Sub
    ''' <summary>
    ''' Fills be from the header controls and rebuilds be.Detalles from every TB row, so grid edits
    ''' take effect only when this runs.
    ''' </summary>
    Public Sub preparar()

        be.Idcomodato = Idcomodato
        be.Idauditoria = Idauditoria
        be.Idpersona = cboClientes.Codigo
        be.Idvendedor = cboVendedor.Codigo
        be.Idauditoria = Idauditoria
        be.Direccion = txtDireccion.EditValue
        be.Ruc = txtRuc.EditValue
        be.Referencia = txtReferencia.EditValue
        be.Fecha_emision = deFechaInicio.EditValue
        be.Observacion = txtGlosa.EditValue
        ' A blank distribution order is sent as 0.
        be.IdOrdenDistribucion = IIf(cboOrdenDistribucion.Codigo = Nothing, 0, cboOrdenDistribucion.Codigo)
        be.Serie = cboSeries.EditValue
        be.Numero_documento = txtNumero_documento.EditValue
        be.Idtransaccion = Idtransaccion
        be.Codigo_documento = busDocumento.Codigo

        Dim ITEM As Comodato_BE.detalleBE
        Dim lista As New List(Of Comodato_BE.detalleBE)
        Dim dr_presentacion As DataRow
        Dim total_cantidad As Decimal
        For Each dr As DataRow In TB.Rows
            ITEM = New Comodato_BE.detalleBE
            total_cantidad = 0
            ' Under credential 111, the quantity comes from bottles and boxes instead of cantidad.
            ' For a unit other than "04", the default presentation adds the bottles and each other
            ' presentation adds boxes times its factor; for example, 3 bottles and 2 boxes with
            ' factor 12 give 3 + 24 = 27. For unit "04", the quantity is the box count.
            If General.CredencialSistema = 111 Then
                If dr("codigo_unimed") <> "04" Then
                    ' Presentations are fetched again for every row, overwriting TBPresentaciones
                    ' each time.
                    TBPresentaciones = unidad_medida_BL.ListaDetalles(dr("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each dr_presentacion In TBPresentaciones.Rows
                            If dr_presentacion("flag_predeterminado") = "S" Then
                                total_cantidad = total_cantidad + dr("botellas")
                            Else
                                ' Format with pattern 0 turns the product into whole-number text,
                                ' which is then added back as a number.
                                total_cantidad = total_cantidad + Format(dr("cajas") * dr_presentacion("factor_alm_multiplica_por"), 0)
                            End If
                        Next
                    End If
                Else
                    total_cantidad = dr("cajas")
                End If
            Else
                total_cantidad = dr("cantidad")
            End If
            ITEM.codigo_producto = dr("codigo_producto")
            ITEM.Cantidad = total_cantidad
            ITEM.Descripcion = dr("producto")
            ITEM.Codigo_unimed = Trim(dr("codigo_unimed"))
            lista.Add(ITEM)

        Next
        be.Detalles = lista


    End Sub
    ''' <summary>
    ''' Called from the save button; nothing is built or sent unless the header is valid and the
    ''' user confirms.
    ''' </summary>
    Public Sub grabar()
        Try
            If valida_cabecera() <> True Then Exit Sub
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Comodato"
            msg.Mensaje = "¿Desea Grabar el documento?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                preparar()
                ' A zero Idcomodato means a new record. The id returned by nuevo is stored there,
                ' and only a value above zero counts as success.
                If Idcomodato = 0 Then
                    Idcomodato = Comodato_BL.nuevo(be)
                    If Idcomodato > 0 Then
                        inicio()
                        AlertControl1.Show(Me, "Exito", "Se guardo el documento con exito.", "", My.Resources.accept)
                    Else
                        AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", "", My.Resources.problema)
                    End If
                Else
                    If Comodato_BL.actualizar(be) Then
                        inicio()
                        AlertControl1.Show(Me, "Exito", "Se actualizo el documento con exito.", "", My.Resources.accept)
                    Else
                        AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", "", My.Resources.problema)
                    End If
                End If


            End If
        Catch ex As Exception
            ' Any exception from validation, preparar or the business layer is shown with its
            ' message as the alert's detail.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Fades the picker in 0.25 per 200 ms tick: 0, 0.25, 0.5, 0.75, 1. The timer stops once the
    ''' opacity equals 1.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If formProductos.Opacity = 1 Then
            Timer1.Enabled = False
        Else
            formProductos.Opacity += 0.25
        End If
    End Sub
    ''' <summary>
    ''' Copies the identity number and address from the first row of the client lookup's table.
    ''' </summary>
    Private Sub cboClientes_Actualizado(Valor As System.String) Handles cboClientes.Actualizado
        If cboClientes.Codigo <> Nothing Then
            txtRuc.EditValue = cboClientes.Tabla.Rows(0).Item("numero_identidad")
            txtDireccion.EditValue = cboClientes.Tabla.Rows(0).Item("direccion")
        End If

    End Sub
    Private Sub ComodatoEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        grabar()
    End Sub
    Private Sub cboOrdenDistribucion_Actualizado(Valor As System.String) Handles cboOrdenDistribucion.Actualizado
        If cboOrdenDistribucion.Codigo <> Nothing Then
            ' The seller is taken from the first row of the chosen order.
            cboVendedor.Codigo = cboOrdenDistribucion.Tabla.Rows(0).Item("idvendedor")
        End If
    End Sub
    ''' <summary>
    ''' Looks up the correlative for document code "033" and the selected series. For a new
    ''' document, the number becomes numero_actual + 1, so 41 gives 42. An existing document keeps
    ''' its number and only total_items is refreshed.
    ''' </summary>
    Public Sub buscaCorrelativo()
        TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie("033", cboSeries.EditValue, 0)
        If TBDocumento.Rows.Count > 0 And Idcomodato = 0 Then
            txtNumero_documento.EditValue = Val(TBDocumento.Rows(0).Item("numero_actual")) + 1
            total_items = TBDocumento.Rows(0).Item("numero_items")

        ElseIf TBDocumento.Rows.Count > 0 Then
            total_items = TBDocumento.Rows(0).Item("numero_items")
        End If
    End Sub
    Private Sub cboSeries_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboSeries.EditValueChanged
        buscaCorrelativo()
    End Sub
    Public Sub Eliminar()
        ' Works only when the focused row has a product code. AcceptChanges afterward commits the
        ' removal in TB, and it runs even when nothing was deleted. Remaining sequence numbers are
        ' not renumbered.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Eliminar"
            msg.Mensaje = "¿Esta seguro de eliminar el código : " & GridView2.GetFocusedRowCellValue("codigo_producto") & " - " & GridView2.GetFocusedRowCellValue("producto") & "?"
            msg.ShowDialog()
            ' Deletion needs both the dialog's Tag "1" and a positive answer.
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then
                    Dim codigo As String = GridView2.GetFocusedRowCellValue("codigo_producto")
                    Dim codigo_producto As String = GridView2.GetFocusedRowCellValue("producto")
                    Me.GridView2.DeleteSelectedRows()
                    AlertControl1.Show(Me, "Eliminado", "Se elimino con exito el código : " & codigo & " - " & codigo_producto, "", My.Resources.ok)

                End If

            End If
        Else
            AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado ningun registro para eliminar", "", My.Resources.problema)
        End If
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
    End Sub
    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Private Sub busDocumento_Actualizado(Valor As System.String) Handles busDocumento.Actualizado
        If busDocumento.Codigo <> "" Then
            ' Series are loaded only for new documents, so an existing one keeps its series and
            ' number.
            If Idcomodato = 0 Then
                Serie()
            End If
        End If
    End Sub

    Public Sub Serie()
        Try
            ' Series are filtered by the idsucursal app setting; the first series is selected and
            ' its numero_actual + 1 becomes the number. An empty result fails at Rows(0) and is
            ' reported by the Catch.
            TBSeries = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            cboSeries.Properties.DataSource = TBSeries
            cboSeries.ItemIndex = 0
            txtNumero_documento.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
