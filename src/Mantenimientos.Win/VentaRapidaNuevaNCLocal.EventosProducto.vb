' Event handlers and public properties for a credit-note quick-sale form. Loading runs Inicio, and
' a timer keeps a date label current until the form closes. The seller and client toggles open a
' panel. The letter keypad then passes its text to the shared busGeneral search popup, and
' busGeneral_Actualizado routes the chosen code to the seller or client lookup. Grid edits check
' each quantity against its balance, copy it to a linked row and refresh the totals.
' Datos_Producto binds a product's details and picks its picture in this order: product image,
' then generic image, then logo.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing.Printing
Imports System.Math
Imports System.Configuration
Imports TelviZo.Facturacion_Electronica

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These properties only read and write their backing fields, with no validation.
    ''' </summary>
    Public Property Flag_Origen_NC() As String
        Get
            Return _flag_origen_nc
        End Get
        Set(ByVal value As String)
            _flag_origen_nc = value
        End Set
    End Property
    Public Property Origen_NC() As String
        Get
            Return _origen_nc
        End Get
        Set(ByVal value As String)
            _origen_nc = value
        End Set
    End Property

    Public Property Idtransaccion() As Integer
        Get
            Return _idtransaccion
        End Get
        Set(ByVal value As Integer)
            _idtransaccion = value
        End Set
    End Property


    Public Property Flag_Padre() As String
        Get
            Return _flag_padre
        End Get
        Set(ByVal value As String)
            _flag_padre = value
        End Set
    End Property

    Public Property Flag_DocManual_Ref() As String
        Get
            Return _Flag_DocManual_Ref
        End Get
        Set(ByVal value As String)
            _Flag_DocManual_Ref = value
        End Set
    End Property

    Public Property Documento_Ref() As String
        Get
            Return _Documento_Ref
        End Get
        Set(ByVal value As String)
            _Documento_Ref = value
        End Set
    End Property


    Public Property Codigo_Documento_Ref() As String
        Get
            Return _Codigo_Documento_Ref
        End Get
        Set(ByVal value As String)
            _Codigo_Documento_Ref = value
        End Set
    End Property



    Public Property Codigo_Doc() As String
        Get
            Return _Codigo_Doc
        End Get
        Set(ByVal value As String)
            _Codigo_Doc = value
        End Set
    End Property

    Private Sub VentaRapidaNuevaNCLocal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the timer so Tick no longer writes to lbFecha once the form has closed.
        Timer1.Stop()
    End Sub

    Private Sub Tran_VentaRapida_NC_E1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()

    End Sub

    Private Sub btnVendedor_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVendedor.CheckedChanged
        If btnVendedor.Checked Then Validar_Panel_Producto(True, 2)
    End Sub

    Private Sub btnCliente_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCliente.CheckedChanged
        If btnCliente.Checked Then Validar_Panel_Producto(True, 3)
    End Sub

    ''' <summary>
    ''' An empty busGeneral.Codigo means nothing was chosen, so no lookup runs. The panel is closed
    ''' with Validar_Panel_Producto(False, 0) either way.
    ''' </summary>
    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        If busGeneral.Codigo <> "" Then
            If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Vendedor Then
                Bus_Vendedor()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Cliente Then
                Bus_Cliente()
            End If
        End If
        Validar_Panel_Producto(False, 0)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Builds the label from the current culture's day and month names, upper-casing only their
        ' first letter, so "martes" becomes "Martes". The time part uses VB's named "Medium Time"
        ' format.
        lbFecha.Text = Now.Date.ToString("dddd").Substring(0, 1).ToUpper() + Now.Date.ToString("dddd").Substring(1) + ", " + Now.Date.ToString("dd") + " de " + Now.Date.ToString("MMMM").Substring(0, 1).ToUpper() + Now.Date.ToString("MMMM").Substring(1) + " del " + CStr(Now.Year) + " " + Format(Now, "Medium Time")
    End Sub

    Private Sub GridView2_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged

    End Sub

    Private Sub GridView2_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        ' Rows whose secuencia is not positive are ignored entirely. Only edits to the quantity
        ' column go on to be validated.
        If Val(GridView2.GetFocusedRowCellValue("secuencia")) > 0 Then
            If e.Column.Name = "colCantidad" Then
                ' A quantity up to the row's saldo is accepted. With saldo 5, a quantity of 3
                ' marks the row Ok and recomputes it, while 6 raises the alert and reverts the
                ' row.
                If Val(GridView2.GetFocusedRowCellValue("cantidad")) <= Val(GridView2.GetFocusedRowCellValue("saldo")) Then
                    GridView2.SetFocusedRowCellValue("Ok", True)
                    Actualizar(GridView2.GetFocusedRowCellValue("codigo_producto"), GridView2.GetFocusedRowCellValue("secuencia"))
                Else
                    AlertControl1.Show(Me, "Error", "La cantidad no puede ser mayor al saldo", "error", My.Resources.Resources.problema)
                    ' RejectChanges rolls back the uncommitted edits of the focused row only. The
                    ' row goes back to its state at the last AcceptChanges below, and the
                    ' totals are then recomputed from the restored quantity.
                    GridView2.GetFocusedDataRow().RejectChanges()
                    Actualizar(GridView2.GetFocusedRowCellValue("codigo_producto"), GridView2.GetFocusedRowCellValue("secuencia"))
                    Actualizar_Labels()
                    GridView2.BestFitColumns()
                    ' Refocuses by treating secuencia as a 1-based row position: secuencia 3 goes
                    ' to row handle 2. This only lands on the same row while row handles follow
                    ' the secuencia order.
                    GridView2.FocusedRowHandle = GridView2.GetFocusedRowCellValue("secuencia") - 1
                    GridView2.FocusedColumn = GridView2.Columns("cantidad")
                    GridView2.ShowEditor()
                    Exit Sub
                End If
                Dim codigo_padre = 0
                ' A non-empty codigo_amarre names a linked product. The first Tabla row with that
                ' codigo_producto is marked Ok, takes the same quantity and has its values
                ' recomputed.
                If GridView2.GetFocusedRowCellValue("codigo_amarre") <> "" Then
                    Dim codigo_padre_real As String = ""
                    Dim codigo_amarre As String = ""
                    ' The handler is detached while Tabla rows are written directly. Otherwise
                    ' those writes could re-enter this method for the linked row before this pass
                    ' finishes. It is re-attached at the end.
                    RemoveHandler GridView2.CellValueChanged, AddressOf GridView2_CellValueChanged
                    For Each row As DataRow In Tabla.Rows
                        If row("codigo_producto") = GridView2.GetFocusedRowCellValue("codigo_amarre") Then
                            row("Ok") = True
                            row("cantidad") = GridView2.GetFocusedRowCellValue("cantidad")
                            Actualizar(row("codigo_producto"), row("secuencia"))
                            Exit For
                        End If
                    Next
                    ' Commits both the edited row and the linked row. A later RejectChanges on
                    ' either one then returns to these values, not to older ones.
                    Tabla.AcceptChanges()
                    AddHandler GridView2.CellValueChanged, AddressOf GridView2_CellValueChanged

                End If
                ' Labels are refreshed after any linked row has changed, so the totals include
                ' both rows.
                Actualizar_Labels()
                GridView2.BestFitColumns()
            End If
        End If
    End Sub
    Private Sub UcLetras_OK(ByVal Valor As String) Handles UcLetras.OK
        ' The typed text is handed to busGeneral as its search text. Client searches clear the
        ' filter and allow adding and editing; seller searches allow neither. If neither toggle is
        ' checked, nothing happens and the keypad stays visible.
        If btnCliente.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Cliente
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = True
            busGeneral.Editar = True
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        ElseIf btnVendedor.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Vendedor
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = False
            busGeneral.Editar = False
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False

        End If
    End Sub

    Private Sub UcLetras_Salir(ByVal Valor As String) Handles UcLetras.Salir
        UcLetras.Visible = False
        Validar_Panel_Producto(False, 0)
    End Sub

    Private Sub cbDecimal_Popup(sender As Object, e As EventArgs) Handles cbDecimal.Popup
        ' The decimal keypad is only loaded when its popup is visible. It starts from the focused
        ' grid cell's current value.
        If popDecimal.Visible Then
            UcDecimal.popTexto.ShowPopup()
            UcDecimal.EditValue = GridView2.GetFocusedValue()
        End If
    End Sub

    Private Sub UcDecimal_OK(ByVal Valor As String) Handles UcDecimal.OK
        ' OK writes the keypad value into the focused grid cell and closes the panel.
        GridView2.SetFocusedValue(UcDecimal.EditValue)
        Validar_Panel_Producto(False, 0)
    End Sub

    Private Sub UcDecimal_Salir(ByVal Valor As String) Handles UcDecimal.Salir
        ' Leaving the keypad also writes its value back to the focused cell, exactly like OK,
        ' before closing the panel.
        GridView2.SetFocusedValue(UcDecimal.EditValue)
        Validar_Panel_Producto(False, 0)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' Clears the shared flagPreImpreso field before calling Imprimir, so this button always
        ' prints with it set to False.
        flagPreImpreso = False
        Imprimir()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnEditarCliente_Click(sender As Object, e As EventArgs) Handles btnEditarCliente.Click
        Cliente()
    End Sub

    ''' <summary>
    ''' Binds the vertical grid to Producto_POS_BL.Listar_Todos, called with the given product code,
    ''' before any image work. A picture that cannot be found therefore still leaves the data shown.
    ''' Any exception, including one from loading a file, is reported through AlertControl1.
    ''' </summary>
    Public Sub Datos_Producto(ByVal Codigo_Producto As String, ByVal Codigo_Generico As String)
        Dim fileExistsP As Boolean
        Dim fileExistsG As Boolean
        Dim fileExistsE As Boolean
        Try
            VGridControl1.DataSource = Producto_POS_BL.Listar_Todos("", 0, "", "", 0, 0, Codigo_Producto, "")

            ' A product or generic folder setting counts as unset when it is empty or just "\". A
            ' missing key also counts, because VB compares Nothing as equal to "". The logo
            ' setting is only checked for empty.
            If System.Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then
                If System.Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                    If System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                        Exit Sub
                    Else
                        fileExistsE = My.Computer.FileSystem.FileExists((System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")))
                        If fileExistsE = True Then
                            Asignar_Foto(System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                        Else

                        End If
                    End If
                Else
                    ' File names are formed by plain concatenation, so the setting must end with a
                    ' path separator. A generic code G7 and folder setting X give X + "G7.JPG".
                    fileExistsG = My.Computer.FileSystem.FileExists(((System.Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") + Codigo_Generico) & ".JPG"))
                    If fileExistsG = True Then
                        Asignar_Foto((System.Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") + Codigo_Generico) & ".JPG")
                    Else
                        If System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                            Exit Sub
                        Else
                            fileExistsE = My.Computer.FileSystem.FileExists((System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")))
                            If fileExistsE = True Then
                                Asignar_Foto(System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            Else

                            End If
                        End If
                    End If
                End If
            Else
                ' With a product folder configured, product code P001 is looked up as folder +
                ' "P001.JPG". If that file is absent, the same generic-then-logo fallback used
                ' above is tried.
                fileExistsP = My.Computer.FileSystem.FileExists(((System.Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") + Codigo_Producto) & ".JPG"))
                If fileExistsP = True Then
                    Asignar_Foto((System.Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") + Codigo_Producto) & ".JPG")
                Else
                    If System.Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                        If System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                            Exit Sub
                        Else
                            fileExistsE = My.Computer.FileSystem.FileExists((System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")))
                            If fileExistsE = True Then
                                Asignar_Foto(System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            Else

                            End If
                        End If
                    Else
                        fileExistsG = My.Computer.FileSystem.FileExists(((System.Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") + Codigo_Generico) & ".JPG"))
                        If fileExistsG = True Then
                            Asignar_Foto((System.Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") + Codigo_Generico) & ".JPG")
                        Else
                            If System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                                Exit Sub
                            Else
                                fileExistsE = My.Computer.FileSystem.FileExists((System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")))
                                If fileExistsE = True Then
                                    ' When no candidate file exists, Asignar_Foto is not called
                                    ' and peFoto keeps whatever image it already showed.
                                    Asignar_Foto(System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                                Else

                                End If
                            End If
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            ' The exception message goes into the alert's caption argument, while the body text
            ' always asks the user to contact support.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try

    End Sub

    Private Sub Asignar_Foto(ByVal ruta As String)
        ' The old image is kept so it can be disposed only after the new one is assigned, which
        ' means the control never holds a disposed image. If Image.FromFile throws, the old image
        ' stays in place and the exception reaches the caller's Catch.
        Dim anterior As Image = peFoto.Image
        ' Image.FromFile keeps the file locked for as long as the image is alive. A file is
        ' released when a later call here disposes its image.
        peFoto.Image = Image.FromFile(ruta)
        If anterior IsNot Nothing Then anterior.Dispose()
    End Sub
End Class
