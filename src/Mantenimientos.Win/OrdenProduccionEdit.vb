' Edit form for a production work order, called an OT in the window title. When Id is 0 it starts
' a blank order; otherwise it loads the existing order into the editors and its detail rows into
' the grid. The user adds products through a picker dialog, and their quantities are merged into
' the shared DataTable TB. On save the form validates, copies the editors and every TB row into
' BE, then creates or updates the order. A successful save sets Tag to "1" before closing.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class OrdenProduccionEdit
    ''' <summary>
    ''' When editing, BE holds the order read in inicio, so fields that preparar does not overwrite,
    ''' such as IDOT, are still set when it is passed to actualizar.
    ''' </summary>
    Private BE As New Produccion_BE
    ''' <summary>
    ''' Detail rows bound to the grid, using the columns codigo_producto, producto and produccion.
    ''' </summary>
    Private TB As New DataTable
    Private BL As New Produccion_BL
    ''' <summary>
    ''' Zero means a new order. It must be set before the form loads, because Load reads it.
    ''' </summary>
    Public Property Id() As Integer
    Public Sub inicio()
        Try
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            If Id = 0 Then
                deFechaInicio.EditValue = Now
                deFechaFin.EditValue = Now
                ' Asking for the detail of id 0 gives a table with the grid's column layout, so
                ' producto can add rows to it.
                TB = BL.traerDetallePorID(0)
                Me.Text = "Nueva OT"
            Else
                BE = BL.traerPorID(Id)
                deFechaInicio.EditValue = BE.FECHA_INICIO
                deFechaFin.EditValue = BE.FECHA_CIERRE
                cboCliente.Codigo = BE.IDPERSONA
                txtObservacion.EditValue = BE.GLOSA
                cbMarca.EditValue = BE.CODIGO_MARCA
                TB = BL.traerDetallePorID(Id)
                Me.Text = "OT N°" & BE.IDOT
            End If
            gcDetalle.DataSource = TB
            gvDetalle.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub producto()
        Dim f As New ListaProductosProduccion
        f.ShowDialog()
        ' The picker sets its Tag to "1" to confirm a selection; any other value leaves the detail
        ' untouched.
        If f.Tag = "1" Then
            For Each dr As DataRow In f.Filas
                ' A product already in the grid gets the picked quantity added to it instead of a
                ' second row. For example, an existing produccion of 10 plus a picked cantidad of
                ' 5 gives 15.
                Dim rows() As DataRow = TB.Select("codigo_producto='" & dr("codigo_producto") & "'")
                If rows.Length > 0 Then
                    For Each dt As DataRow In rows
                        dt("produccion") = dt("produccion") + dr("cantidad")
                    Next
                Else
                    Dim fila As DataRow = TB.NewRow()
                    fila("codigo_producto") = dr("codigo_producto")
                    fila("producto") = dr("producto")
                    fila("produccion") = dr("cantidad")
                    TB.Rows.Add(fila)
                End If
            Next
            ' Row states are reset here, but preparar reads every row regardless of its state.
            TB.AcceptChanges()
            gvDetalle.RefreshData()
            gvDetalle.BestFitColumns()
        End If
        f.Dispose()
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Function validar() As Boolean
        ' Returns True when input is invalid, which guardar uses to stop. Both checks always run,
        ' so if both fields are empty, two alerts show and focus ends on the brand editor.
        validar = False
        If cboCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Cliente", "", My.Resources.problema)
            cboCliente.Focus()
            validar = True
        End If
        If cbMarca.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Marca", "", My.Resources.problema)
            cbMarca.Focus()
            validar = True
        End If
    End Function
    Public Sub guardar()
        Try
            If validar() Then Exit Sub
            If Id = 0 Then
                preparar()
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.ok)
                    ' Tag "1" tells the caller that data was saved.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                preparar()
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.ok)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub preparar()
        BE.FECHA_INICIO = CDate(deFechaInicio.EditValue)
        BE.FECHA_CIERRE = CDate(deFechaFin.EditValue)
        BE.IDPERSONA = CInt(cboCliente.Codigo)
        BE.GLOSA = txtObservacion.EditValue
        BE.CODIGO_MARCA = CInt(cbMarca.EditValue)
        ' Both creating and updating set the status code to "01".
        BE.CODIGO_ESTADO = "01"
        Dim list As New List(Of Produccion_BE.DetalleBE)
        Dim itbe As Produccion_BE.DetalleBE
        ' Every grid row becomes a detail entry, and the list replaces BE.DETALLES as a whole.
        For Each dr As DataRow In TB.Rows
            itbe = New Produccion_BE.DetalleBE
            itbe.CODIGO_PRODUCTO = dr("codigo_producto")
            itbe.PRODUCCION = CDec(dr("produccion"))
            list.Add(itbe)
        Next
        BE.DETALLES = list
    End Sub
    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' The form is filled here, at load, through inicio.
    ''' </summary>
    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        producto()
    End Sub
End Class
