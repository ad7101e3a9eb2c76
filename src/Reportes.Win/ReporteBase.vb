Imports System.Reflection
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI.PivotGrid

''' <summary>
''' The layout every report of Reportes.Win shares: a title and the document's fields in the report
''' header (taken from the first row), the column captions in the page header, one bound cell per
''' field on each row in the detail band, and the summed fields in the report footer.
''' </summary>
Public Class ReporteBase
    Inherits XtraReport

    Protected Const Ancho As Single = 650.0F

    ''' <summary>The connection the callers point at the application database.</summary>
    Public SqlConnection1 As New SqlClient.SqlConnection()
    Public ReportHeader As New ReportHeaderBand With {.Name = "ReportHeader"}
    Public PageHeader As New PageHeaderBand With {.Name = "PageHeader"}
    Public Detail As New DetailBand With {.Name = "Detail"}
    Public ReportFooter As New ReportFooterBand With {.Name = "ReportFooter"}

    Public Sub New()
        Bands.AddRange(New Band() {ReportHeader, PageHeader, Detail, ReportFooter})
    End Sub

    ''' <summary>
    ''' Builds the layout from comma-separated field names: cabecera printed once, detalle one cell
    ''' each per row ("*": every column of the data given), totales summed at the end, pie printed
    ''' at the end as the last row has them (the document's own totals).
    ''' </summary>
    Protected Sub Disenar(titulo As String, cabecera As String, detalle As String, Optional totales As String = "", Optional pie As String = "")
        DisplayName = titulo
        Agregar(ReportHeader, New XRLabel With {.Name = "lbTitulo", .Text = titulo}, 0, Ancho)
        For Each campo In Campos(cabecera)
            Linea(ReportHeader, Rotulo(campo), New XRBinding("Text", Nothing, campo), Nothing)
        Next
        If detalle = "*" Then
            AddHandler ReportHeader.BeforePrint, AddressOf ColumnasDelOrigen
        Else
            Columnas(Campos(detalle))
        End If
        For Each campo In Campos(totales)
            Linea(ReportFooter, "Total " & Rotulo(campo), New XRBinding("Text", Nothing, campo),
                  New XRSummary(SummaryRunning.Report, SummaryFunc.Sum, "{0:n2}"))
        Next
        For Each campo In Campos(pie)
            Linea(ReportFooter, Rotulo(campo), New XRBinding("Text", Nothing, campo), Nothing)
        Next
    End Sub

    ''' <summary>Declares the parameters the callers set and prints them in the header.</summary>
    Protected Sub Parametros(nombres As String)
        For Each nombre In Campos(nombres)
            Dim p As New Parameter With {.Name = nombre, .Visible = False, .Type = GetType(Object)}
            Me.Parameters.Add(p)
            Linea(ReportHeader, Rotulo(nombre), New XRBinding(p, "Text", ""), Nothing)
        Next
    End Sub

    ''' <summary>Puts a control under the last line of the band (or beside it, when en_linea).</summary>
    Protected Function Agregar(banda As Band, c As XRControl, x As Single, ancho As Single, Optional en_linea As Boolean = False) As XRControl
        Dim y As Single = If(en_linea, banda.HeightF - 20, banda.HeightF)
        c.LocationFloat = New DevExpress.Utils.PointFloat(x, y)
        c.SizeF = New SizeF(ancho, 20)
        banda.Controls.Add(c)
        If Not en_linea Then banda.HeightF += 20
        Return c
    End Function

    Private Sub Linea(banda As Band, rotulo As String, enlace As XRBinding, resumen As XRSummary)
        Agregar(banda, New XRLabel With {.Text = rotulo & ":"}, 0, 200)
        Dim valor As New XRLabel With {.Name = "lb_" & enlace.DataMember}
        If resumen IsNot Nothing Then valor.Summary = resumen
        valor.DataBindings.Add(enlace)
        Agregar(banda, valor, 200, Ancho - 200, True)
    End Sub

    ''' <summary>Captions in the page header and one bound cell per field in the detail band.</summary>
    Protected Sub Columnas(campos As String())
        If campos.Length = 0 Then Exit Sub
        Dim titulos As New XRTableRow, celdas As New XRTableRow
        For Each campo In campos
            titulos.Cells.Add(New XRTableCell With {.Text = Rotulo(campo)})
            Dim celda As New XRTableCell With {.Name = "cell_" & campo}
            celda.DataBindings.Add("Text", Nothing, campo)
            celdas.Cells.Add(celda)
        Next
        Dim cabecera As New XRTable With {.Name = "tbTitulos"}, filas As New XRTable With {.Name = "tbDetalle"}
        cabecera.Rows.Add(titulos)
        filas.Rows.Add(celdas)
        Agregar(PageHeader, cabecera, 0, Ancho)
        Agregar(Detail, filas, 0, Ancho)
    End Sub

    ''' <summary>Puts a pivot grid in the footer: a line per value of the row fields, a column per value of the column fields, the data fields summed.</summary>
    Protected Sub Cruce(pivot As XRPivotGrid, filas As String, columnas As String, datos As String)
        Dim areas = {filas, columnas, datos}
        Dim tipos = {PivotArea.RowArea, PivotArea.ColumnArea, PivotArea.DataArea}
        For a = 0 To 2
            Dim i = 0
            For Each campo In Campos(areas(a))
                pivot.Fields.Add(New XRPivotGridField(campo, tipos(a)) With {.AreaIndex = i, .Caption = Rotulo(campo)})
                i += 1
            Next
        Next
        Agregar(ReportFooter, pivot, 0, Ancho)
    End Sub

    Private Sub ColumnasDelOrigen(sender As Object, e As Printing.PrintEventArgs)
        If Detail.Controls.Count > 0 Then Exit Sub
        Dim tabla As DataTable = TryCast(DataSource, DataTable)
        Dim ds As DataSet = TryCast(DataSource, DataSet)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then tabla = If(ds.Tables.Contains(DataMember), ds.Tables(DataMember), ds.Tables(0))
        If tabla Is Nothing Then Exit Sub
        Columnas(tabla.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
    End Sub

    ''' <summary>A stored layout replaces the bands: the report's named members follow the controls of the same name.</summary>
    Public Shadows Sub LoadLayout(ruta As String)
        MyBase.LoadLayout(ruta)
        Reenlazar()
    End Sub

    Public Shadows Sub LoadLayout(flujo As IO.Stream)
        MyBase.LoadLayout(flujo)
        Reenlazar()
    End Sub

    Private Sub Reenlazar()
        Dim t As Type = Me.GetType()
        Do While t IsNot GetType(XtraReport)
            For Each f In t.GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                If Not GetType(XRControl).IsAssignableFrom(f.FieldType) Then Continue For
                Dim nuevo = Buscar(Bands.Cast(Of XRControl), f.Name)
                If nuevo Is Nothing OrElse Not f.FieldType.IsInstanceOfType(nuevo) Then Continue For
                ' A layout keeps no pivot fields: the loaded pivot takes the report's own.
                Dim pivot = TryCast(nuevo, XRPivotGrid)
                If pivot IsNot Nothing AndAlso pivot.Fields.Count = 0 Then pivot.Fields.AddRange(DirectCast(f.GetValue(Me), XRPivotGrid).Fields.ToArray())
                f.SetValue(Me, nuevo)
            Next
            t = t.BaseType
        Loop
    End Sub

    Private Shared Function Buscar(controles As IEnumerable(Of XRControl), nombre As String) As XRControl
        For Each c In controles
            If c.Name = nombre Then Return c
            Dim hijos As IEnumerable(Of XRControl) = c.Controls.Cast(Of XRControl)
            If TypeOf c Is XtraReportBase Then hijos = DirectCast(c, XtraReportBase).Bands.Cast(Of XRControl)
            Dim hallado = Buscar(hijos, nombre)
            If hallado IsNot Nothing Then Return hallado
        Next
        Return Nothing
    End Function

    Protected Shared Function Campos(lista As String) As String()
        Return (If(lista, "")).Split(","c).Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToArray()
    End Function

    Protected Shared Function Rotulo(campo As String) As String
        Dim s = campo.Replace("_", " ").Trim()
        Return If(s = "", s, Char.ToUpper(s(0)) & s.Substring(1))
    End Function
End Class

''' <summary>A table of a typed DataSet of Reportes.Win: its name and columns, as the callers fill them.</summary>
Public Class TablaReporte
    Inherits DataTable

    Public Sub New(nombre As String, columnas As String)
        MyBase.New(nombre)
        For Each c In columnas.Split(","c)
            If c.Trim() <> "" Then Me.Columns.Add(c.Trim(), GetType(Object))
        Next
    End Sub

    ''' <summary>Copy and Clone make a plain table; they copy the columns onto it.</summary>
    Protected Overrides Function CreateInstance() As DataTable
        Return New DataTable()
    End Function
End Class
