' Edit form for a document record: a header with area, users, dates, a note and a five-level
' storage location, plus a grid of detail rows that each need a company, a branch and a type. On
' load, inicio fills the lookup sources and, when Id is not 0, loads the saved header into BE and
' the detail rows into TBDetalle. On save, guardar commits the grid edit, runs validar, copies the
' controls into BE with preparar, then creates or updates. BE and TBDetalle are the state shared
' by these steps.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class RegistroDocumentosEdit

    ''' <summary>
    ''' The same object is loaded in inicio and filled again in preparar, so on an edit any property
    ''' that preparar does not set keeps the value read from the store.
    ''' </summary>
    Dim BE As New RegistroDocumentos_BE
    Dim RegistroDocumentoBL As New RegistroDocumentos_BL

    Dim TB As New DataTable
    ''' <summary>
    ''' Bound to gcDetalle, so grid edits land here. validar checks it row by row, and it goes to
    ''' nuevo or actualizar together with BE.
    ''' </summary>
    Dim TBDetalle As New DataTable
    Dim TBResultado As New DataTable

    Dim _id As Integer
    ''' <summary>
    ''' 0 means a new document. Set it before the form loads, because the Load handler calls inicio,
    ''' which reads it once to choose between blank and loaded values.
    ''' </summary>
    Property Id() As Integer
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
        End Set
    End Property

    ''' <summary>
    ''' The first six lookups are filled through Properties.DataSource and the last three through
    ''' DataSource directly. Each list is requested with an empty filter argument, except Empresa
    ''' and Sucursal, which take none.
    ''' </summary>
    Private Sub LLenarCombo()
        Me.cbAlmacen.Properties.DataSource = Archivo_Ubicacion_Almacen_BL.Listar_Todos("")
        Me.cbZona.Properties.DataSource = Archivo_Ubicacion_Zona_BL.Listar_Todos("")
        Me.cbAreaUbicacion.Properties.DataSource = Archivo_Ubicacion_Area_BL.Listar_Todos("")
        Me.cbFila.Properties.DataSource = Archivo_Ubicacion_Fila_BL.Listar_Todos("")
        Me.cbUbicacion.Properties.DataSource = Archivo_Ubicacion_BL.Listar_Todos("")
        Me.cbArea.Properties.DataSource = Area_BL.Listar_Todos("")
        Me.cb_Empresa.DataSource = Empresa_BL.Listar_Todos()
        Me.cb_Sucursal.DataSource = Sucursal_BL.traerTodos2()
        Me.cbTipo.DataSource = Archivo_Ubicacion_Tipo_BL.Listar_Todos("")

    End Sub

    ''' <summary>
    ''' Fills the lookups before any EditValue is assigned, so the ids set below have lists to match
    ''' against. The grid is bound only after the detail table has been replaced, so it shows the
    ''' loaded rows.
    ''' </summary>
    Public Sub inicio()

        Try
            LLenarCombo()

            ' A new document still asks for details of 0, so the grid gets a table to bind and its
            ' dates default to today.
            If Id = 0 Then

                TBDetalle = RegistroDocumentoBL.traerDetalles(0)
                Me.deFechaRegistro.EditValue = Date.Now.Date
                Me.deVencimiento.EditValue = Date.Now.Date

            Else

                Me.BarStaticItem1.Caption = "DOCUMENTO # " & Id

                TBDetalle = RegistroDocumentoBL.traerDetalles(Id)
                TBResultado = TBDetalle.Copy
                ' Replaces the blank BE with the stored entity. The header controls below and
                ' preparar later both work on this instance.
                BE = RegistroDocumentoBL.traerRegistroDocumentoPoriD(Id)

                Me.cbArea.EditValue = BE.IdArea
                Me.txtUsuarioRegistro.EditValue = BE.Usuario_Registro
                Me.txtUsuarioResponsable.EditValue = BE.Usuario_Responsable
                Me.deFechaRegistro.EditValue = BE.Fecha_Registro
                Me.deVencimiento.EditValue = BE.Fecha_Vencimiento
                Me.txtGlosa.EditValue = BE.glosa

                Me.cbAlmacen.EditValue = BE.IdUbicacion_Almacen
                Me.cbZona.EditValue = BE.IdUbicacion_Zona
                Me.cbAreaUbicacion.EditValue = BE.IdUbicacion_Area
                Me.cbFila.EditValue = BE.IdUbicacion_fila
                Me.cbUbicacion.EditValue = BE.IdUbicacion

            End If

            ' BestFitColumns runs after binding so the column widths follow the loaded data.
            Me.gcDetalle.DataSource = TBDetalle
            Me.gvDetalle.BestFitColumns()

            Me.cbArea.Focus()

        Catch ex As Exception

            ' Any load failure is only shown in the alert with the exception text. The form stays
            ' open with whatever was filled before the error.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub producto()

    End Sub

    Public Sub eliminar()

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True when a check fails, which is why guardar stops on True. The header checks run
    ''' in order and stop at the first empty control, focusing it. If every check passes, the
    ''' function returns the False set at its start.
    ''' </summary>
    Public Function validar() As Boolean

        Validar = False

        If Me.cbArea.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese una Area", "", My.Resources.problema)
            Me.cbArea.Focus()
            Return True
        End If

        If Me.txtUsuarioRegistro.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese un Usuario Registro", "", My.Resources.problema)
            Me.txtUsuarioRegistro.Focus()
            Return True
        End If

        If Me.txtUsuarioResponsable.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese un Usuario Responsable", "", My.Resources.problema)
            Me.txtUsuarioResponsable.Focus()
            Return True
        End If

        If Me.cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese un Almacen", "", My.Resources.problema)
            Me.cbAlmacen.Focus()
            Return True
        End If

        If Me.cbZona.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese una Zona", "", My.Resources.problema)
            Me.cbZona.Focus()
            Return True
        End If

        If Me.cbAreaUbicacion.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese una Area Ubicación", "", My.Resources.problema)
            Me.cbAreaUbicacion.Focus()
            Return True
        End If

        If Me.cbFila.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese una Fila", "", My.Resources.problema)
            Me.cbFila.Focus()
            Return True
        End If

        If Me.cbUbicacion.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese una Ubicación", "", My.Resources.problema)
            Me.cbUbicacion.Focus()
            Return True
        End If

        Dim dRow As DataRow

        ' Only detail rows are checked here. A table with no rows passes.
        For Each dRow In TBDetalle.Rows

            ' Rows marked Deleted are skipped because ADO.NET throws when a deleted row's current
            ' values are read.
            If dRow.RowState <> DataRowState.Deleted Then

                If IsDBNull(dRow("idempresa")) Then
                    AlertControl1.Show(Me, "Error", "Elija una Empresa", "error", My.Resources.problema)
                    Return True
                End If

                ' The DBNull test above must come first, since converting DBNull to a string
                ' throws. This test then rejects blank or whitespace values, for example "  ".
                If Trim(dRow("idempresa")) = "" Then
                    AlertControl1.Show(Me, "Error", "Elija una Empresa", "error", My.Resources.problema)
                    Return True
                End If

                If IsDBNull(dRow("IDSUCURSAL")) Then
                    AlertControl1.Show(Me, "Error", "Elija una Sucursal", "error", My.Resources.problema)
                    Return True
                End If

                If Trim(dRow("IDSUCURSAL")) = "" Then
                    AlertControl1.Show(Me, "Error", "Elija una Sucursal", "error", My.Resources.problema)
                    Return True
                End If


                If IsDBNull(dRow("idubicacion_tipo")) Then
                    AlertControl1.Show(Me, "Error", "Elija un Tipo", "error", My.Resources.problema)
                    Return True
                End If

                If Trim(dRow("idubicacion_tipo")) = "" Then
                    AlertControl1.Show(Me, "Error", "Elija un Tipo", "error", My.Resources.problema)
                    Return True
                End If

            End If
        Next

    End Function

    Public Sub guardar()
        Try
            ' Commits the cell being edited into TBDetalle, otherwise validar and the save would
            ' miss the last typed value.
            Me.gvDetalle.UpdateCurrentRow()

            'Validamos
            If validar() Then
                Exit Sub
            End If

            ' Runs only after validation, so the Nothing checks have already ruled out empty
            ' header controls before their values are copied into BE.
            preparar()

            ' The form closes only when the create or update call returns without throwing. On an
            ' exception, the catch below keeps it open with its data.
            If Id = 0 Then

                RegistroDocumentoBL.nuevo(BE, TBDetalle)
                Me.Close()

            Else

                RegistroDocumentoBL.actualizar(BE, TBDetalle)
                Me.Close()

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub preparar()

        BE.IdArea = Me.cbArea.EditValue
        BE.Usuario_Registro = Me.txtUsuarioRegistro.EditValue
        BE.Usuario_Responsable = Me.txtUsuarioResponsable.EditValue
        BE.Fecha_Registro = Me.deFechaRegistro.EditValue
        BE.Fecha_Vencimiento = Me.deVencimiento.EditValue
        BE.glosa = Me.txtGlosa.EditValue
        BE.IdUbicacion_Almacen = Me.cbAlmacen.EditValue
        BE.IdUbicacion_Zona = Me.cbZona.EditValue
        BE.IdUbicacion_Area = Me.cbAreaUbicacion.EditValue
        BE.IdUbicacion_fila = Me.cbFila.EditValue
        BE.IdUbicacion = Me.cbUbicacion.EditValue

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

    Private Sub btnAgregarOrden_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregarOrden.Click
        Me.gvDetalle.AddNewRow()
    End Sub

    ''' <summary>
    ''' A row whose idsecuencia is DBNull is removed without asking. A positive idsecuencia asks for
    ''' confirmation first, and any other value, such as 0, is refused with an error. In the
    ''' confirmed branch the success alert is shown before the rows are deleted.
    ''' </summary>
    Private Sub btnEliminarOrden_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminarOrden.Click

        If Me.gvDetalle.GetFocusedRowCellValue("idsecuencia") IsNot DBNull.Value Then
            If Me.gvDetalle.GetFocusedRowCellValue("idsecuencia") > 0 Then
                If MessageBox.Show("Eliminar el Registro: " & Me.gvDetalle.GetFocusedRowCellValue("idsecuencia"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el detalle Nº: " & Me.gvDetalle.GetFocusedRowCellValue("idsecuencia"), "ok", My.Resources.ok)
                    ' DeleteSelectedRows only marks bound rows in TBDetalle. The removal reaches
                    ' the store only through guardar.
                    Me.gvDetalle.DeleteSelectedRows()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
            End If
        Else
            Me.gvDetalle.DeleteSelectedRows()
        End If

    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    ''' <summary>
    ''' Writes the grid to a temporary .xls file and opens it with the program associated with that
    ''' extension.
    ''' </summary>
    Public Sub Exportar(ByVal Gv As DevExpress.XtraGrid.GridControl)
        ' GetTempFileName creates an empty temp file and returns its path. Appending the suffix
        ' gives a second path beside it, which is where the workbook is written.
        Dim fichero As String = My.Computer.FileSystem.GetTempFileName + "_importacion.xls"
        Gv.ExportToXls(fichero)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(fichero)
    End Sub

    Private Sub btnExpotar_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub gvGastos_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)

        Dim cadena As String = e.Column.FieldName
        Select Case cadena
            Case "importe_total"
        End Select

    End Sub

    Private Sub gcDetalle_Click(sender As Object, e As EventArgs)

    End Sub
End Class
