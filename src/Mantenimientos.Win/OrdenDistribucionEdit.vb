''' <summary>
''' A DevExpress MDI form for one distribution order: it creates or edits the header (emission date,
''' vendor, zone, observation) and lists its detail rows in a grid. `inicio` loads the header into
''' the controls and the detail into `TBKardex`. `prepara` copies the controls back into `BE` before
''' the business layer saves it. Rows ticked in the extra "ok" column can be moved to a new order or
''' to one picked in `transferenciaOD`. The focused row can be opened in `ParteEdit`, and a saved
''' order can be activated. `Iddistribucion` is the shared state: 0 means unsaved, and after the
''' first save it holds the new id.
''' </summary>
Public Class OrdenDistribucionEdit
    ''' <summary>
    ''' Detail rows of the loaded order, bound to `GridControl1`. Each `inicio` on a saved order
    ''' replaces the table and adds a local "ok" column.
    ''' </summary>
    Dim TBKardex As New DataTable
    Private _idkardex As Integer
    Private _idauditoria As Integer
    Private _iddistribucion As Integer

    Public Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property

    Public Property Iddistribucion() As Integer
        Get
            Return _iddistribucion
        End Get
        Set(ByVal value As Integer)
            _iddistribucion = value
        End Set
    End Property

    Public Property Idkardex() As Integer
        Get
            Return _idkardex
        End Get
        Set(ByVal value As Integer)
            _idkardex = value
        End Set
    End Property
    ''' <summary>
    ''' Header entity: `inicio` fills it, `prepara` overwrites its fields, and it is passed to
    ''' `nuevo` or `actualizar` on save.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.OrdenDistribucion_BE

    Private Sub OrdenDistribucionEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Called on load and again after each save or transfer, so that controls and grid show what
    ''' the business layer now returns.
    ''' </summary>
    Public Sub inicio()
        Try
            ' With no id yet, only the emission date gets a default, and the grid is left unbound.
            If Iddistribucion = 0 Then
                deFechaEmision.EditValue = Now
            Else
                Me.Text = "OD N° " & Iddistribucion
                BE = TelviZo.BusinessLogic.OrdenDistribucion_BL.obtenerCabecera(Iddistribucion)

                deFechaEmision.EditValue = BE.Fecha_emision
                cboVendedores.Codigo = BE.Idvendedor
                txtObservacion.EditValue = BE.Observacion
                Idauditoria = BE.Idauditoria
                cboZona.Codigo = BE.Idzona

                TBKardex = TelviZo.BusinessLogic.OrdenDistribucion_BL.obtenerDetalle(Iddistribucion)

                ' The "ok" column exists only on the client as a selection flag. Every row is set
                ' to False so that the filter in `transferirDocumentos` compares booleans rather
                ' than DBNull values.
                Dim column As New DataColumn()
                column.DataType = Type.GetType("System.Boolean")
                column.ColumnName = "ok"

                TBKardex.Columns.Add(column)
                TBKardex.AcceptChanges()

                For Each row As DataRow In TBKardex.Rows
                    row("ok") = False
                Next

                GridControl1.DataSource = TBKardex
                GridView1.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills `BE` from the controls. With no vendor it shows an alert and leaves `BE` unchanged,
    ''' but it returns no result, so callers must recheck the vendor themselves.
    ''' </summary>
    Public Sub prepara()
        If cboVendedores.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado a ningun vendedor.", "error", My.Resources.problema)
        Else
            BE.Fecha_emision = deFechaEmision.EditValue
            BE.Observacion = txtObservacion.EditValue
            BE.Idvendedor = cboVendedores.Codigo
            BE.Idauditoria = Idauditoria
            BE.Iddistribucion = Iddistribucion
            ' `Val` reads the leading number of the code's text, so "7" gives 7 and an empty or
            ' non-numeric code gives 0.
            BE.Idzona = CInt(Val(cboZona.Codigo))
        End If
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Try
            Dim oMensaje_Confirmacion As New Mantenimientos.Win.Mensaje_Confirmacion
            oMensaje_Confirmacion.Titulo = "Orden de distribución"
            oMensaje_Confirmacion.Mensaje = "¿Desea Grabar la Orden de distribución?"
            oMensaje_Confirmacion.ShowDialog()

            If oMensaje_Confirmacion.Respuesta = True Then
                prepara()
                ' Repeats the vendor check from `prepara`, because `prepara` cannot tell its
                ' caller that it refused.
                If cboVendedores.Codigo = Nothing Then Exit Sub
                If Iddistribucion = 0 Then
                    ' The returned id is stored, so the next save goes through `actualizar`.
                    ' `inicio` then sets the title and loads the detail grid.
                    Iddistribucion = TelviZo.BusinessLogic.OrdenDistribucion_BL.nuevo(BE)
                    inicio()
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos correctamente", "", My.Resources.ok)
                Else
                    If TelviZo.BusinessLogic.OrdenDistribucion_BL.actualizar(BE) Then
                        inicio()
                        AlertControl1.Show(Me, "Éxito", "Se guardaron los datos correctamente", "", My.Resources.ok)
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub verDocumento()
        ' A positive `idkardex` on the focused row counts as a selection; otherwise only the alert
        ' is shown.
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

            Dim oPE As New Mantenimientos.Win.ParteEdit
            ' The document code selects the `Tag` prefix. For example, "005" with number 123 gives
            ' "GUIA-REMISION-123". Any other code leaves `Tag` unset, but the form still opens.
            Select Case GridView1.GetFocusedRowCellValue("codigo_documento")
                Case "005"
                    oPE.Tag = "GUIA-REMISION-" & GridView1.GetFocusedRowCellValue("numero_documento")
                Case "007"
                    oPE.Tag = "PARTE-ENTRADA-" & GridView1.GetFocusedRowCellValue("numero_documento")
            End Select

            oPE.Codigo_Documento = GridView1.GetFocusedRowCellValue("codigo_documento")
            oPE.IdRegistro = CInt(GridView1.GetFocusedRowCellValue("idkardex"))

            oPE.MdiParent = Me.MdiParent
            oPE.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnVer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVer.ItemClick
        verDocumento()
    End Sub

    Private Sub btnNuevaOD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevaOD.ItemClick
        transferirDocumentos("S")
    End Sub

    ''' <summary>
    ''' Writes the checkbox value while it is still changing and commits the row. This way the bound
    ''' DataTable sees the tick at once, and a transfer started straight after the click includes
    ''' it.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        If e.Column.FieldName = "ok" Then
            GridView1.SetFocusedValue(e.Value)
            GridView1.UpdateCurrentRow()
        End If
    End Sub

    ''' <summary>
    ''' `nuevo` = "S" creates the destination order from the current vendor, the current time and
    ''' the observation. Any other value asks `transferenciaOD`, which must come back with `Tag` 1
    ''' to supply a destination.
    ''' </summary>
    Public Sub transferirDocumentos(ByVal nuevo As String)
        Try
            Dim bandera As Boolean = False
            Dim bandera2 As Boolean = False
            ' Concatenating True yields the filter "ok='True'". This first pass only checks that
            ' at least one row is ticked before any order is created or any dialog is shown.
            For Each row As DataRow In TBKardex.Select("ok='" & True & "'")
                bandera = True
            Next

            If bandera = True Then
                Dim idDistribucionDestino As Integer = 0
                If nuevo = "S" Then
                    Dim OD As New TelviZo.BusinessEntities.OrdenDistribucion_BE
                    OD.Idvendedor = cboVendedores.Codigo
                    OD.Fecha_emision = Now
                    OD.Observacion = txtObservacion.EditValue
                    idDistribucionDestino = TelviZo.BusinessLogic.OrdenDistribucion_BL.nuevo(OD)

                Else
                    Dim frm As New transferenciaOD
                    frm.ShowDialog()
                    If frm.Tag = 1 Then
                        idDistribucionDestino = frm.IdDistribucion
                    Else
                        AlertControl1.Show(Me, "Proceso denegado", "No a seleccionado ningun Item.", "", My.Resources.problema)
                        Exit Sub
                    End If
                End If
                ' Each ticked detail row is moved from this order to the destination, one call per
                ' row. `bandera2` turns true if at least one move succeeds, and only then is the
                ' success alert shown and the grid reloaded.
                For Each row As DataRow In TBKardex.Select("ok='" & True & "'")
                    If TelviZo.BusinessLogic.OrdenDistribucion_BL.actualizaKardexConNuevaOD(Iddistribucion, idDistribucionDestino, row("idkardex"), "N") Then
                        bandera2 = True
                    End If
                Next
                If bandera2 = True Then
                    AlertControl1.Show(Me, "Exito", "Se actualizaron los documentos correctamente.", "", My.Resources.ok)
                    inicio()
                End If
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No a seleccionado ningun Item.", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnTranferencia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTranferencia.ItemClick
        transferirDocumentos("N")
    End Sub

    Private Sub btnActivar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActivar.ItemClick
        ' Activation needs a saved id. After confirmation, the success alert appears only when
        ' `activarOD` returns True.
        If Iddistribucion = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe guardar la OC antes de activarla.", "", My.Resources.problema)
        Else
            Dim oMC As New Mantenimientos.Win.Mensaje_Confirmacion
            oMC.Titulo = "Orden de Distribución"
            oMC.Mensaje = "¿Esta seguro de Activar la OD N° : " & Iddistribucion & "?"
            oMC.ShowDialog()
            If oMC.Respuesta Then
                If TelviZo.BusinessLogic.OrdenDistribucion_BL.activarOD(Iddistribucion) Then
                    AlertControl1.Show(Me, "Éxito", "Se activo la OD N° : " & Iddistribucion, "", My.Resources.ok)
                End If
            End If
        End If
    End Sub
End Class
