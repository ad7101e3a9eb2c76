' Builds one user picker for each approval group of an order and returns the approvers the user
' chooses. inicio asks Aprobaciones_BL for the order's group and level and fetches the approvers
' for them. For each distinct idgrupo_aprobacion it adds a label, a picker limited to that group's
' users and a mandatory note, then defines the columns of TB. aprobar later walks the form's
' pickers, refuses a repeated approver or an empty mandatory one, fills TB and exposes it through
' Usuarios. The form's Tag reports the outcome: 1 after a send and 0 after Salir, and inicio must
' run before aprobar because only inicio creates TB's columns.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class EnvioAprobacionMultipleServicios

    ''' <summary>
    ''' Approvers returned by the business layer for the chosen group and level; inicio groups its
    ''' rows by idgrupo_aprobacion.
    ''' </summary>
    Dim TBAprobadores As New DataTable
    ''' <summary>
    ''' Result table; its five columns are created at the end of inicio and its rows are rebuilt on
    ''' every aprobar call.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Group and level rows for idorden; only the values of its last row reach the approver query.
    ''' </summary>
    Dim TBGrupo As New DataTable
    Dim _codigo_usuario As String
    Dim _importe As Decimal
    Dim _importeOtraMoneda As Decimal
    Dim _codigo_moneda As String
    Dim _idaprobacion As Integer
    Dim _usuarios As New DataTable
    Dim _obligarEnvioAprobacion As Boolean

    Public Property idorden As Integer

    Public Property ImporteOtraMoneda() As Decimal
        Get
            Return _importeOtraMoneda
        End Get
        Set(ByVal value As Decimal)
            _importeOtraMoneda = value
        End Set
    End Property

    ''' <summary>
    ''' When True, inicio disables Salir so the form can only be closed by sending; a setup error
    ''' turns Salir back on.
    ''' </summary>
    Public Property ObligarEnvioAprobacion() As Boolean
        Get
            Return _obligarEnvioAprobacion
        End Get
        Set(ByVal value As Boolean)
            _obligarEnvioAprobacion = value
        End Set
    End Property

    ''' <summary>
    ''' Holds TB after a successful aprobar, with one row per picker that has a chosen user.
    ''' </summary>
    Public Property Usuarios() As DataTable
        Get
            Return _usuarios
        End Get
        Set(ByVal value As DataTable)
            _usuarios = value
        End Set
    End Property

    ''' <summary>
    ''' Set by inicio for each group it processes, so it ends holding the idaprobacion of the last
    ''' group shown.
    ''' </summary>
    Public Property Idaprobacion() As Integer
        Get
            Return _idaprobacion
        End Get
        Set(ByVal value As Integer)
            _idaprobacion = value
        End Set
    End Property

    Public Property Codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property

    Public Property Importe() As Decimal
        Get
            Return _importe
        End Get
        Set(ByVal value As Decimal)
            _importe = value
        End Set
    End Property

    Public Property codigo_usuario() As String
        Get
            Return _codigo_usuario
        End Get
        Set(ByVal value As String)
            _codigo_usuario = value
        End Set
    End Property

    Private Sub btnAprobacion_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacion.ItemClick
        aprobar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag 0 marks the form as left without sending.
        Me.Tag = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps codigo_usuario in step with the picker's current code.
    ''' </summary>
    Private Sub cboUsuarios_Actualizado(ByVal Valor As String) Handles cboUsuarios.Actualizado
        codigo_usuario = cboUsuarios.Codigo
    End Sub

    Private Sub cboUsuarios_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUsuarios.KeyPress

        ' Enter in the picker sends at once, through the same checks as the toolbar button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then


            aprobar()

        End If
    End Sub

    Public Sub aprobar()

        Dim vautoriza_coleccion As New Collection

        ' aprobar is also reachable by Enter, so this check stops a disabled form from sending,
        ' for example after a setup error that may have left TB without columns.
        If Not btnAprobacion.Enabled Then Exit Sub

        Dim contador As Integer

        ' First pass: collects the displayed description of every tagged picker with a selected
        ' code; pickers with an empty Tag are ignored.
        For Each ctrl As Object In Me.Controls
            If TypeOf (ctrl) Is UC_Buscador_Nuevo Then
                If Len(ctrl.tag) > 0 Then
                    If ctrl.codigo <> "" Then
                        'leemos cada uno de los controles
                        contador = contador + 1
                        vautoriza_coleccion.Add(ctrl.descripcion, contador)
                    End If
                End If
            End If
        Next

        ' aprobadorUnico keeps each description once, in first-seen order, and is then used to
        ' count occurrences in the full list.
        Dim aprobadorUnico As New ArrayList

        For Each aprobador As Object In vautoriza_coleccion
            If Not aprobadorUnico.Contains(aprobador) Then
                aprobadorUnico.Add(aprobador)
            End If
        Next

        For Each aprobadorUnitario As Object In aprobadorUnico
            Dim cantidadAparece As Integer = 0
            For Each aprobador As Object In vautoriza_coleccion
                If aprobadorUnitario = aprobador Then cantidadAparece += 1
            Next
            ' Any description seen twice stops the send; for example pickers showing A, B, A give
            ' A a count of 2, raise the alert and leave TB untouched.
            If cantidadAparece > 1 Then
                AlertControl1.Show(Me, "Denegado", "El Aprobador " & aprobadorUnitario & " se encuentra repetido.", "", My.Resources.Resources.problema)
                Exit Sub
            End If
        Next

        Dim tags() As String
        Dim total As Integer

        ' Clearing rows, not columns, keeps the schema made by inicio, so a send retried after a
        ' refused one starts from an empty table.
        TB.Rows.Clear()

        For Each ctrl As Object In Me.Controls
            total = total + 1
            If TypeOf (ctrl) Is UC_Buscador_Nuevo Then
                If Len(ctrl.tag) > 0 Then

                    ' Tag holds requerido and nivel as set in inicio; "S,2" gives tags(0) = "S"
                    ' and tags(1) = "2".
                    tags = ctrl.tag.split(",")

                    'verificamos si es obligatorio

                    If tags(0) = "S" Then
                        ' A mandatory picker with no selection gets focus and aborts the send;
                        ' rows already added in this pass stay in TB until the next call clears
                        ' them, and Usuarios is not updated.
                        If ctrl.codigo = "" Then
                            AlertControl1.Show(Me, "Denegado", "Falto seleccionar el Aprobador Requerido.", "", My.Resources.Resources.problema)
                            ctrl.focus()
                            Exit Sub
                        End If
                    End If

                    If ctrl.codigo <> "" Then
                        'leemos cada uno de los controles

                        Dim roww As DataRow
                        roww = TB.NewRow


                        If ctrl.codigo = Nothing Then
                            AlertControl1.Show(Me, "Denegado", "Falto seleccionar a un aprobador", "", My.Resources.Resources.problema)
                            ctrl.focus()
                            Exit Sub
                        Else
                            roww("codigo_usuario") = ctrl.codigo
                            ' The email is read from the first row of the picker's loaded table,
                            ' so the selected user must be in row 0 of Tabla.
                            roww("email") = ctrl.Tabla.Rows(0)("email")
                            roww("usuario") = ctrl.descripcion
                            roww("requerido") = tags(0)
                            ' An empty level becomes 0 before being stored in the Int32 nivel
                            ' column.
                            roww("nivel") = IIf(tags(1) = "", 0, tags(1))

                            TB.Rows.Add(roww)

                        End If


                    End If

                End If
            End If
        Next

        ' Reached only when every picker passed its checks; Tag 1 marks that Usuarios holds the
        ' selection.
        Me.Usuarios = TB
        Me.Tag = 1
        Me.Close()


    End Sub

    Private Sub EnvioAprobacionMultiple_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Public Sub inicio()
        Try

            Dim cont As Integer = 0
            ' x is the top of the current row of controls; it starts at 43 and grows by 30 per
            ' group, so the second group's picker sits at y = 70 and its label at y = 72.
            Dim x As Integer = 43
            Dim xlabel As Integer = 0

            If ObligarEnvioAprobacion Then
                btnSalir.Enabled = False
            End If

            ' Each row's grupo and nivel overwrite the previous ones in the loop below, so with
            ' several rows only the last row's values are used.
            TBGrupo = Aprobaciones_BL.traerAprobadoresGrupoNivel(idorden)

            Dim grupo As Integer
            Dim nivel As Integer

            'Agregue los controles de Grupo y Aprobadores
            For Each row In TBGrupo.Rows

                grupo = row("grupo")
                nivel = row("nivel")

            Next

            TBAprobadores = Aprobaciones_BL.traerAprobadoresServicios(grupo, nivel)

            If TBAprobadores.Rows.Count = 0 Then
                Select Case General.CredencialSistema
                    Case General.eCredencial.CostosDeVenta
                        If Codigo_moneda = "01" Then
                            'Aprobacion de inventarios
                            TBAprobadores = Aprobaciones_BL.traerAprobadoresServicios(grupo, nivel)
                        End If
                    Case Else
                        If Codigo_moneda = "01" Then
                            TBAprobadores = Aprobaciones_BL.traerAprobadoresServicios(grupo, nivel)
                        Else
                            'aprobacion para otras monedas
                            'se cambio a la aprobacion en soles
                            TBAprobadores = Aprobaciones_BL.traerAprobadoresServicios(grupo, nivel)
                        End If
                End Select

            End If

            Dim idgrupo_aprobacion As Integer = 0

            ' A row is skipped only when its group equals the one just processed, so one picker
            ' per group results when the rows of a group arrive together.
            For Each row As DataRow In TBAprobadores.Rows


                If (idgrupo_aprobacion = row("idgrupo_aprobacion")) Then Continue For
                Dim filtroAprobadores As String = ""
                ' All rows of the current group are gathered for the picker filter, wherever they
                ' sit in the table.
                Dim filaAprobadores() As DataRow = TBAprobadores.Select("idgrupo_aprobacion='" & row("idgrupo_aprobacion") & "'")
                Dim iFila As Integer
                For iFila = 0 To filaAprobadores.Length - 1
                    Dim rowAprobadores As DataRow = filaAprobadores(iFila)
                    ' Builds a quoted, comma-separated list; for users u1 and u2 it ends as
                    ' 'u1','u2', and the trailing comma is cut off when Filtro is set.
                    filtroAprobadores = filtroAprobadores & "'" & rowAprobadores("codigo_usuario") + "',"
                Next

                idgrupo_aprobacion = CInt(row("idgrupo_aprobacion"))


                Idaprobacion = CInt(row("idaprobacion"))

                cont = cont + 1

                Dim combo As New UC_Buscador_Nuevo()
                combo.Agregar = False
                combo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
                combo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
                combo.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
                combo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
                combo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
                combo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
                combo.CargarTodo = True
                combo.Codigo = Nothing


                'aqui guardamos si es requerido y el nivel
                Dim cad As String = row("requerido") & "," & row("nivel")
                ' aprobar splits this string on the comma to read whether the picker is mandatory
                ' and its level.
                combo.Tag = cad

                combo.Descripcion = Nothing
                combo.Editar = False
                ' Restricts the picker to the group's users, for example codigo_usuario in
                ' ('u1','u2').
                combo.Filtro = "codigo_usuario in (" & filtroAprobadores.Substring(0, filtroAprobadores.Length - 1) & ")"


                combo.Flag_Masivo = False
                combo.Flag_Sede_Central = False
                combo.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
                combo.Location = New System.Drawing.Point(xlabel + 115, x - 3)

                combo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
                combo.Modulo = TelviZo.BusinessEntities.General.eModulo.SISTEMA
                combo.Mostrar_Codigo = False
                ' Names are numbered from 1 in group order.
                combo.Name = "cboaprobador" & CStr(cont)
                combo.Siguiente_Control = True
                combo.Size = New System.Drawing.Size(300, 22)
                combo.TabIndex = 0
                combo.Tabla = Nothing
                combo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Usuario
                combo.VerRegistro = True
                combo.Visible = True
                '**********************************************

                Dim label As New Label
                label.TextAlign = ContentAlignment.MiddleRight

                label.Text = row("nombre_grupo") & " :"

                label.Left = 0

                label.Top = x - 1
                'Nombre del grupo
                label.Width = 114
                label.BorderStyle = BorderStyle.None
                If General.CredencialSistema = General.eCredencial.CostosDeVenta Then
                    label.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                End If

                Dim label1 As New Label

                label1.AutoSize = True

                ' Only the value S marks a group as mandatory, matching the check in aprobar.
                If row("requerido") = "S" Then
                    label1.Text = "R:Aprobador Obligatorio"
                Else
                    label1.Text = ""

                End If


                label1.Left = 420
                label1.Top = x

                x = x + 30

                Me.Controls.Add(label1)
                Me.Controls.Add(label)
                Me.Controls.Add(combo)

                ' The form grows by 22 pixels per group while rows are spaced 30 apart.
                Me.Height = Me.Height + 22


            Next

            Dim c As DataColumn

            ' TB's schema is built only after all pickers are added, so an exception in the loop
            ' leaves TB without columns and aprobar is then held back by the disabled send button.
            c = New DataColumn
            c.DataType = System.Type.GetType("System.String")
            c.ColumnName = "codigo_usuario"
            TB.Columns.Add(c)
            '------------------------------------------------
            c = New DataColumn
            c.DataType = System.Type.GetType("System.String")
            c.ColumnName = "email"
            TB.Columns.Add(c)
            'Estos los agregamos por el ingreso al correo
            '------------------------------------------------

            c = New DataColumn
            c.DataType = System.Type.GetType("System.String")
            c.ColumnName = "requerido"
            TB.Columns.Add(c)

            c = New DataColumn
            c.DataType = System.Type.GetType("System.String")
            c.ColumnName = "usuario"
            TB.Columns.Add(c)

            c = New DataColumn
            c.DataType = System.Type.GetType("System.Int32")
            c.ColumnName = "nivel"
            TB.Columns.Add(c)

            TB.AcceptChanges()

        Catch ex As Exception
            ' Any setup error raises an alert and blocks sending. The form stays open with whatever
            ' pickers were already added, and can only be left through Salir.
            btnAprobacion.Enabled = False
            btnSalir.Enabled = True
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)

        End Try
    End Sub

End Class
