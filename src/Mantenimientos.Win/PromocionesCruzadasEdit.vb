' Edits one cross promotion: the caller sets Id and the public properties, and the Load handler
' runs inicio, which loads every branch and category. Rows already assigned to Id are ticked in a
' Boolean "ok" column, the two tables are bound to their grids, and the properties are copied into
' the editors. Saving runs guardar, then preparar, then fillBE, which reads the editors and the
' ticked rows into BE. BL.nuevo is then called when Id is 0, and BL.actualizar otherwise.
' TBSucursales and TBCategorias are filled by inicio and read by fillBE, so inicio must run before
' any save.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class PromocionesCruzadasEdit
    ''' <summary>
    ''' A single entity is reused; fillBE overwrites its fields on every save attempt.
    ''' </summary>
    Dim BE As New PromocionesCruzadas_BE
    Dim TB As New DataTable
    Dim TBSucursales As New DataTable
    Dim TBCategorias As New DataTable
    Dim BL As New PromocionesCruzadas_BL
    Dim BLSucursales As New Sucursal_BL
    Dim BLCategorias As New FamiliaCategoria_BL
    Dim _id As Integer
    Public Property nom_promocion As String
    Public Property fecha_inicio As Date
    Public Property fecha_fin As Date
    Public Property titulo As String
    Public Property importe_minimo As Decimal
    Public Property flag_stock_max As String
    Public Property stock_max As Integer
    Public Property vigencia_inicio As Date
    Public Property vigencia_fin As Date
    Public Property idPersona As Integer
    Public Property idTransaccion As Integer
    Public Property idSucursal As Integer
    Public Property Fecha_Compra As Date
    Public Property Importe As Decimal
    Public Property Consumo_Actual As Integer
    Public Property condiciones As String

    Public Property Id As Integer
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
        End Set
    End Property

    Public Sub inicio()
        ' These four values are replaced at the end of inicio by the property values or Now.
        txtFechaInicio.EditValue = Now
        txtFechaFin.EditValue = Now
        txtVigenciaInicio.EditValue = Now
        txtVigenciaFin.EditValue = Now
        'Catalogos
        Try
            'Estado sucursales
            TBSucursales = BLSucursales.traerTodos
            ' A newly added column holds DBNull in existing rows, so each row is set to False
            ' explicitly. AcceptChanges then leaves every row Unchanged before the ticking starts.
            TBSucursales.Columns.Add("ok", GetType(Boolean))
            For Each nrow As DataRow In TBSucursales.Rows
                nrow.Item("ok") = False
            Next
            TBSucursales.AcceptChanges()

            Dim tbAsignadas As New DataTable
            tbAsignadas = BL.traerSucursales(Id)
            For Each nrow As DataRow In tbAsignadas.Rows
                ' The id is quoted in the filter text. Every branch row whose idsucursal matches
                ' an assigned id is ticked, so ids listed twice simply tick the same row again.
                For Each xrow As DataRow In TBSucursales.Select("idsucursal='" & nrow.Item("idsucursal") & "'")
                    xrow.Item("ok") = True
                Next
            Next

            ' Accepting again makes the ticked state the baseline, so rows start Unchanged when
            ' the grid is bound.
            TBSucursales.AcceptChanges()

            gcPrincipal.DataSource = TBSucursales
            gvPrincipal.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        ' This is a separate Try, so a failure loading branches still lets categories load and the
        ' editors fill.
        Try

            TBCategorias = FamiliaCategoria_BL.Lista_CB("")
            TBCategorias.Columns.Add("ok", GetType(Boolean))
            For Each nrow As DataRow In TBCategorias.Rows
                nrow.Item("ok") = False
            Next
            TBCategorias.AcceptChanges()

            Dim tbAsignadas As New DataTable
            tbAsignadas = BL.traerCategorias(Id)
            For Each nrow As DataRow In tbAsignadas.Rows
                ' This uses the same matching as for branches, here on idcategoria.
                For Each xrow As DataRow In TBCategorias.Select("idcategoria='" & nrow.Item("idcategoria") & "'")
                    xrow.Item("ok") = True
                Next
            Next

            TBCategorias.AcceptChanges()

            GridControl1.DataSource = TBCategorias
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        'asignar controles
        txtNombre.EditValue = nom_promocion
        ' IIf evaluates both Now and the property before choosing, and it returns Object, which
        ' EditValue accepts.
        txtFechaInicio.EditValue = IIf(fecha_inicio = "#12:00:00 AM#", Now, fecha_inicio)
        txtFechaFin.EditValue = IIf(fecha_fin = "#12:00:00 AM#", Now, fecha_fin)
        txtTitulo.EditValue = titulo
        txtImporteConsumo.EditValue = importe_minimo
        txtVigenciaInicio.EditValue = IIf(vigencia_inicio = "#12:00:00 AM#", Now, vigencia_inicio)
        txtVigenciaFin.EditValue = IIf(vigencia_fin = "#12:00:00 AM#", Now, vigencia_fin)
        ' In VB a String compared with = Nothing is also True for "". An empty or unset flag
        ' therefore shows "S".
        chkStockMax.EditValue = IIf(flag_stock_max = Nothing, "S", flag_stock_max)
        txtStockMax.EditValue = stock_max
        meCondiciones.EditValue = condiciones
        txtConsumoActual.EditValue = Consumo_Actual

    End Sub

    ''' <summary>
    ''' This method is empty. Editors are filled in inicio instead.
    ''' </summary>
    Public Sub fillForm()

    End Sub

    Public Sub fillBE()
        BE.idpromocion_cruzada = Id
        BE.nom_promocion = txtNombre.EditValue
        BE.titulo = txtTitulo.EditValue
        BE.fecha_inicio = txtFechaInicio.EditValue
        BE.fecha_fin = txtFechaFin.EditValue
        BE.Consumo_Actual = txtConsumoActual.EditValue
        BE.importe_minimo = txtImporteConsumo.EditValue
        ' The stored flag is taken from what chkStockMax shows.
        BE.flag_stock_max = chkStockMax.EditValue
        BE.stock_max = txtStockMax.EditValue
        BE.vigencia_inicio = txtVigenciaInicio.EditValue
        BE.vigencia_fin = txtVigenciaFin.EditValue
        BE.condiciones = meCondiciones.EditValue

        ' The checkbox state is copied as True or False only.
        If flag_entre_empresas.Checked = True Then
            BE.flag_entre_empresas = True
        Else
            BE.flag_entre_empresas = False
        End If
        If flag_genera_vale.Checked = True Then
            BE.flag_genera_vale = True
        Else
            BE.flag_genera_vale = False
        End If
        BE.importe_vale = importe_vale.EditValue
        BE.cliente_opciones = txtClienteOpciones.EditValue
        BE.idmotivo_vale = cboMotivo.Codigo
        Dim list_vdetalle As New List(Of PromocionesCruzadas_BE.SucursalesBE)
        ' True concatenated into the filter becomes the text "True". Only rows ticked in the
        ' branch grid are sent.
        For Each frow As DataRow In TBSucursales.Select("ok='" & True & "'")
            Dim ventasdet As New PromocionesCruzadas_BE.SucursalesBE
            ventasdet.idsucursal = frow.Item("idsucursal")
            ' Every selected branch gets the same stock_max and consumo_actual, taken from the
            ' editors' displayed text. For example, three ticked branches with a stock of 50
            ' produce three entries of 50 each.
            ventasdet.stock_max = txtStockMax.Text
            ventasdet.consumo_actual = txtConsumoActual.Text
            list_vdetalle.Add(ventasdet)
        Next
        BE.sucursales = list_vdetalle

        Dim list_categoria As New List(Of PromocionesCruzadas_BE.CategoriasBE)
        For Each frow As DataRow In TBCategorias.Select("ok='" & True & "'")
            Dim catetoria As New PromocionesCruzadas_BE.CategoriasBE
            ' Only the category id is sent for each ticked category row.
            catetoria.idcategoria = frow.Item("idCategoria")

            list_categoria.Add(catetoria)
        Next
        BE.categorias = list_categoria

    End Sub

    ''' <summary>
    ''' This method is empty. The form does not delete.
    ''' </summary>
    Public Sub eliminar()


    End Sub

    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub guardar()
        Try
            ' When vale generation is ticked, an amount below 1, such as 0.5, stops the save
            ' before BE is filled. Focus then moves to the amount.
            If flag_genera_vale.Checked = True And importe_vale.EditValue < 1 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar el importe vale.", "", My.Resources.problema)
                importe_vale.Focus()
                Exit Sub
            End If
            preparar()
            ' An Id of 0 means a new promotion. Any other value updates the existing one.
            If Id = 0 Then
                If BL.nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag becomes "1" only after a successful insert or update. Closing any other
                    ' way leaves Tag as it was.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    ' A False return from BL keeps the form open with the user's edits intact.
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else

                If BL.actualizar(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Any exception thrown while filling BE or calling BL is shown in the alert and leaves
            ' the form open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub preparar()
        fillBE()
    End Sub

    ''' <summary>
    ''' The Try block is empty, so this method does nothing.
    ''' </summary>
    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    ''' <summary>
    ''' Returns True when the control is one of the listed DevExpress editor types or a
    ''' UC_Buscador_Nuevo, and False for anything else.
    ''' </summary>
    Function controlValido(ByVal ctrl As Control) As Boolean
        Dim flagValido As Boolean = False
        If TypeOf ctrl Is DevExpress.XtraEditors.CheckEdit Or _
            TypeOf ctrl Is DevExpress.XtraEditors.LookUpEdit Or _
            TypeOf ctrl Is DevExpress.XtraEditors.DateEdit Or _
            TypeOf ctrl Is DevExpress.XtraEditors.SpinEdit Or _
            TypeOf ctrl Is DevExpress.XtraEditors.TextEdit Or _
            TypeOf ctrl Is UC_Buscador_Nuevo Then
            flagValido = True
        End If
        Return flagValido
    End Function

    ''' <summary>
    ''' Unticking disables the group and also clears vale generation and its amount. guardar's
    ''' amount check then no longer applies, and fillBE sends the vale flag as False.
    ''' </summary>
    Private Sub flag_entre_empresas_CheckedChanged(sender As Object, e As EventArgs) Handles flag_entre_empresas.CheckedChanged
        If flag_entre_empresas.Checked = True Then
            gcEntreEmpresas.Enabled = True
        Else
            gcEntreEmpresas.Enabled = False
            flag_genera_vale.Checked = False
            importe_vale.EditValue = Nothing
        End If
    End Sub
End Class
