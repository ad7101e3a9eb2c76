' A search box for one chosen kind of record. Text typed into the popTexto pop-up editor is sent,
' together with Filtro, to Busqueda_Nuevo_BL.Listar. When exactly one row comes back it becomes
' the pick at once; when several come back they are shown in the pop-up grid for the user to
' choose from. Buscar is the hub: Enter in the box, opening the pop-up and assigning Codigo all
' lead to it, and it leaves the chosen key, display text and rows in _Codigo, _Descripcion and
' _Tabla before raising Actualizado. Busqueda_Nuevo_BL.Obtener supplies the key and display column
' names for TipoBusqueda, which Buscar, Seleccionar and Agregar_Masivo use to read rows of the
' last list kept in TB. With Flag_Masivo on, the grid's ok check column lets several rows be
' ticked, and Agregar_Masivo hands them all over through Tabla; otherwise a double click or Enter
' picks a single row.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing

''' <summary>
''' The control sits over popTexto and takes its size. Its working state is the current pick
''' (_Codigo, _Descripcion, _Tabla), the last list TB and the column metadata BE, and each call to
''' Buscar replaces all of it.
''' </summary>
Public Class UC_Buscador_Nuevo
    ''' <summary>
    ''' Raised with the chosen key after every change of selection: a single-row result, a grid
    ''' pick, a mass pick, a search with no rows (carrying an empty string) and Limpiar (carrying
    ''' Nothing) unless ActivaLimpiarSinBusqueda is set.
    ''' </summary>
    Public Event Actualizado(ByVal Valor As String)
    ''' <summary>
    ''' Raised whenever the box's text changes and on every attempt to open the pop-up, before any
    ''' search for that attempt runs.
    ''' </summary>
    Public Event Cambiando_Valor()
    ''' <summary>
    ''' Replaced by Busqueda_Nuevo_BL.Obtener at the start of every Buscar and traerUnico. Its
    ''' ValueMember and DisplayMember name the key and display columns that the code reads from TB
    ''' and from the picked rows.
    ''' </summary>
    Dim BE As New Busqueda_Nuevo_BE
    ''' <summary>
    ''' Decides both which metadata Obtener returns and which Select Case branch in Buscar chooses
    ''' the visible grid columns.
    ''' </summary>
    Public Property TipoBusqueda As eBusqueda_Nuevo
    ''' <summary>
    ''' The table from the last Listar call. Seleccionar, Agregar_Masivo, Marcar_Todo and
    ''' DesMarcar_Todo all read it, so they depend on at least one Buscar having run first.
    ''' </summary>
    Dim TB As DataTable
    ''' <summary>
    ''' True only around the ShowPopup call inside Buscar, so popTexto_QueryPopUp lets that opening
    ''' through without running a second search on top of the one that just loaded the grid.
    ''' </summary>
    Dim Mostrar As Boolean = False
    ''' <summary>
    ''' Read back from popTexto, but a new font is applied to both the box and the grid so the
    ''' pop-up list matches the text.
    ''' </summary>
    Public Property Fuente As Font
        Get
            Return popTexto.Font
        End Get
        Set(ByVal value As Font)
            popTexto.Font = value
            GridControl1.Font = value
        End Set
    End Property
    Public Property VerRegistro As Boolean
    Public Property Agregar As Boolean
    Public Property Editar As Boolean
    ''' <summary>
    ''' When True, the box shows "code - description" instead of the description alone.
    ''' popTexto_KeyUp builds the same form to tell whether the text still matches the held code.
    ''' </summary>
    Public Property Mostrar_Codigo As Boolean
    ''' <summary>
    ''' Extra where-text. In a direct search it is joined to the key condition with AND; in a text
    ''' search it goes to Listar as is. Empty or Nothing means no extra condition.
    ''' </summary>
    Public Property Filtro As String
    ''' <summary>
    ''' Allows an empty box, or a box already showing a picked record, to list every record when the
    ''' pop-up opens or, for an empty box, when Enter is pressed. Without it those cases load
    ''' nothing and the pop-up stays shut.
    ''' </summary>
    Public Property CargarTodo As Boolean
    ''' <summary>
    ''' Passed unchanged to every Listar call, in both direct and text searches.
    ''' </summary>
    Public Property Flag_Sede_Central As Boolean
    Private _Flag_Masivo As Boolean
    ''' <summary>
    ''' Turning mass mode on or off also shows or hides the add, mark-all and unmark-all buttons and
    ''' the grid's editing. Buscar then narrows editing to the ok check column alone.
    ''' </summary>
    Public Property Flag_Masivo As Boolean
        Get
            Return _Flag_Masivo
        End Get
        Set(ByVal value As Boolean)
            _Flag_Masivo = value
            btnAgregar.Visible = value
            btnMarcar.Visible = value
            btnDesMarcar.Visible = value
            ' Without an editable view the ok check boxes could not be ticked, and Agregar_Masivo
            ' would find no rows to hand over.
            GridView1.OptionsBehavior.Editable = value
        End Set
    End Property
    Public Property Modulo As eModulo
    ''' <summary>
    ''' When True (the default set in New), a pick made with Enter or a double click is followed by
    ''' a TAB keystroke, so focus moves to the next control on the form.
    ''' </summary>
    Public Property Siguiente_Control As Boolean
    ''' <summary>
    ''' Assigning a key runs a direct search on it at once. That search may raise Actualizado,
    ''' rewrite the box's text and replace _Codigo with the value read from the found row.
    ''' </summary>
    Public Property Codigo As String
        Get
            Return _Codigo
        End Get
        Set(value As String)
            _Codigo = value
            ' An empty key and the key "0" never query; they only close the pop-up, leaving the
            ' text, description and Tabla as they were.
            If value <> "" And value <> "0" Then
                Call Buscar(True, value)
            Else
                popTexto.ClosePopup()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Setting the description only stores it. The box's text is not changed until the next pick,
    ''' search or Limpiar.
    ''' </summary>
    Public Property Descripcion As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal value As String)
            _Descripcion = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the rows of the current pick: the single row after a one-row result, the rows sharing
    ''' the picked key after a grid pick, every ticked row after Agregar_Masivo, an empty table with
    ''' the list's columns after a search with no match, and Nothing after Limpiar.
    ''' </summary>
    Public Property Tabla As DataTable
        Get
            Return _Tabla
        End Get
        Set(value As DataTable)
            _Tabla = value
        End Set
    End Property
    ''' <summary>
    ''' Emptying the box drops the current pick through Limpiar before listeners hear
    ''' Cambiando_Valor; any other edit only raises Cambiando_Valor and keeps the held code.
    ''' </summary>
    Private Sub popTexto_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles popTexto.EditValueChanged
        If CStr(popTexto.EditValue) = "" Then
            Call Limpiar()
        End If

        RaiseEvent Cambiando_Valor()
    End Sub
    ''' <summary>
    ''' Enter in the box chooses a kind of search from the text. Empty text lists everything, but
    ''' only with CargarTodo. Text that still equals the current pick reloads that key directly. Any
    ''' other text is used as a search string.
    ''' </summary>
    Private Sub popTexto_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles popTexto.KeyUp
        If e.KeyCode = Keys.Enter Then
            If popTexto.EditValue = "" Then

                '-- SI NO HAY VALOR EN EL TEXTO FILTRO Y SE CARGA TODO SENCILLAMENTE SE MUESTRA TODO


                If _CargarTodo Then
                    ' Cadena is empty here, so Listar receives no search text and Filtro alone
                    ' limits the list.
                    Buscar(False, popTexto.EditValue)
                End If
            Else
                ' The held code is reused only while the box shows exactly the text a pick would
                ' have written. For example, with Mostrar_Codigo on, code 15 and description Lima,
                ' the text "15 - Lima" reruns the exact key search, while an edited "Lim" falls to
                ' the text search below.
                If (_Codigo <> "") And IIf(_Mostrar_Codigo, _Codigo & " - " & _Descripcion, _Descripcion) = popTexto.EditValue Then

                    '-- SI YA EXISTE EL CODIGO SE CARGA DIRECTAMENTE EL % BUSQUEDA DIRECTA%

                    Call Buscar(True, _Codigo)
                Else
                    ' A single match is taken straight away. Several matches fill the grid and
                    ' open the pop-up; no match clears the pick.
                    Call Buscar(False, popTexto.EditValue)
                End If
            End If
            ' Runs after every Enter in the box, whatever the search found and even when nothing
            ' was searched.
            If _Siguiente_Control Then
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Decides whether the pop-up may open, loading its list first when needed. Setting e.Cancel
    ''' keeps it closed whenever there is nothing left to choose.
    ''' </summary>
    Private Sub popTexto_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles popTexto.QueryPopUp
        Try
            ' Raised on every attempt, including the nested attempt caused by Buscar's own
            ' ShowPopup, before any test below.
            RaiseEvent Cambiando_Valor()

            ' When Buscar opened the pop-up itself, the list is already loaded and the opening is
            ' allowed as it is.
            If Not Mostrar Then
                ' With this flag set, no search runs and the pop-up is not cancelled, so it opens
                ' on whatever the grid already holds.
                If ActivaLimpiarSinBusqueda Then
                    Exit Sub
                End If
                If popTexto.EditValue = "" Then
                    If _CargarTodo Then
                        ' A multi-row result opens the pop-up from inside Buscar while this
                        ' opening is still being decided. A zero-row result is not cancelled
                        ' below, so the pop-up opens on the cleared grid.
                        Call Buscar(False, popTexto.EditValue)
                        ' One row has already been taken as the pick by Buscar, so there is no
                        ' list to show and the opening is cancelled.
                        If TB.Rows.Count = 1 Then
                            e.Cancel = True
                        End If
                    Else
                        ' An empty box without CargarTodo has nothing to search for, so the pop-up
                        ' stays shut.
                        e.Cancel = True
                    End If
                Else
                    ' Text with no held code is treated as a search string, exactly as Enter would
                    ' treat it.
                    If _Codigo = "" Then
                        Call Buscar(False, popTexto.EditValue)
                        If TB.Rows.Count = 1 Then
                            e.Cancel = True
                        End If
                    Else
                        ' The box already shows a picked record, so its text is not used as a
                        ' filter. With CargarTodo the full list is loaded instead; without it the
                        ' pop-up stays closed.
                        If _CargarTodo Then
                            Call Buscar(False, "")
                            If TB.Rows.Count = 1 Then
                                e.Cancel = True
                            End If
                        Else
                            e.Cancel = True
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure, including the plain Exception that Buscar rethrows, keeps the pop-up
            ' closed and is shown to the user instead of reaching the caller.
            e.Cancel = True
            XtraMessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub popTexto_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles popTexto.SizeChanged
        ' The control's own size always follows the box, so every change in popTexto's width or
        ' height becomes the control's size as well.
        Me.Size = popTexto.Size
    End Sub
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.DoubleClick
        ' In mass mode a double click picks nothing, leaving the grid to its editable check
        ' column; picks are made through Agregar_Masivo instead.
        If Not _Flag_Masivo Then
            Seleccionar()
            If Me._Siguiente_Control Then
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub
    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAgregar.Click
        Agregar_Masivo()
    End Sub
    Private Sub btnMarcar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMarcar.Click
        Marcar_Todo()
    End Sub
    Private Sub btnDesMarcar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDesMarcar.Click
        Me.DesMarcar_Todo()
    End Sub
    ''' <summary>
    ''' Grid shortcuts: M marks all, D unmarks all and F5 adds the ticked rows, and each of those
    ''' routines does nothing unless Flag_Masivo is on. KeyData must equal the bare key, so the same
    ''' key held with Shift or Ctrl does not match.
    ''' </summary>
    Private Sub GridView1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GridView1.KeyDown
        If e.KeyData = Keys.M Then
            Marcar_Todo()
        ElseIf e.KeyData = Keys.D Then
            DesMarcar_Todo()
        ElseIf e.KeyData = Keys.F5 Then
            Agregar_Masivo()
        ElseIf e.KeyData = Keys.Enter Then
            ' In mass mode Enter does nothing here, which leaves F5 or the add button as the way
            ' to hand over ticked rows.
            If Not _Flag_Masivo Then
                Seleccionar()
                If Me._Siguiente_Control Then
                    SendKeys.Send("{TAB}")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Drops the current pick, empties the box and, unless ActivaLimpiarSinBusqueda is set, tells
    ''' listeners that the pick is gone.
    ''' </summary>
    Public Sub Limpiar()
        ' Limpiar sets the code to Nothing, whereas a search with no match sets it to an empty
        ' string. Listeners of Actualizado receive whichever of the two applies.
        _Codigo = Nothing
        _Descripcion = ""
        _Tabla = Nothing
        ' Emptying a box that held text also raises popTexto.EditValueChanged, whose handler calls
        ' Limpiar again. Listeners may therefore receive Actualizado more than once for a single
        ' call.
        popTexto.EditValue = ""
        ' With ActivaLimpiarSinBusqueda set, the clearing is silent and Actualizado is not raised.
        If ActivaLimpiarSinBusqueda Then

        Else
            RaiseEvent Actualizado(_Codigo)
        End If
    End Sub
    Private _Codigo As String
    Private _Descripcion As String
    Private _Tabla As DataTable
    ''' <summary>
    ''' When True, Limpiar clears without raising Actualizado, and popTexto_QueryPopUp opens the
    ''' pop-up without searching.
    ''' </summary>
    Property ActivaLimpiarSinBusqueda As Boolean
    ''' <summary>
    ''' With Busqueda_Directa True, Cadena is a key value compared for equality in the key column.
    ''' With it False, Cadena is search text handed to Listar. Zero rows clear the pick, one row
    ''' becomes the pick, and more rows are bound to the grid, which opens only for a text search.
    ''' </summary>
    Public Sub Buscar(ByVal Busqueda_Directa As Boolean, ByVal Cadena As String, Optional ByVal Ind As Integer = 0)
        Try
            ' The metadata is reloaded on every call, so a change of TipoBusqueda between searches
            ' takes effect on the next one.
            BE = Busqueda_Nuevo_BL.Obtener(_TipoBusqueda)
            ' Unbinding and clearing the columns first leaves the grid empty whenever the search
            ' ends with zero or one row. On the next bind the columns are generated again from
            ' TB's own columns.
            GridControl1.DataSource = Nothing
            GridView1.Columns.Clear()
            'Ejecuta la carga de datos.
            If Busqueda_Directa Then
                ' Doubling single quotes keeps the key inside its quoted literal; a key AB'1
                ' becomes 'AB''1' in the condition.
                Cadena = Replace(Cadena, "'", "''")
                ' For these two kinds the key column is qualified with the alias a. For example, a
                ' ValueMember of codigo_producto with key 100 and Filtro "a.estado=1" gives
                ' "a.estado=1 AND a.codigo_producto='100'".
                If Me.TipoBusqueda = eBusqueda_Nuevo.Productos_Venta Then
                    TB = Busqueda_Nuevo_BL.Listar("", IIf(_Filtro = "" Or _Filtro Is Nothing, "a." & BE.ValueMember & "='" & Cadena & "'", _Filtro & " AND a." & BE.ValueMember & "='" & Cadena & "'") _
                                                        , _TipoBusqueda, _Flag_Sede_Central, _Flag_Masivo)
                ElseIf Me.TipoBusqueda = eBusqueda_Nuevo.Clientes Then
                    TB = Busqueda_Nuevo_BL.Listar("", IIf(_Filtro = "" Or _Filtro Is Nothing, "a." & BE.ValueMember & "='" & Cadena & "'", _Filtro & " AND a." & BE.ValueMember & "='" & Cadena & "'") _
                                                        , _TipoBusqueda, _Flag_Sede_Central, _Flag_Masivo)
                Else
                    ' idpersona is qualified with the alias only for the length of the Listar
                    ' call; other key names are used exactly as Obtener gave them.
                    If BE.ValueMember = "idpersona" Then BE.ValueMember = "a.idpersona"
                    TB = Busqueda_Nuevo_BL.Listar("", IIf(_Filtro = "" Or _Filtro Is Nothing, BE.ValueMember & "='" & Cadena & "'", _Filtro & " AND " & BE.ValueMember & "='" & Cadena & "'") _
                                                    , _TipoBusqueda, _Flag_Sede_Central, _Flag_Masivo)
                    ' The bare name must come back because the single-row branch below and
                    ' Seleccionar read row items by BE.ValueMember, and the returned table has no
                    ' column called a.idpersona.
                    If BE.ValueMember = "a.idpersona" Then BE.ValueMember = "idpersona"
                End If
            Else
                ' In a text search, Cadena and Filtro go to Listar unchanged, and the matching
                ' rule belongs to Listar.
                TB = Busqueda_Nuevo_BL.Listar(Cadena, _Filtro, _TipoBusqueda, _Flag_Sede_Central, _Flag_Masivo)
            End If

            'Cuando no hay registros o solo hay uno
            If TB.Rows.Count = 0 Then
                ' No match clears the pick. With Mostrar_Codigo on, the box then reads " - ";
                ' otherwise it is empty. Actualizado carries an empty string.
                _Codigo = ""
                _Descripcion = ""
                ' Copy keeps the columns, so Tabla is an empty table with the list's schema rather
                ' than Nothing.
                _Tabla = TB.Copy
                If _Mostrar_Codigo Then
                    popTexto.EditValue = _Codigo & " - " & _Descripcion
                Else
                    popTexto.EditValue = _Descripcion
                End If
                RaiseEvent Actualizado(_Codigo)
            ElseIf TB.Rows.Count = 1 Then
                ' The key and display values are turned into strings on assignment. For key 001
                ' and description Tornillo, the box then shows "001 - Tornillo" with
                ' Mostrar_Codigo on, or just "Tornillo".
                _Codigo = TB.Rows(0).Item(BE.ValueMember)
                _Descripcion = TB.Rows(0).Item(BE.DisplayMember)
                ' Copy gives Tabla a table of its own, so a later search that replaces TB leaves
                ' the pick's rows intact.
                _Tabla = TB.Copy

                If _Mostrar_Codigo Then
                    popTexto.EditValue = _Codigo & " - " & _Descripcion
                Else
                    popTexto.EditValue = _Descripcion
                End If
                RaiseEvent Actualizado(_Codigo)
            Else
                'Asignamos el dataSource
                GridControl1.DataSource = TB
                'Ajustamos el tamaño de las columnas                
                GridView1.BestFitColumns()
                ' With several rows, every generated column is set up for filtering, editing and
                ' visibility before the list is shown.
                For Each col As GridColumn In GridView1.Columns
                    ' The grid's auto filter row then matches any cell that contains the typed
                    ' text anywhere, not only at its start.
                    col.OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
                    ' In mass mode only the ok column is editable and uses the check editor. Every
                    ' other column, and every column in single mode, is read-only.
                    If _Flag_Masivo Then
                        If col.FieldName = "ok" Then
                            col.ColumnEdit = check
                            col.OptionsColumn.AllowEdit = True
                        Else
                            col.OptionsColumn.AllowEdit = False
                        End If
                    Else
                        col.OptionsColumn.AllowEdit = False
                    End If
                    ' Each kind of search shows only the column names listed for it. A kind with
                    ' no Case here keeps every generated column visible, and a listed name that TB
                    ' lacks simply matches nothing. Vendedor_Documento_Distribuido and
                    ' USUARIO_KEOP do not list ok, so that column stays hidden for them even in
                    ' mass mode.
                    Select Case _TipoBusqueda
                        Case eBusqueda_Nuevo.Productos
                            If col.FieldName = "ok" Or col.FieldName = "codigo_producto" Or col.FieldName = "producto" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Personal
                            If col.FieldName = "ok" Or col.FieldName = "codigo_trabajador" Or col.FieldName = "trabajador" Or col.FieldName = "dni" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Auxiliares
                            If col.FieldName = "ok" Or col.FieldName = "codigo_auxiliar" Or col.FieldName = "auxiliar" Or col.FieldName = "identidad" Or col.FieldName = "numero_identidad" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Vendedores
                            If col.FieldName = "ok" Or col.FieldName = "codigo_vendedor" Or col.FieldName = "vendedor" Or col.FieldName = "documento_identidad" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Productos_Stock
                            If col.FieldName = "ok" Or col.FieldName = "codigo_producto" _
                            Or col.FieldName = "unidad_medida" _
                            Or col.FieldName = "precio" Or col.FieldName = "dscto" _
                            Or col.FieldName = "stock" _
                            Or col.FieldName = "producto" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Centro_Costo
                            If col.FieldName = "ok" Or col.FieldName = "centro_costo" Or col.FieldName = "descripcion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Almacenes
                            If col.FieldName = "ok" Or col.FieldName = "codigo_almacen" Or col.FieldName = "almacen" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Area_Trabajo
                            If col.FieldName = "ok" Or col.FieldName = "area_trabajo" Or col.FieldName = "descripcion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.codigo_admision
                            If col.FieldName = "ok" Or col.FieldName = "codigo_admision" Or col.FieldName = "alumno" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Proyecto
                            If col.FieldName = "idproyecto" Or col.FieldName = "ok" Or col.FieldName = "proyecto" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.partida
                            If col.FieldName = "ok" Or col.FieldName = "partida" Or col.FieldName = "partida_nombre" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Tipo_Documento_Identidad
                            If col.FieldName = "ok" Or col.FieldName = "codigo_documento" Or col.FieldName = "documento" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Conceptos_Contables
                            If col.FieldName = "ok" Or col.FieldName = "codigo_concepto" Or col.FieldName = "descripcion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Plan_Contable
                            If col.FieldName = "ok" Or col.FieldName = "cuenta" Or col.FieldName = "descripcion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Comprobante
                            If col.FieldName = "ok" Or col.FieldName = "doc" Or col.FieldName = "fecha" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Ubigeo
                            If col.FieldName = "ok" Or col.FieldName = "codigo_ubigeo" Or col.FieldName = "ubicacion_geografica" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Tipo_Sustento_Tributario
                            If col.FieldName = "ok" Or col.FieldName = "codigo_sustento" Or col.FieldName = "tipo_sustento" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Tipo_Retencion
                            If col.FieldName = "ok" Or col.FieldName = "codigo_concepto_retencion" Or col.FieldName = "concepto_retencion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Movimiento_Almacen
                            If col.FieldName = "ok" Or col.FieldName = "codigo_movimiento" Or col.FieldName = "movimiento_almacen" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Clientes
                            ' The client list shows idpersona under its bare column name, the same
                            ' name the direct search restores after qualifying it.
                            If col.FieldName = "ok" Or col.FieldName = "idpersona" Or col.FieldName = "descripcion" Or col.FieldName = "identidad" Or col.FieldName = "numero_identidad" Or col.FieldName = "MINICODIGO" Or col.FieldName = "direccion_entrega_cliente" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.CLIENTE_CONTACTO
                            If col.FieldName = "ok" Or col.FieldName = "idpersona" Or col.FieldName = "nombre_comercial" Or col.FieldName = "descripcion" Or col.FieldName = "identidad" Or col.FieldName = "numero_identidad" Or col.FieldName = "direccion_entrega_cliente" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Naturaleza_Compra_Venta
                            If col.FieldName = "ok" Or col.FieldName = "codigo_naturaleza" Or col.FieldName = "descripcion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Funcion_Comprobante
                            If col.FieldName = "ok" Or col.FieldName = "codigo_funcion" Or col.FieldName = "descripcion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Conductor
                            If col.FieldName = "ok" Or col.FieldName = "codigo_transportista" Or col.FieldName = "transportista" Or col.FieldName = "identidad" Or col.FieldName = "numero_identidad" Or col.FieldName = "placa" Or col.FieldName = "vehiculo" Or col.FieldName = "conductor" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Almacenes_Ruta
                            If col.FieldName = "ok" Or col.FieldName = "idalmacen" Or col.FieldName = "almacen" Or col.FieldName = "Dirección" Or col.FieldName = "Abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If

                        Case eBusqueda_Nuevo.Movimiento
                            If col.FieldName = "ok" Or col.FieldName = "movimiento_almacen" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Documento_Cronograma
                            If col.FieldName = "ok" Or col.FieldName = "codigo_producto" Or col.FieldName = "U.M." Or col.FieldName = "producto" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Anexos
                            If col.FieldName = "ok" Or col.FieldName = "doc" Or col.FieldName = "fecha_documento" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Anexo_Correlativo
                            If col.FieldName = "ok" Or col.FieldName = "anexo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Tipo_Anexos
                            If col.FieldName = "ok" Or col.FieldName = "tipoanexo" Or col.FieldName = "abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Vendedor_Documento_Distribuido
                            If col.FieldName = "idvendedor" Or col.FieldName = "vendedor" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Personal_Naturales
                            If col.FieldName = "ok" Or col.FieldName = "idpersona" Or col.FieldName = "persona" Or col.FieldName = "identidad" Or col.FieldName = "numero_identidad" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Moneda_Bancos
                            If col.FieldName = "ok" Or col.FieldName = "codigo_moneda" Or col.FieldName = "moneda" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Productos_Stock_Negativo
                            If col.FieldName = "ok" Or col.FieldName = "codigo_producto" Or col.FieldName = "abreviado" Or col.FieldName = "Stock" Or col.FieldName = "producto" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Usuario
                            If col.FieldName = "ok" Or col.FieldName = "codigo_usuario" Or col.FieldName = "Nombre" Or col.FieldName = "Cargo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Forma_Pago
                            If col.FieldName = "ok" Or col.FieldName = "codigo_forpag" Or col.FieldName = "forma_pago" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.SUCURSALES
                            If col.FieldName = "ok" Or col.FieldName = "idsucursal" Or col.FieldName = "sucursal" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.LUGAR_ENTREGA
                            If col.FieldName = "ok" Or col.FieldName = "idLugarEntrega" Or col.FieldName = "ciudad" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.MAQUINARIA_AGROPECUARIA
                            If col.FieldName = "ok" Or col.FieldName = "idmaquinaria" Or col.FieldName = "Serie" Or col.FieldName = "Descripcion" Or col.FieldName = "Marca" Or col.FieldName = "Codigo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.BUSQUEDA_PEDIDO_DISTRIBUCION
                            If col.FieldName = "ok" Or col.FieldName = "iddistribucion" Or col.FieldName = "documento" Or col.FieldName = "vendedor" Or col.FieldName = "fecha_emision" Or col.FieldName = "observaciones" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.CLUSTER
                            If col.FieldName = "ok" Or col.FieldName = "idcluster" Or col.FieldName = "cluster" Or col.FieldName = "abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.CANAL
                            If col.FieldName = "ok" Or col.FieldName = "idcanal" Or col.FieldName = "canal" Or col.FieldName = "abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.TIPO_NEGOCIO
                            If col.FieldName = "ok" Or col.FieldName = "idtipo_negocio" Or col.FieldName = "tipo_negocio" Or col.FieldName = "abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.TIPO_CLIENTE
                            If col.FieldName = "ok" Or col.FieldName = "idtipo_cliente" Or col.FieldName = "tipo_cliente" Or col.FieldName = "abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.GARANTIA
                            If col.FieldName = "ok" Or col.FieldName = "idgarantia" Or col.FieldName = "garantia" Or col.FieldName = "abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.ZONA
                            If col.FieldName = "ok" Or col.FieldName = "idzona" Or col.FieldName = "zona" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.RELACION_VENDEDOR_RUTA
                            If col.FieldName = "ok" Or col.FieldName = "idruta" Or col.FieldName = "ruta" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.MODULOS
                            If col.FieldName = "ok" Or col.FieldName = "idmodulo" Or col.FieldName = "modulo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.PLANTILLAS_CORREO
                            If col.FieldName = "ok" Or col.FieldName = "idplantilla" Or col.FieldName = "plantilla" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.PRECIOS_ESTANDAR
                            If col.FieldName = "ok" Or col.FieldName = "idprecio" Or col.FieldName = "descripcion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.CanalVenta
                            If col.FieldName = "ok" Or col.FieldName = "idcanal" Or col.FieldName = "canal" Or col.FieldName = "abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.LISTA_PRECIO_PRODUCTOS
                            If col.FieldName = "ok" Or col.FieldName = "idlista" Or col.FieldName = "lista" Or col.FieldName = "moneda" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Listado_Productos_Especiales
                            If col.FieldName = "ok" Or col.FieldName = "codigo_producto" Or col.FieldName = "abreviado" Or col.FieldName = "Stock" Or col.FieldName = "Oferta" Or col.FieldName = "En Oferta" _
                            Or col.FieldName = "producto" Or col.FieldName = "Precio" Or col.FieldName = "Dscto" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.FACTORES_CALCULO
                            If col.FieldName = "ok" Or col.FieldName = "idfactor" Or col.FieldName = "factor" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Centro_Costo_Contratos
                            If col.FieldName = "ok" Or col.FieldName = "centro_costo" Or col.FieldName = "idfactor" Or col.FieldName = "peso" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Plan_Contable
                            If col.FieldName = "ok" Or col.FieldName = "idplancontable" Or col.FieldName = "anio" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Caracteristica
                            If col.FieldName = "ok" Or col.FieldName = "idcaracteristica" Or col.FieldName = "caracteristica" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Item
                            If col.FieldName = "ok" Or col.FieldName = "iditem" Or col.FieldName = "item" Or col.FieldName = "abreviado" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Insumos
                            If col.FieldName = "ok" Or col.FieldName = "codigo_insumos_linea_proveedor" Or col.FieldName = "descripcion" Or col.FieldName = "composicion" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Diseno
                            If col.FieldName = "ok" Or col.FieldName = "codigo_diseno_proveedor" Or col.FieldName = "codigo" Or col.FieldName = "diseno" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Tejido
                            If col.FieldName = "ok" Or col.FieldName = "codigo_tejido" Or col.FieldName = "tejido" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Despacho
                            If col.FieldName = "ok" Or col.FieldName = "codigo_despacho" Or col.FieldName = "usuario" Or col.FieldName = "glosa" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Impresoras
                            If col.FieldName = "ok" Or col.FieldName = "idimpresora" Or col.FieldName = "marca" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Tipo_Tarjeta
                            If col.FieldName = "ok" Or col.FieldName = "idtipotarjeta" Or col.FieldName = "nombre" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Importacion_Concepto
                            If col.FieldName = "ok" Or col.FieldName = "idimportacion_concepto" Or col.FieldName = "concepto" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Marca_Vehiculo
                            If col.FieldName = "ok" Or col.FieldName = "idmarca_vehiculo" Or col.FieldName = "marca" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Tipo_Vehiculo
                            If col.FieldName = "ok" Or col.FieldName = "idtipo_vehiculo" Or col.FieldName = "tipo_vehiculo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Modelo_Vehiculo
                            If col.FieldName = "ok" Or col.FieldName = "idmodelo_vehiculo" Or col.FieldName = "modelo_vehiculo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Conductores
                            If col.FieldName = "ok" Or col.FieldName = "idconductor" Or col.FieldName = "nombres" Or col.FieldName = "apellido_paterno" Or col.FieldName = "apellido_materno" Or col.FieldName = "numero_licencia" Or col.FieldName = "numero_identidad" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Local
                            If col.FieldName = "ok" Or col.FieldName = "idlocal" Or col.FieldName = "nombre_local" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Punto_Emision
                            If col.FieldName = "ok" Or col.FieldName = "codigo_punto_emision" Or col.FieldName = "punto_emision" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If

                        Case eBusqueda_Nuevo.Requerimientos
                            If col.FieldName = "ok" Or col.FieldName = "iditem" Or col.FieldName = "item" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Lista_Precio
                            If col.FieldName = "ok" Or col.FieldName = "codigo_lista" Or col.FieldName = "lista" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Motivo
                            If col.FieldName = "ok" Or col.FieldName = "idmotivo" Or col.FieldName = "motivo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Almacenes_Locales
                            If col.FieldName = "ok" Or col.FieldName = "idlocal" Or col.FieldName = "local" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Marcas
                            If col.FieldName = "ok" Or col.FieldName = "codigo_marca" Or col.FieldName = "marca" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Lineas
                            If col.FieldName = "ok" Or col.FieldName = "idlinea" Or col.FieldName = "linea" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.VENTAS_MANTENIMIENTO_ITEM_LISTA_PRODUCTO
                            If col.FieldName = "ok" Or col.FieldName = "iditem" Or col.FieldName = "item" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.VENTAS_MANTENIMIENTO_ITEM_PROMOCIONES
                            If col.FieldName = "ok" Or col.FieldName = "iditem" Or col.FieldName = "item" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.LOCAL_VERSION
                            If col.FieldName = "ok" Or col.FieldName = "idlocal" Or col.FieldName = "local" Or col.FieldName = "codigo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.Ubigeo_Torbetor
                            If col.FieldName = "ok" Or col.FieldName = "ubigeo_torbetor" Or col.FieldName = "ubigeo" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.DirecionesEntregaCliente
                            If col.FieldName = "ok" Or col.FieldName = "idpersona" Or col.FieldName = "persona" Or col.FieldName = "direccion_entrega_cliente" Or col.FieldName = "identidad" Or col.FieldName = "numero_identidad" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.AGENCIAS_TRANSPORTE
                            If col.FieldName = "ok" Or col.FieldName = "idagencia" Or col.FieldName = "agencia" Or col.FieldName = "direccion" Or col.FieldName = "numero_identidad" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.BANCO_BOA
                            If col.FieldName = "ok" Or col.FieldName = "CODIGO_BANCO" Or col.FieldName = "CUENTA_BANCO" Or col.FieldName = "DESCRIPCION" Or col.FieldName = "CUENTA" Or col.FieldName = "CODIGO_MONEDA" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.COBERTURA_AGENCIAS
                            If col.FieldName = "ok" Or col.FieldName = "SECUENCIA" Or col.FieldName = "IDAGENCIA" Or col.FieldName = "DIRECCION" Or col.FieldName = "DEPARTAMENTO" Or col.FieldName = "PROVINCIA" Or col.FieldName = "DISTRITO" Or col.FieldName = "ZONA" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                        Case eBusqueda_Nuevo.USUARIO_KEOP
                            If col.FieldName = "codigo_usuario" Or col.FieldName = "nombre" Then
                                col.Visible = True
                            Else
                                col.Visible = False
                            End If
                    End Select
                Next
                '-------- Cambiando el Alto del Grid -------
                If System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then
                    ' Touch-panel setups get taller rows that are easier to tap. The setting comes
                    ' from the application's configuration file and is converted to a Boolean.
                    GridView1.RowHeight = 25
                Else
                    ' A height of -1 leaves row height to the grid's automatic sizing.
                    GridView1.RowHeight = -1
                End If
                ' A direct search only fills the grid and never opens it. A text search opens the
                ' list, with Mostrar raised so the QueryPopUp handler triggered by ShowPopup does
                ' not search again.
                If Not Busqueda_Directa Then
                    Mostrar = True
                    popTexto.ShowPopup()
                    Mostrar = False
                End If
            End If
        Catch ex As Exception
            ' Rethrows a new plain Exception that carries only the message, so callers cannot tell
            ' the original exception type. popTexto_QueryPopUp catches it and shows that message.
            Throw New Exception(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs a direct search for an empty key, so the condition becomes the key column equal to ''
    ''' (joined to Filtro when one is set). The outcome depends on the data: one row is taken as the
    ''' pick, several fill the grid without opening it, and none clears the pick.
    ''' </summary>
    Public Sub traerUnico()
        BE = Busqueda_Nuevo_BL.Obtener(_TipoBusqueda)
        GridControl1.DataSource = Nothing
        GridView1.Columns.Clear()
        Buscar(True, "")
    End Sub
    ''' <summary>
    ''' Takes the focused grid row as the pick, writes it into the box, raises Actualizado and
    ''' closes the pop-up.
    ''' </summary>
    Public Sub Seleccionar()
        ' A negative handle means no data row has focus, as with a group row or an empty grid, so
        ' nothing is picked.
        If GridView1.FocusedRowHandle >= 0 Then
            ' The focused key value is looked up again in TB. Every row sharing that key ends up
            ' in Tabla, while the first of them supplies the code and description.
            Dim rows = TB.Select(BE.ValueMember & "='" & GridView1.GetFocusedRowCellValue(BE.ValueMember) & "'")
            _Codigo = rows(0).Item(BE.ValueMember)
            _Descripcion = rows(0).Item(BE.DisplayMember)
            ' Clone copies only the columns, and ImportRow then adds each matched row to the new
            ' table.
            _Tabla = TB.Clone
            For Each Row As DataRow In rows
                _Tabla.ImportRow(Row)
            Next
            If _Mostrar_Codigo Then
                popTexto.EditValue = _Codigo & " - " & _Descripcion
            Else
                popTexto.EditValue = _Descripcion
            End If
            RaiseEvent Actualizado(_Codigo)
            ' The pop-up is closed only after Actualizado has been raised, so listeners run while
            ' the list is still open.
            popTexto.ClosePopup()
        End If
    End Sub
    ''' <summary>
    ''' Hands over every ticked row at once, in mass mode only.
    ''' </summary>
    Public Sub Agregar_Masivo()
        If Flag_Masivo Then
            ' Commits a check box still being edited in the grid into TB; otherwise the last tick
            ' would be missed by the Select below.
            GridView1.UpdateCurrentRow()
            ' The Boolean True becomes the text True when concatenated, giving the expression
            ' ok='True', which selects the rows whose ok column is true.
            Dim rows = TB.Select("ok='" & True & "'")
            ' With nothing ticked, the pick, the text and Tabla stay as they were and no event is
            ' raised.
            If rows.Length > 0 Then
                'Capturando Valores.
                _Codigo = rows(0).Item(BE.ValueMember)
                ' The first ticked row supplies the code and description shown in the box;
                ' listeners that need every ticked row read Tabla instead.
                _Descripcion = rows(0).Item(BE.DisplayMember)
                ' Clone gives Tabla the list's columns but no rows; the loop then imports just the
                ' ticked ones.
                _Tabla = TB.Clone
                For Each Row As DataRow In rows
                    _Tabla.ImportRow(Row)
                Next
                If _Mostrar_Codigo Then
                    popTexto.EditValue = _Codigo & " - " & _Descripcion
                Else
                    popTexto.EditValue = _Descripcion
                End If
                RaiseEvent Actualizado(_Codigo)
                popTexto.ClosePopup()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticks every row of TB, including rows the grid's auto filter hides, because the loop walks
    ''' the table rather than the view. TB must contain an ok column.
    ''' </summary>
    Public Sub Marcar_Todo()
        If Flag_Masivo Then
            If TB.Rows.Count > 0 Then
                For Each fila As DataRow In TB.Rows
                    fila("ok") = True
                Next
                ' AcceptChanges marks the rows as unchanged, so the new ticks are not left as
                ' pending edits on TB. RefreshData then repaints the grid with them.
                TB.AcceptChanges()
                GridView1.RefreshData()
                GridView1.BestFitColumns()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears every tick in TB, under the same conditions as Marcar_Todo: mass mode, a loaded list
    ''' and an ok column.
    ''' </summary>
    Public Sub DesMarcar_Todo()
        If Flag_Masivo Then
            If TB.Rows.Count > 0 Then
                For Each fila As DataRow In TB.Rows
                    fila("ok") = False
                Next
                TB.AcceptChanges()
                GridView1.RefreshData()
                GridView1.BestFitColumns()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the designer parts first, then sets the defaults that the other members rely on.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' The form that holds the finder gives it its size and scales it; under Mono a user control that scales
        ' by its own font also widens itself (its docked box's new width comes back through popTexto_SizeChanged),
        ' and the boxes of the line dialogs ran past their right edge.
        AutoScaleMode = AutoScaleMode.Inherit

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Modulo = eModulo.SIN_MODULO_ESPECIFICADO
        ' By default focus moves on after each pick; a form can turn this off through
        ' Siguiente_Control.
        _Siguiente_Control = True
    End Sub
End Class
