' Edits a percepción document: a header with customer, document type, series, number, currency,
' exchange rate and date, plus a grid of detail rows, each holding a transaction with its amount,
' rate and computed percepción. The Load handler calls inicio, which either prepares a blank
' document or loads the header and details for Id, and fills TBPercepciones for the month and year
' of the emission date. Choosing a customer copies a rate from that table into porc_percepcion,
' and btnAgregar applies it to each row added from PercepcionesAdd. Adding and deleting rows
' recompute txtTotal as the sum of importe_percepcion. guardar copies the controls and grid rows
' into BE through preparar, then inserts or updates depending on Id, while imprimir sends a
' renamed copy of the grid rows to a report.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports SPM.Win

Public Class PercepcionesEdit
    ''' <summary>
    ''' Header entity: loaded by inicio when editing, overwritten field by field in preparar, then
    ''' passed to Nuevo or Actualiza.
    ''' </summary>
    Private BE As New Documento_Transaccion_BE
    ''' <summary>
    ''' Detail rows bound to gcPrincipal; when Id is 0 they come from Listar_Todos_Detalles(0),
    ''' otherwise from the rows saved for Id.
    ''' </summary>
    Private TB As New DataTable
    Private TB_Serie As New DataTable
    Private TBPercepciones As New DataTable
    Private BL


    ''' <summary>
    ''' 0 means a new document, any other value is the transaction to load; it must be set before
    ''' the form loads, because Load calls inicio.
    ''' </summary>
    Public Property Id As Integer
    Public Sub inicio()
        Try
            cbMoneda.Properties.DataSource = TelviZo.BusinessLogic.Varios_BL.ListaCBMonedas("", "")

            If Id = 0 Then
                cbMoneda.EditValue = "01"
                ' For a new document the document code comes from the lookup by "flag_percepcion";
                ' renumbering through Serie happens only when busDocumento raises Actualizado.
                busDocumento.Codigo = TelviZo.BusinessLogic.Documento_BL.Obtener_Codigo_Documento("flag_percepcion")
                txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                deFechaEmision.EditValue = Now
                TB = Documento_Transaccion_BL.Listar_Todos_Detalles(0)
                Me.Text = "Nueva Percepción"
                ' Runs after the emission date is set to Now, because the rate table is chosen by
                ' that date's month and year.
                Percepciones()
            Else
                BE = Documento_Transaccion_BL.Obtener_Cabecera(Id)
                deFechaEmision.EditValue = BE.Fecha_Documento

                ' Called after the date is loaded and before busCliente.Codigo is set, so the rate
                ' table is filled before any customer change reads it.
                Percepciones()
                busCliente.Codigo = BE.IdPersona
                txtObs.EditValue = BE.Glosa
                busDocumento.Codigo = BE.Codigo_Documento
                ' Same series query as Serie, but the saved series and number are restored below
                ' instead of jumping to the first series and its next number; single quotes in the
                ' branch setting are doubled to fit inside the SQL literal.
                TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)
                cbSerie.Properties.DataSource = TB_Serie
                cbSerie.EditValue = BE.Numero_Serie
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                txtNumero.EditValue = BE.Numero_Documento
                cbMoneda.EditValue = BE.Codigo_Moneda
                ' Pads the series to three digits and the number to six, e.g. series 1 and number
                ' 42 give "Percepción 001-000042".
                Me.Text = "Percepción " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
                TB = Documento_Transaccion_BL.Listar_Todos_Detalles(Id)
                ' The saved header total is shown as is, not recomputed from the detail rows.
                txtTotal.EditValue = BE.importe_percepcion
            End If
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Serie()
        Try
            TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)
            If TB_Serie.Rows.Count > 0 Then
                cbSerie.Properties.DataSource = TB_Serie
                ' Selecting the first row sets cbSerie.EditValue, which the filter below uses; if
                ' no row matches, the number stays at 1.
                cbSerie.ItemIndex = 0
                txtNumero.EditValue = 1
                ' Takes the series' current number plus one, e.g. numero_actual 41 on series 3
                ' gives 42; a missing EditValue filters on series 0.
                For Each dRow As DataRow In TB_Serie.Select("numero_serie=" & IIf(cbSerie.EditValue = Nothing, 0, cbSerie.EditValue))
                    txtNumero.EditValue = dRow.Item("numero_actual") + 1
                Next
            Else
                ' With no series the number and series controls keep their previous values.
                AlertControl1.Show(Me, "Denegado", "No se encontro ninguna serie, no puede continuar.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub

    Public Function validar() As Boolean
        Return False
    End Function

    Public Sub guardar()
        Try
            Dim valido As Boolean = validar()
            ' A True result from validar stops the save; as shown, validar returns False, so
            ' guardar always goes on to preparar.
            If valido = True Then
                Exit Sub
            End If
            preparar()
            Dim iResultado As Integer
            If Id = 0 Then
                iResultado = Documento_Transaccion_BL.Nuevo(BE)
                If iResultado > 0 Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag "1" tells the caller that data was saved, the same convention this form
                    ' reads back from PercepcionesAdd and Mensaje_Confirmacion.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                Dim Resultado As Boolean = Documento_Transaccion_BL.Actualiza(BE)
                If Resultado = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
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
        BE.IdPersona = busCliente.Codigo
        ' Every save marks the transaction as a percepción and writes the fixed person type 1 and
        ' state "01"; BE fields not set here keep what Obtener_Cabecera loaded, or their defaults
        ' for a new document.
        BE.flag_percepcion = "S"
        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Fecha_Documento = deFechaEmision.EditValue
        BE.importe_percepcion = txtTotal.EditValue
        BE.Tipo_Cambio = txtTipoCambio.EditValue
        BE.Numero_Serie = cbSerie.EditValue
        BE.Numero_Documento = txtNumero.EditValue
        BE.Glosa = txtObs.EditValue
        BE.Codigo_Documento = busDocumento.Codigo
        BE.Tipo_Persona = 1
        BE.Codigo_Estado = "01"

        Dim Detalles As New List(Of Documento_Transaccion_BE.DetalleBE)
        Dim Detalle As Documento_Transaccion_BE.DetalleBE
        ' Details are rebuilt from every row in TB on each save, so the saved lines match the
        ' grid; the AcceptChanges calls after adding and deleting keep deleted rows out of
        ' TB.Rows, whose items could not be read here.
        For Each dRow As DataRow In TB.Rows
            Detalle = New Documento_Transaccion_BE.DetalleBE
            Detalle.idtransaccion_percepcion = dRow.Item("idtransaccion_percepcion")
            Detalle.Porc_Percepcion = dRow.Item("porc_percepcion")
            Detalle.Importe_Percepcion = dRow.Item("importe_percepcion")
            Detalle.Importe_Total = dRow.Item("importe_total")
            Detalles.Add(Detalle)

        Next
        BE.Detalles = Detalles

    End Sub
    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Private Sub plantilla_editar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Public Sub Percepciones()
        ' Rates depend on the emission date's month and year; changing the date later does not
        ' reload this table by itself.
        TBPercepciones = Parametro_BL.traerPercepciones(Month(deFechaEmision.EditValue), Year(deFechaEmision.EditValue))
    End Sub
    ''' <summary>
    ''' Rate in percent, applied only to rows added afterwards; rows already in the grid keep the
    ''' rate stored with them.
    ''' </summary>
    Dim porc_percepcion As Integer
    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        Dim Forma As New PercepcionesAdd
        Forma.ShowDialog()
        If Forma.Tag = "1" Then
            Dim dRow As DataRow = TB.NewRow
            dRow.Item("documento") = Forma.fila.Item("doc")
            dRow.Item("fecha_documento") = Forma.fila.Item("fecha_documento")
            dRow.Item("importe_total") = Forma.fila.Item("importe_total")
            dRow.Item("porc_percepcion") = porc_percepcion
            ' Percepción is the amount times the rate over 100, e.g. 1000 at 2 gives 1000 * 0.02 =
            ' 20.
            dRow.Item("importe_percepcion") = Forma.fila.Item("importe_total") * (porc_percepcion / 100)
            dRow.Item("idtransaccion_percepcion") = Forma.fila.Item("idtransaccion")
            TB.Rows.Add(dRow)
            ' Commits the new row so later deletes and the saved details see it as an ordinary
            ' current row.
            TB.AcceptChanges()

            ' There is at least one row here, so the sum is never null.
            txtTotal.EditValue = TB.Compute("sum(importe_percepcion)", "")

        End If
        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub busDocumento_Actualizado(Valor As String) Handles busDocumento.Actualizado
        ' Only new documents renumber when the document type changes; an edited document keeps its
        ' saved series and number.
        If Id = 0 Then
            Serie()
        End If
    End Sub

    Private Sub busCliente_Actualizado(Valor As String) Handles busCliente.Actualizado
        If busCliente.Codigo <> Nothing AndAlso TBPercepciones.Rows.Count > 0 Then
            ' Takes the rate from the first row of the period table loaded by Percepciones;
            ' porc_percepcion stays 0 until a customer is chosen, or while the period has no row.
            porc_percepcion = TBPercepciones.Rows(0).Item("porc_percepcion_normal")
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Public Sub eliminar()
        ' With no focused row the value compares equal to an empty string, so the else branch
        ' reports that nothing is selected.
        If gvPrincipal.GetFocusedRowCellValue("documento") <> "" Then
            Dim Forma As New Mensaje_Confirmacion With {.Titulo = "Eliminar", .Mensaje = "¿Esta seguro de Eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento")}
            Forma.ShowDialog()
            If Forma.Tag = "1" Then

                ' Tag "1" means the confirmation dialog was closed by the user's choice, and
                ' Respuesta True is the yes answer.
                If Forma.Respuesta = True Then
                    Dim texto As String = gvPrincipal.GetFocusedRowCellValue("documento")
                    gvPrincipal.DeleteSelectedRows()
                    ' Compute skips the row just marked deleted; with no rows left it returns
                    ' DBNull, which becomes 0.
                    Dim total As Object = TB.Compute("sum(importe_percepcion)", "")
                    txtTotal.EditValue = IIf(IsDBNull(total), 0, total)
                    AlertControl1.Show(Me, "Éxito", "Se elimino el documento " & texto, "", My.Resources.ok)

                End If
            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' Removes deleted rows from TB for good, so preparar and imprimir never meet them.
        TB.AcceptChanges()
        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub btnVistaPrevia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        imprimir()

    End Sub

    Public Sub imprimir()
        If IsNothing(TB) Then Exit Sub
        Dim tbDetalle As New DataTable
        ' Works on a copy, so the renamed columns below do not affect the grid or the data saved.
        tbDetalle = TB.Copy
        tbDetalle.Columns("importe_total").ColumnName = "importe_total_item"
        tbDetalle.Columns("porc_percepcion").ColumnName = "porc_percepcion_item"
        tbDetalle.Columns("importe_percepcion").ColumnName = "importe_percepcion_item"

        tbDetalle.Columns("documento").ColumnName = "numero_documento_item"
        tbDetalle.Columns("fecha_documento").ColumnName = "fecha_emision_item"

        tbDetalle.Columns.Add("total_cobrado_item", GetType(Decimal))

        For Each dRow As DataRow In tbDetalle.Rows
            ' Total collected is the amount plus its percepción, e.g. 1000 + 20 = 1020; a null
            ' percepción counts as 0.
            dRow.Item("total_cobrado_item") = dRow.Item("importe_total_item") + IIf(IsDBNull(dRow.Item("importe_percepcion_item")), 0, dRow.Item("importe_percepcion_item"))
        Next
        tbDetalle.AcceptChanges()
        Dim Report As New Reportes.Win.RPTKardexAlmacen
        Report.SqlConnection1.ConnectionString = Conexion()
        Dim Parameters As New Hashtable
        Parameters.Add("fecha_inicio", deFechaEmision.EditValue)
        Parameters.Add("nombre_rs", busCliente.Descripcion)
        Parameters.Add("numero_documento", txtNumero.EditValue)
        Parameters.Add("numero_serie", cbSerie.EditValue)
        ' The customer's address; blank while no customer is selected (its lookup table has no row).
        Parameters.Add("direccion", If(busCliente.Tabla Is Nothing OrElse busCliente.Tabla.Rows.Count = 0, "", busCliente.Tabla.Rows(0).Item("direccion")))
        ' Report file stored with the selected series, or an empty string when that column is
        ' null.
        Dim Archivo As String = IIf(IsDBNull(cbSerie.GetColumnValue("archivo")), "", cbSerie.GetColumnValue("archivo"))
        ' A non-empty return is an error message, which is shown to the user.
        Dim Resultado As String = Util.launchReport(Parameters, tbDetalle, 5025, "PERCEPCION", Report, Archivo)
        If Resultado <> "" Then
            AlertControl1.Show(Me, "Denegado", Resultado, "", My.Resources.problema)
        End If
    End Sub
End Class
