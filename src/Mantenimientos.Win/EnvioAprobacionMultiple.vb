' Lets the user pick one approver per approval group for an amount, then hands the picks back in
' the Usuarios table. The caller sets Importe, Codigo_moneda, ImporteOtraMoneda and
' ObligarEnvioAprobacion before showing the form, because the Load handler reads them to look up
' approvers and build one labelled picker per group. aprobar runs from the Aprobar button or from
' Enter in cboUsuarios. It checks the pickers, refills the shared TB table and stores it in
' Usuarios. The form's Tag gives the caller the outcome: 1 after a successful aprobar, 0 after
' Salir.
Imports DevExpress.XtraBars
Imports Mantenimientos.Win.frmComprasDetalle
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class EnvioAprobacionMultiple
    ''' <summary>
    ''' TBAprobadores holds the approver rows loaded in inicio. TB is the result table: inicio
    ''' defines its columns and aprobar refills its rows on each attempt.
    ''' </summary>
    Dim TBAprobadores As New DataTable, TB As New DataTable, _codigo_usuario As String
    Dim _importe, _importeOtraMoneda As Decimal, _codigo_moneda As String, _idaprobacion As Integer
    Dim _usuarios As New DataTable
    ''' <summary>
    ''' When true before load, Salir starts disabled, so the user cannot leave without confirming
    ''' unless loading fails.
    ''' </summary>
    Dim _obligarEnvioAprobacion As Boolean

    Public Property ImporteOtraMoneda() As Decimal
        Get
            Return _importeOtraMoneda
        End Get
        Set(value As Decimal)
            _importeOtraMoneda = value
        End Set
    End Property

    Public Property ObligarEnvioAprobacion() As Boolean
        Get
            Return _obligarEnvioAprobacion
        End Get
        Set(value As Boolean)
            _obligarEnvioAprobacion = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the form's result, one row per chosen approver. It is meaningful only after Tag has
    ''' been set to 1.
    ''' </summary>
    Public Property Usuarios() As DataTable
        Get
            Return _usuarios
        End Get
        Set(ByVal Value As DataTable)
            _usuarios = Value
        End Set
    End Property
    ''' <summary>
    ''' Set in inicio from each new group's row, so after loading it holds the idaprobacion of the
    ''' last group built.
    ''' </summary>
    Public Property Idaprobacion() As Integer
        Get
            Return _idaprobacion
        End Get
        Set(value As Integer)
            _idaprobacion = value
        End Set
    End Property


    Public Property Codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal Value As String)
            _codigo_moneda = Value
        End Set
    End Property
    Public Property Importe() As Decimal
        Get
            Return _importe
        End Get
        Set(ByVal Value As Decimal)
            _importe = Value
        End Set
    End Property
    Public Property codigo_usuario() As String
        Get
            Return _codigo_usuario
        End Get
        Set(ByVal Value As String)
            _codigo_usuario = Value
        End Set
    End Property

    Private Sub btnAprobacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacion.ItemClick
        aprobar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag 0 tells the caller that no approvers were chosen.
        Me.Tag = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps codigo_usuario in step with cboUsuarios. aprobar reads the generated pickers, not this
    ''' property.
    ''' </summary>
    Private Sub cboUsuarios_Actualizado(Valor As String) Handles cboUsuarios.Actualizado
        codigo_usuario = cboUsuarios.Codigo
    End Sub
    Private Sub cboUsuarios_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboUsuarios.KeyPress
        ' Enter in the user search runs the same checks as the Aprobar button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            aprobar()
        End If
    End Sub
    ''' <summary>
    ''' Checks the pickers in two passes. On any failed check it shows an alert and returns without
    ''' closing or setting Tag, so the user can correct the choice and retry.
    ''' </summary>
    Sub aprobar()

        Dim coleccion As Collection = New Collection
        Dim indice As Integer = 0
        ' tag, codigo and descripcion are resolved at run time on Object. Only pickers with a
        ' non-empty Tag take part, and inicio sets one on each picker it builds. Each selected
        ' description is stored under keys "1", "2" and so on.
        For Each item As Object In Me.Controls
            If TypeOf item Is UC_Buscador_Nuevo Then
                If Len(item.tag) > 0 Then
                    If item.codigo <> "" Then
                        indice = indice + 1
                        coleccion.Add(item.descripcion, CType(indice, String))
                    End If
                End If
            End If
        Next
        ' Repeats are judged by description. d keeps each distinct description once, then each is
        ' counted in coleccion. For example, A, B, A gives d = A, B and a count of 2 for A, so the
        ' send is refused.
        Dim d As New ArrayList
        For Each dato As Object In coleccion
            If Not (d.Contains(dato)) Then
                d.Add(dato)
            End If
        Next
        For Each valor As Object In d
            Dim conteo As Integer = 0
            For Each dato As Object In coleccion
                If valor = dato Then
                    conteo = conteo + 1
                End If

            Next
            If conteo > 1 Then
                AlertControl1.Show(Me, "Denegado", "El Aprobador " & valor & " se encuentra repetido.", "", My.Resources.problema)
                Exit Sub
            End If
        Next
        Dim nn As Integer
        ' Cleared so that a retry after a failed check does not keep rows from the earlier
        ' attempt.
        TB.Rows.Clear()
        For Each Ctrl As Object In Me.Controls
            nn = nn + 1
            If TypeOf Ctrl Is UC_Buscador_Nuevo Then
                If Len(Ctrl.tag) > 0 Then
                    ' Tag has the form requerido,nivel as set in inicio. For example, "S,2" gives
                    ' item(0) = "S" and item(1) = "2".
                    Dim item() As String = Ctrl.tag.split(",")
                    ' A group flagged S must have an approver. The first empty one gets the focus
                    ' and stops the whole send.
                    If item(0) = "S" Then
                        If Ctrl.codigo = "" Then
                            AlertControl1.Show(Me, "Denegado", "Falto seleccionar el Aprobador Requerido.", "", My.Resources.problema)
                            Ctrl.focus()
                            Exit Sub
                        End If
                    End If
                    ' An optional group left empty adds no row, so TB can have fewer rows than
                    ' there are groups.
                    If Ctrl.codigo <> "" Then
                        Dim row As DataRow = TB.NewRow
                        If Ctrl.codigo = Nothing Then
                            AlertControl1.Show(Me, "Denegado", "Falto seleccionar a un aprobador", "", My.Resources.problema)
                            Ctrl.focus()
                            Exit Sub
                        End If
                        row("codigo_usuario") = Ctrl.codigo
                        ' The email is taken from the first row of the picker's Tabla.
                        row("email") = Ctrl.Tabla.Rows(0)("email")
                        row("usuario") = Ctrl.descripcion
                        row("requerido") = item(0)
                        ' An empty nivel becomes 0. Otherwise the text, for example "2", is
                        ' converted into the Int32 nivel column.
                        row("nivel") = IIf(item(1) = "", 0, item(1))
                        TB.Rows.Add(row)
                    End If
                End If
            End If
        Next

        Usuarios = TB
        ' Tag 1 tells the caller that Usuarios now holds the selection.
        Me.Tag = 1

        Me.Close()
    End Sub

    Private Sub EnvioAprobacionMultiple_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    ''' <summary>
    ''' Builds one approver picker per approval group and the empty result table. A load error is
    ''' shown as an alert and leaves only Salir available, so the form can be closed without sending.
    ''' </summary>
    Sub inicio()
        Try
            Dim t As Integer = 0
            Dim b As Integer = 43
            Dim l As Integer = 0
            ' Disabling Salir makes confirming the only way out, unless the Catch below enables it
            ' again.
            If ObligarEnvioAprobacion Then
                btnSalir.Enabled = False
            End If
            ' Approvers are first looked up for the amount in its own currency code.
            TBAprobadores = Aprobaciones_BL.traerAprobadores(Importe, Codigo_moneda)
            ' If nothing matches, the lookup is retried with ImporteOtraMoneda under another code.
            ' Under SmartPymes only a "01" amount is retried, as "02". Otherwise "01" is retried
            ' as "02" and any other code as "01". If the retry also finds nothing, no pickers are
            ' built.
            If TBAprobadores.Rows.Count = 0 Then
                Select Case General.CredencialSistema
                    Case General.eCredencial.SmartPymes
                        If Codigo_moneda = "01" Then
                            TBAprobadores = Aprobaciones_BL.traerAprobadores(ImporteOtraMoneda, "02")
                        End If
                    Case Else
                        If Codigo_moneda = "01" Then
                            TBAprobadores = Aprobaciones_BL.traerAprobadores(ImporteOtraMoneda, "02")
                        Else
                            TBAprobadores = Aprobaciones_BL.traerAprobadores(ImporteOtraMoneda, "01")
                        End If
                End Select
            End If
            Dim grupo As Integer = 0
            ' A picker is built only when idgrupo_aprobacion differs from the previous row's
            ' value. The rows of a group therefore have to be adjacent to share a single picker.
            For Each Fila As DataRow In TBAprobadores.Rows
                '--AGREGA CONTROL AL GRUPO--------------'
                If grupo = Fila("idgrupo_aprobacion") Then
                Else
                    Dim usuario As String = ""
                    ' Gathers every user of the group into a quoted list. For example, users A and
                    ' B give "'A','B',".
                    For Each usu As DataRow In TBAprobadores.Select("idgrupo_aprobacion='" & Fila("idgrupo_aprobacion") & "'")
                        usuario = usuario + "'" & usu.Item("codigo_usuario") + "',"
                    Next
                    grupo = Fila("idgrupo_aprobacion")
                    Idaprobacion = Fila("idaprobacion")
                    t = t + 1
                    Dim cbo As New UC_Buscador_Nuevo
                    cbo.Agregar = False
                    cbo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
                    cbo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
                    cbo.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
                    cbo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
                    cbo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
                    cbo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
                    cbo.CargarTodo = True
                    cbo.Codigo = Nothing
                    ' requerido and nivel travel in the Tag because aprobar reads them back from
                    ' it.
                    cbo.Tag = Fila("requerido") & "," & Fila("nivel")
                    cbo.Descripcion = Nothing
                    cbo.Editar = False
                    ' Cutting the trailing comma turns "'A','B'," into the filter codigo_usuario
                    ' in ('A','B'), so the picker offers only that group's users.
                    cbo.Filtro = "codigo_usuario in (" + usuario.Substring(0, usuario.Length - 1) + ")"
                    cbo.Flag_Masivo = False
                    cbo.Flag_Sede_Central = False
                    cbo.Fuente = New Font("Tahoma", 8.25!)
                    ' Rows start at top 43 and move down 30 per group. The label sits at left 0
                    ' with width 114, the picker at x 115 and 3 pixels higher, and the marker text
                    ' at x 420. The second group's row therefore starts at 73.
                    cbo.Location = New Point(l + 115, b - 3)
                    cbo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
                    cbo.Modulo = General.eModulo.Aprobacion
                    cbo.Mostrar_Codigo = False
                    cbo.Name = "cboaprobador" & t
                    cbo.Siguiente_Control = True
                    cbo.Size = New Size(300, 22)
                    cbo.TabIndex = 0
                    cbo.Tabla = Nothing
                    cbo.TipoBusqueda = General.eBusqueda_Nuevo.Selecciona_Usuario
                    cbo.VerRegistro = True
                    cbo.Visible = True
                    Dim lbl As New Windows.Forms.Label With {
                        .TextAlign = ContentAlignment.MiddleRight,
                        .Text = Fila("nombre_grupo") & " :",
                        .Left = 0,
                        .Top = b - 1,
                        .Width = 114,
                        .BorderStyle = BorderStyle.None
                        }
                    If General.CredencialSistema = General.eCredencial.SmartPymes Then
                        lbl.Font = New Font("Microsoft Sans Serif", 6.5!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    End If
                    Dim lbl2 As New Windows.Forms.Label With {
                        .AutoSize = True
                        }
                    If Fila("requerido") = "S" Then
                        lbl2.Text = "R:Aprobador Obligatorio"
                    Else
                        lbl2.Text = ""
                    End If
                    lbl2.Left = 420
                    lbl2.Top = b
                    b = b + 30
                    Me.Controls.Add(lbl2)
                    Me.Controls.Add(lbl)
                    Me.Controls.Add(cbo)
                    ' The form grows by 22 pixels for each group built.
                    Me.Height = Me.Height + 22
                End If
            Next
            ' TB's columns are defined only after the pickers are built. An exception earlier in
            ' inicio therefore leaves TB without columns, and Aprobar is then disabled.
            Dim cRequerido As New DataColumn
            cRequerido.DataType = Type.GetType("System.String")
            cRequerido.ColumnName = "codigo_usuario"
            TB.Columns.Add(cRequerido)
            cRequerido = New DataColumn
            cRequerido.DataType = Type.GetType("System.String")
            cRequerido.ColumnName = "email"
            TB.Columns.Add(cRequerido)
            cRequerido = New DataColumn
            cRequerido.DataType = Type.GetType("System.String")
            cRequerido.ColumnName = "requerido"
            TB.Columns.Add(cRequerido)
            cRequerido = New DataColumn
            cRequerido.DataType = Type.GetType("System.String")
            cRequerido.ColumnName = "usuario"
            TB.Columns.Add(cRequerido)
            cRequerido = New DataColumn
            cRequerido.DataType = Type.GetType("System.Int32")
            cRequerido.ColumnName = "nivel"
            TB.Columns.Add(cRequerido)
            TB.AcceptChanges()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            ' Re-enabling Salir overrides the ObligarEnvioAprobacion setting applied at the start.
            btnAprobacion.Enabled = False
            btnSalir.Enabled = True
        End Try
    End Sub
End Class
