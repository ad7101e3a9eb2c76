Imports System.Globalization
Imports TelviZo.BusinessLogic

''' <summary>
''' The spreadsheet import dialog the screens open to load rows from an .xlsx (Excel_BL reads it): Abrir picks
''' the file and shows its rows, Aceptar hands them back in Tabla with Tag "1". The columns the caller reads are
''' declared in Definir (name and type); the sheet's headers are matched by name, case ignored, and any other
''' sheet column comes through as text. The other Importar_* dialogs inherit this one and declare their columns.
''' </summary>
Public Class Importar_Excel

    Private ReadOnly Columnas As New List(Of DataColumn)
    ''' <summary>The column every row must fill ("" for none).</summary>
    Protected Clave As String = "codigo_producto"
    ''' <summary>When True each row's codigo_producto must exist; its name, unit and tax flag fill "producto", "codigo_unimed" and "flag_inafecto"
    ''' when the sheet leaves them empty.</summary>
    Protected ValidarProductos As Boolean = True

    Public Property Tabla As DataTable
    ''' <summary>"S": rows of the same codigo_producto come back as one, with their cantidad added up.</summary>
    Public Property flag_suma_cantidades As String = "N"
    ''' <summary>A customer id whose sheets come in the Tortevex layout (0 for the ordinary layout).</summary>
    Public Property cliente_tortevex As Integer

    Public Sub New()
        InitializeComponent()
        Definir()
    End Sub

    ''' <summary>The columns of a product detail: code, name, quantity, price, the stock/cost columns the caller fills in, the purchase order and
    ''' requirement the line serves (0: none), which the caller saves, the parent code and discount a consignment prices the line by, and the
    ''' product's unit and tax flag, which a consignment saves.</summary>
    Protected Overridable Sub Definir()
        Columna("codigo_producto", GetType(String))
        Columna("producto", GetType(String))
        Columna("cantidad", GetType(Decimal))
        Columna("precio_unitario", GetType(Decimal))
        Columna("stock_fecha", GetType(Decimal))
        Columna("costo_movimiento", GetType(Decimal))
        Columna("costo_movimientod", GetType(Decimal))
        Columna("idorden", GetType(Integer), 0)
        Columna("idrequerimiento", GetType(Integer), 0)
        Columna("codigo_padre", GetType(String))
        Columna("porc_descuento", GetType(Decimal), 0D)
        Columna("codigo_unimed", GetType(String))
        Columna("flag_inafecto", GetType(String))
    End Sub

    Protected Sub Columna(ByVal Nombre As String, ByVal Tipo As Type, Optional ByVal Defecto As Object = Nothing)
        Columnas.Add(New DataColumn(Nombre, Tipo) With {.DefaultValue = If(Defecto, DBNull.Value)})
    End Sub

    Protected Overridable Function Leer(ByVal Archivo As String) As DataTable
        If cliente_tortevex <> 0 Then Return Excel_BL.ConsignacionTortevex(Archivo)
        Return Excel_BL.DetalleProductos(Archivo)
    End Function

    ''' <summary>Checks the rows read; returns the problems found, one per line ("" when the rows can be accepted).</summary>
    Protected Overridable Function Validar(ByVal TB As DataTable) As String
        Dim errores As New System.Text.StringBuilder
        If Not ValidarProductos OrElse Not TB.Columns.Contains("codigo_producto") Then Return ""
        For Each r As DataRow In TB.Rows
            Dim BE = Producto_BL.ObtenerLight(r("codigo_producto"))
            If BE Is Nothing Then
                errores.AppendLine("No existe el producto " & CStr(r("codigo_producto")))
            Else
                If TB.Columns.Contains("producto") AndAlso IsDBNull(r("producto")) Then r("producto") = BE.Producto
                If TB.Columns.Contains("codigo_unimed") AndAlso IsDBNull(r("codigo_unimed")) Then r("codigo_unimed") = BE.Codigo_UniMed
                If TB.Columns.Contains("flag_inafecto") AndAlso IsDBNull(r("flag_inafecto")) Then r("flag_inafecto") = BE.Flag_Inafecto
            End If
        Next
        Return errores.ToString()
    End Function

    ''' <summary>The sheet's rows as a table of the declared columns; blank rows are skipped.</summary>
    Protected Function Convertir(ByVal Hoja As DataTable) As DataTable
        Dim TB As New DataTable
        For Each c In Columnas
            TB.Columns.Add(c.ColumnName, c.DataType).DefaultValue = c.DefaultValue
        Next
        For Each dc As DataColumn In Hoja.Columns
            If Not TB.Columns.Contains(dc.ColumnName) Then TB.Columns.Add(dc.ColumnName, GetType(String))
        Next
        Dim fila As Integer = 1
        For Each r As DataRow In Hoja.Rows
            fila += 1
            If r.ItemArray.All(Function(v) IsDBNull(v) OrElse CStr(v).Trim() = "") Then Continue For
            Dim nueva = TB.NewRow()
            For Each dc As DataColumn In Hoja.Columns
                If IsDBNull(r(dc)) OrElse CStr(r(dc)).Trim() = "" Then Continue For
                Dim destino = TB.Columns(dc.ColumnName)
                nueva(destino) = Valor(CStr(r(dc)).Trim(), destino.DataType, fila, dc.ColumnName)
            Next
            If Clave <> "" AndAlso IsDBNull(nueva(Clave)) Then Throw New ApplicationException("Fila " & fila & ": falta " & Clave)
            TB.Rows.Add(nueva)
        Next
        Return TB
    End Function

    Private Shared Function Valor(ByVal Texto As String, ByVal Tipo As Type, ByVal Fila As Integer, ByVal Columna As String) As Object
        Dim numero As Double
        Dim esNumero = Double.TryParse(Texto, NumberStyles.Float, CultureInfo.InvariantCulture, numero)
        If Tipo Is GetType(String) Then Return Texto
        If Tipo Is GetType(Date) Then
            If esNumero Then Return Date.FromOADate(numero)
            Dim fecha As Date
            If Date.TryParse(Texto, fecha) Then Return fecha
        ElseIf esNumero Then
            Return Convert.ChangeType(numero, Tipo, CultureInfo.InvariantCulture)
        End If
        Throw New ApplicationException("Fila " & Fila & ", columna " & Columna & ": valor no válido (" & Texto & ")")
    End Function

    ''' <summary>Rows of the same product become one, carrying the sum of their quantities.</summary>
    Private Shared Function Sumar(ByVal TB As DataTable) As DataTable
        Dim R = TB.Clone()
        For Each fila As DataRow In TB.Rows
            Dim iguales = R.Select("codigo_producto = '" & CStr(fila("codigo_producto")).Replace("'", "''") & "'")
            If iguales.Length = 0 Then
                R.ImportRow(fila)
            Else
                iguales(0)("cantidad") = If(IsDBNull(iguales(0)("cantidad")), 0D, CDec(iguales(0)("cantidad"))) + If(IsDBNull(fila("cantidad")), 0D, CDec(fila("cantidad")))
            End If
        Next
        Return R
    End Function

    Public Sub Abrir()
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtArchivo.EditValue = OpenFileDialog1.FileName
        btnAceptar.Enabled = False
        Try
            Dim TB = Convertir(Leer(OpenFileDialog1.FileName))
            If flag_suma_cantidades = "S" AndAlso TB.Columns.Contains("codigo_producto") AndAlso TB.Columns.Contains("cantidad") Then TB = Sumar(TB)
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
            Dim errores = Validar(TB)
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "El Excel no tiene datos", "error", My.Resources.problema)
            ElseIf errores <> "" Then
                MessageBox.Show(errores, "Verifique los datos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                TB.AcceptChanges()
                Tabla = TB
                btnAceptar.Enabled = True
                AlertControl1.Show(Me, "Importacion completa", "Se leyeron " & TB.Rows.Count & " filas, verifique", "OK", My.Resources.ok)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error leyendo archivo", ex.Message, "Error", My.Resources.problema)
        End Try
    End Sub

    ''' <summary>What the dialog itself does with the accepted rows before handing them back (nothing here); False keeps it open.</summary>
    Protected Overridable Function Procesar(ByVal TB As DataTable) As Boolean
        Return True
    End Function

    ''' <summary>Copies the row's cells into the entity's properties of the same name (case ignored).</summary>
    Protected Shared Sub Asignar(ByVal BE As Object, ByVal r As DataRow)
        For Each c As DataColumn In r.Table.Columns
            Dim p = BE.GetType().GetProperty(c.ColumnName, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
            If p Is Nothing OrElse Not p.CanWrite OrElse IsDBNull(r(c)) Then Continue For
            p.SetValue(BE, Convert.ChangeType(r(c), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType), CultureInfo.InvariantCulture))
        Next
    End Sub

    Public Sub Aceptar()
        If Tabla Is Nothing OrElse Not btnAceptar.Enabled Then Exit Sub
        Try
            If Not Procesar(Tabla) Then Exit Sub
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "No se pudo procesar la importación", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
        Me.Tag = "1"
        Me.Close()
    End Sub

    Public Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnAbrir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbrir.ItemClick
        Abrir()
    End Sub

    Private Sub btnAceptar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

End Class
