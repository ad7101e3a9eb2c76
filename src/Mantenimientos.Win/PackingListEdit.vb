' Builds the create-or-edit form for a packing list: a header (provider, issue date, gloss, active
' flag) plus three linked tables of purchase orders, their product detail lines and the bultos
' packed for each product. On load, inicio fetches all three tables through PackingList_BL (with
' key 0 for a new list) and binds them to the grids. The user then adds orders through a selection
' dialog that also copies their lines, adds bultos per focused line through a second dialog, and
' deletes orders with their lines and bultos. Saving copies the header into BE and sends BE with
' the three tables to nuevo or actualizar, chosen by Id.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class PackingListEdit

#Region "Atributos"
    ''' <summary>
    ''' Header entity that preparar fills and guardar sends to the business layer along with the
    ''' three tables.
    ''' </summary>
    Dim BE As New PackingList_BE
    Dim BLPackingList As New PackingList_BL

    ''' <summary>
    ''' TBOC, TBDet and TBBultos are edited in memory and linked only by their idorden and
    ''' codigo_producto columns; nothing reaches storage until guardar.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBOC As New DataTable
    Dim TBDet As New DataTable
    Dim TBBultos As New DataTable

    Dim TBResultado As New DataTable
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Backing field for Id; 0 marks a new packing list, and any other value is the key of an
    ''' existing one to load and update.
    ''' </summary>
    Private _id As Integer
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    'Padre
    Private _padre As PackingList
    Public Property Padre() As PackingList
        Get
            Return _padre
        End Get
        Set(ByVal value As PackingList)
            _padre = value
        End Set
    End Property
#End Region

#Region "Funciones y Metodos"
    ''' <summary>
    ''' Runs on Load, so Id must be set before the form is shown.
    ''' </summary>
    Sub inicio()
        Try
            If Id = 0 Then
                'Para Nuevo Ingreso'cargar detalle de comprobante
                deFechaEmision.EditValue = Now
                deFechaEmision.EditValue = Now
                deFechaEmision.EditValue = Now
                ' Calling with key 0 returns the tables with their columns, which the add handlers
                ' need for NewRow and named cells.
                TBOC = BLPackingList.traerComprasPackingOrden(0)
                TBDet = BLPackingList.traerComprasPackingDetalle(0)
                TBBultos = BLPackingList.traerComprasPackingBultos(0)
                chkActivo.Checked = True

                TBResultado = TBDet.Copy

            Else
                ' For an existing list the header comes from the stored record, and the same Id
                ' keys the three child tables below.
                BE = BLPackingList.traerPackingListId(Id)

                deFechaEmision.EditValue = BE.Fecha_Emision
                txtGlosa.EditValue = BE.glosa
                chkActivo.EditValue = BE.Codigo_estado
                busProveedor.Codigo = BE.IdPersona

                'CARGAR DETALLE
                TBOC = BLPackingList.traerComprasPackingOrden(Id)
                TBDet = BLPackingList.traerComprasPackingDetalle(Id)
                TBBultos = BLPackingList.traerComprasPackingBultos(Id)

            End If

            ' Binding a DataTable goes through its DefaultView, so the RowFilter set later on
            ' TBDet and TBBultos narrows what these grids show.
            gcOrden.DataSource = TBOC
            gvOrden.BestFitColumns()

            gcBultos.DataSource = TBBultos
            gvBultos.BestFitColumns()

            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()

            ' VerDetalle filters by the focused order and calls VerBultos itself; the second call
            ' still runs when no order is focused.
            VerDetalle()
            VerBultos()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Sub salir()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns True when the form is not valid, so callers stop on True.
    ''' </summary>
    Function validar() As Boolean
        Dim resultado As Boolean = False
        If busProveedor.Codigo = String.Empty Then
            AlertControl1.Show(Me, "Denegado", "Seleccione un proveddor", "Denegado", My.Resources.Resources.problema)
            ' A blank provider code stops the save, because BE.IdPersona is taken from it.
            Return True
        End If
        Return resultado
    End Function

    ''' <summary>
    ''' Order: validate, copy the header into BE, then send BE and the three tables. On success Tag
    ''' becomes "1" and the form closes; any exception shows an alert and leaves the form open with
    ''' its data.
    ''' </summary>
    Sub guardar()
        Try
            If validar() Then Exit Sub
            preparar()
            ' The same Id test used in inicio decides between inserting and updating.
            If Id = 0 Then
                BLPackingList.nuevo(BE, TBOC, TBDet, TBBultos)
                Me.Tag = "1"
                Me.Close()
            Else
                BLPackingList.actualizar(BE, TBOC, TBDet, TBBultos)
                Me.Tag = "1"
                Me.Close()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills BE from the controls only when validar reports no problem; IdPacking carries the
    ''' current Id, so it is 0 for a new list.
    ''' </summary>
    Sub preparar()
        If validar() Then
        Else
            BE.IdPacking = Id
            BE.IdPersona = busProveedor.Codigo
            BE.glosa = txtGlosa.EditValue
            BE.Codigo_estado = chkActivo.EditValue
            BE.Fecha_Emision = deFechaEmision.EditValue

        End If
    End Sub


    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Eventos"
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        salir()
    End Sub

    ''' <summary>
    ''' Needs a provider first, because the order dialog lists orders for that provider's numeric
    ''' code.
    ''' </summary>
    Private Sub cmdAgregarOC_Click(sender As System.Object, e As System.EventArgs) Handles cmdAgregarOC.Click
        If busProveedor.Codigo <> Nothing Then
            Dim frm As New Tran_Orden_Compra_List
            frm.IdProveedor = CInt(busProveedor.Codigo)
            frm.lblProveedorNombre.Text = busProveedor.Descripcion
            frm.ShowDialog()

            ' The dialog sets Tag to "1" when an order was chosen, and its BE and TBDet then hold
            ' that order and its lines.
            If frm.Tag = "1" Then
                ' Rejects an order whose idorden is already in TBOC, so each order appears once.
                If TBOC.Rows.Count > 0 Then
                    Dim ResultadoTemp() As DataRow = TBOC.Select("idorden=" & frm.BE.IdOrden)
                    If ResultadoTemp.Count > 0 Then
                        AlertControl1.Show(Me, "Denegado", "La OC ya existe", "Denegado", My.Resources.Resources.problema)
                        Exit Sub
                    End If
                End If

                Dim filaOrden = TBOC.NewRow
                ' For a new list Id is 0, so new rows carry idpacking 0, which is what the delete
                ' handler's filter later matches.
                filaOrden("idpacking") = Id
                filaOrden("numero_orden") = frm.BE.Numero_Orden
                filaOrden("fecha_emision") = frm.BE.Fecha_Emision
                filaOrden("local_exterior") = frm.BE.Local_Exterior
                filaOrden("importe_total") = frm.BE.Importe_Total
                filaOrden("persona") = busProveedor.Descripcion
                filaOrden("idorden") = frm.BE.IdOrden
                TBOC.Rows.Add(filaOrden)

                ' Each line of the chosen order is copied into TBDet with the order's id and
                ' number, so VerDetalle can filter lines by idorden.
                For Each dr As DataRow In frm.TBDet.Rows
                    Dim filaDetalle = TBDet.NewRow
                    filaDetalle("idpacking") = Id
                    filaDetalle("idorden") = frm.BE.IdOrden
                    filaDetalle("numero_orden") = frm.BE.Numero_Orden
                    filaDetalle("secuencia") = dr.Item("secuencia")
                    filaDetalle("codigo_producto") = dr.Item("codigo_producto")
                    filaDetalle("cantidad") = dr.Item("cantidad")
                    filaDetalle("codigo_unimed") = dr.Item("codigo_unimed")
                    filaDetalle("producto") = dr.Item("producto")
                    ' The detail column is named abreviado here but abreviadoUM in the dialog's
                    ' table.
                    filaDetalle("abreviado") = dr.Item("abreviadoUM")
                    TBDet.Rows.Add(filaDetalle)
                Next

                gcOrden.DataSource = TBOC
                gcDetalle.DataSource = TBDet

            End If

        Else
            AlertControl1.Show(Me, "Denegado", "Para agregar una OC es necesario seleccionar un proveedor", "Denegado", My.Resources.Resources.problema)
        End If

    End Sub

    Private Sub gcOrden_Click(sender As System.Object, e As System.EventArgs) Handles gcOrden.Click
        VerDetalle()
    End Sub

    ''' <summary>
    ''' Shows only the lines of the focused order, then refreshes the bultos for the focused line.
    ''' </summary>
    Sub VerDetalle()
        Try
            If gvOrden.GetFocusedRowCellValue("idorden") > 0 Then
                Dim dv As New DataView(TBDet)
                dv = TBDet.DefaultView
                ' Example: a focused order with idorden 15 gives the filter "IdOrden=15". The
                ' filter stays on TBDet's DefaultView until the next call.
                dv.RowFilter = "IdOrden=" & gvOrden.GetFocusedRowCellValue("idorden")

                gcDetalle.DataSource = dv
                gvDetalle.BestFitColumns()
                VerBultos()

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Private Sub gcDetalle_Click(sender As System.Object, e As System.EventArgs) Handles gcDetalle.Click
        VerBultos()
    End Sub

    ''' <summary>
    ''' Narrows the bultos grid to one order and one product by filtering TBBultos' DefaultView,
    ''' which gcBultos is bound to.
    ''' </summary>
    Private Sub VerBultos()
        Try
            If gvDetalle.GetFocusedRowCellValue("idorden") > 0 Then
                Dim dv As New DataView(TBBultos)
                dv = TBBultos.DefaultView
                ' Example: idorden 15 and product A10 give "IdOrden=15 and codigo_producto='A10'".
                dv.RowFilter = "IdOrden=" & gvDetalle.GetFocusedRowCellValue("idorden") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'"

                gvBultos.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Me.Tag = "0"
        guardar()
        ' A Tag of "1" tells the caller that the save succeeded; btnSalir sets "0".
        If Me.Tag = "1" Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Adds one bulto for the focused order and detail line after checking that an order, a line
    ''' and a provider are all chosen.
    ''' </summary>
    Private Sub btnAgregarButos_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregarButos.Click
        If gvOrden.GetFocusedRowCellValue("idorden") = Nothing Or gvOrden.GetFocusedRowCellValue("idorden") = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Seleccione una Orden", "Denegado", My.Resources.Resources.problema)
            Exit Sub
        ElseIf gvDetalle.GetFocusedRowCellValue("codigo_producto") = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Seleccione un detalle", "Denegado", My.Resources.Resources.problema)
            Exit Sub
        ElseIf busProveedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Seleccione un proveedor", "Denegado", My.Resources.Resources.problema)
            Exit Sub
        End If

        If busProveedor.Codigo <> Nothing Then
            'Calcular la cantidad total te cada producto en los bultos
            Dim SumaQ = TBBultos.Compute("Sum(cantidad)", "idorden = " & gvOrden.GetFocusedRowCellValue("idorden") & " and codigo_producto = '" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")

            ' The sum of bultos already recorded for this order and product is passed as
            ' CantidadAcumulada, together with the line's quantity, so the dialog can compare the
            ' two.
            Dim frm As New PackingListBultos
            frm.NroOC = gvOrden.GetFocusedRowCellValue("numero_orden")
            frm.UM = gvDetalle.GetFocusedRowCellValue("codigo_unimed")
            frm.Codigo = gvDetalle.GetFocusedRowCellValue("codigo_producto")
            frm.CantidadAcumulada = SumaQ.ToString
            frm.CantidadProducto = gvDetalle.GetFocusedRowCellValue("cantidad")
            frm.ShowDialog()

            ' Tag "1" means the dialog accepted a bulto; its values become a new TBBultos row
            ' keyed by the focused idorden and the product code.
            If frm.Tag = "1" Then
                Dim fila = TBBultos.NewRow
                fila("idpacking") = Id
                fila("numero_orden") = frm.NroOC
                fila("codigo_unimed") = frm.UM
                fila("codigo_producto") = frm.Codigo
                fila("idorden") = gvOrden.GetFocusedRowCellValue("idorden")
                fila("item") = frm.ColorDesc
                fila("abreviado") = frm.UMDesc
                fila("cantidad") = frm.Cantidad
                fila("bulto") = frm.Bulto
                fila("secuencia_rollo") = frm.NroRollo
                fila("iditem_color") = frm.Color
                fila("codigo_marca") = frm.Codigo_Marca
                fila("marca") = frm.Marca
                fila("idsolicitante") = frm.Id_Solicitante
                fila("solicitante") = frm.Solicitante
                fila("porcentaje") = frm.Porcentaje
                TBBultos.Rows.Add(fila)
            End If

        End If

    End Sub

    Private Sub btnEliminarBultos_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminarBultos.Click

        ' Each delete handler asks for confirmation first and acts only when Respuesta is true.
        Dim FM As New Mensaje_Confirmacion
        FM.Titulo = "Pregunta"
        FM.Mensaje = "¿Esta seguro de eliminar el registro seleccionado?"
        FM.ShowDialog()

        If FM.Respuesta Then
            ' The bulto row is taken from the focused grid row, which maps back to the table row
            ' even though the grid shows a filtered view.
            Dim Fila As DataRow = gvBultos.GetFocusedDataRow()
            If Fila IsNot Nothing Then Fila.Delete()
            ' AcceptChanges removes the deleted row from the table at once, rather than keeping it
            ' with a Deleted state.
            TBBultos.AcceptChanges()

            gvBultos.RefreshData()
            gcBultos.RefreshDataSource()
        End If

    End Sub

    ''' <summary>
    ''' Deletes the focused order with everything tied to it: first its bultos, then its detail
    ''' lines, then the order row. All three use the same idpacking and idorden filter.
    ''' </summary>
    Private Sub cmdEliminarOC_Click(sender As System.Object, e As System.EventArgs) Handles cmdEliminarOC.Click
        Dim FM As New Mensaje_Confirmacion
        FM.Titulo = "Pregunta"
        FM.Mensaje = "¿Esta seguro de eliminar el registro seleccionado?"
        FM.ShowDialog()

        If FM.Respuesta Then
            If gvOrden.GetFocusedDataRow() Is Nothing Then Exit Sub
            ' Example: idpacking 0 and idorden 15 give "idpacking=0 and idorden = 15" for each of
            ' the three tables.
            Dim resultadofb = TBBultos.Select("idpacking=" & gvOrden.GetFocusedRowCellValue("idpacking") & " and idorden = " & gvOrden.GetFocusedRowCellValue("idorden"))
            For Each r In resultadofb
                r.Delete()
            Next
            TBBultos.AcceptChanges()

            Dim resultadoDet = TBDet.Select("idpacking=" & gvOrden.GetFocusedRowCellValue("idpacking") & " and idorden = " & gvOrden.GetFocusedRowCellValue("idorden"))
            For Each r In resultadoDet
                r.Delete()
            Next
            TBDet.AcceptChanges()

            Dim Fila As DataRow = TBOC.Select("idpacking=" & gvOrden.GetFocusedRowCellValue("idpacking") & " and idorden = " & gvOrden.GetFocusedRowCellValue("idorden")).FirstOrDefault
            Fila.Delete()
            TBOC.AcceptChanges()

            ' All three grids are refreshed because rows were removed from each table.
            gvBultos.RefreshData()
            gcBultos.RefreshDataSource()

            gvDetalle.RefreshData()
            gcDetalle.RefreshDataSource()

            gvOrden.RefreshData()
            gcOrden.RefreshDataSource()
        End If
    End Sub

    ''' <summary>
    ''' Loading the form runs inicio, which fills the controls and tables from Id.
    ''' </summary>
    Private Sub PackingListEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.inicio()
    End Sub

    Private Sub gcBultos_Click(sender As Object, e As EventArgs) Handles gcBultos.Click

    End Sub

#End Region
End Class
