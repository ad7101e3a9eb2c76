Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>Every finder (UC_Buscador_Nuevo) of 006 against its kind of search: for each control, read from the screen's
''' files, the kinds it is given (TipoBusqueda), the filters it is given (Filtro, a variable part taken as 1) and the
''' columns read from its Tabla; each kind must list, each filter must run on one of the control's kinds, and each column
''' read must come back from one of them, with the kind's value and display columns.</summary>
Public Class BusquedasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    Private Shared ReadOnly Fuentes As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "Mantenimientos.Win")

    ''' <summary>The text of a Filtro assignment: each variable part (a variable, a call) is 1, quoted where the text
    ''' around it does not quote it; of an IIf, the last branch.</summary>
    Private Shared Function Texto(expresion As String) As String
        Dim literales As New List(Of String), antes = ""
        expresion = Regex.Replace(expresion, """((?:[^""]|"""")*)""", Function(m)
                                                                         literales.Add(m.Groups(1).Value.Replace("""""", """"))
                                                                         Return "§" & (literales.Count - 1) & "§"
                                                                     End Function).Split("'"c)(0)
        While antes <> expresion
            antes = expresion
            expresion = Regex.Replace(Regex.Replace(expresion, "\bIIf\([^(),]*,[^(),]*,([^()]*)\)", "$1"), "[\w.]+\([^()]*\)", "x")
        End While
        Dim s = ""
        For Each m As Match In Regex.Matches(expresion, "§(\d+)§|[^§&+]+")
            If m.Groups(1).Success Then
                s &= literales(CInt(m.Groups(1).Value))
            ElseIf m.Value.Trim() <> "" AndAlso m.Value.Trim() <> "Nothing" Then
                s &= If(s.EndsWith("'"), "1", "'1'")
            End If
        Next
        Return s
    End Function

    ''' <summary>Finders whose screen names a kind that other screens use for another list (a document finder on
    ''' Cliente, account finders on Cliente, products on Todos): the
    ''' kind stays what its other callers need.</summary>
    Private Shared ReadOnly OtraLista As String() = {"CobranzaDocumento.busDocRef", "LineaContableCuentasEdit.cboCuenta",
        "TransformacionesEdit.cboProducto"}

    <Fact>
    Public Sub Cada_buscador_lista_con_sus_filtros_y_trae_lo_que_se_lee()
        Dim pantallas As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
        For Each f In Directory.GetFiles(Fuentes, "*.vb")
            Dim clase = Path.GetFileName(f).Split("."c)(0)
            If Not pantallas.ContainsKey(clase) Then pantallas(clase) = New List(Of String)
            pantallas(clase).Add(Regex.Replace(File.ReadAllText(f), "(?: _|(?<=[&+,]))\r?\n\s*", " "))
        Next
        Dim fallas As New List(Of String), tablas As New Dictionary(Of Integer, DataTable)
        For Each p In pantallas
            Dim codigo = String.Join(vbLf, p.Value)
            For Each control In Regex.Matches(codigo, "(?:^[ \t]*|\bThen[ \t]+)(?:\w+\.)*?(\w+)\.TipoBusqueda\s*=\s*(?:[\w.]*eBusqueda_Nuevo\.(\w+)|(\d+)\b)", RegexOptions.Multiline).Cast(Of Match).GroupBy(Function(m) m.Groups(1).Value)
                Dim tipos = control.Select(Function(m) If(m.Groups(3).Success, CInt(m.Groups(3).Value), CInt([Enum].Parse(GetType(General.eBusqueda_Nuevo), m.Groups(2).Value, True)))).Distinct().ToList()
                Dim donde = p.Key & "." & control.Key & " "
                For Each tipo In tipos
                    If tablas.ContainsKey(tipo) Then Continue For
                    Try
                        Dim BE = Busqueda_Nuevo_BL.Obtener(tipo)
                        tablas(tipo) = Busqueda_Nuevo_BL.Listar("x", Nothing, tipo, False, False)
                        If Not tablas(tipo).Columns.Contains(BE.ValueMember) OrElse Not tablas(tipo).Columns.Contains(BE.DisplayMember) Then fallas.Add(donde & tipo & ": sin " & BE.ValueMember & "/" & BE.DisplayMember)
                    Catch ex As Exception
                        tablas(tipo) = Nothing
                        fallas.Add(donde & tipo & ": " & ex.Message)
                    End Try
                Next
                Dim buenos = tipos.Where(Function(t) tablas(t) IsNot Nothing).ToList()
                If buenos.Count = 0 Then Continue For
                For Each filtro In Regex.Matches(codigo, "\b" & control.Key & "\.Filtro\s*=\s*(.*)").Cast(Of Match).Select(Function(m) Texto(m.Groups(1).Value)).Distinct()
                    Dim errores As New List(Of String)
                    For Each tipo In buenos
                        Try
                            Busqueda_Nuevo_BL.Listar("", filtro, tipo, False, False)
                        Catch ex As Exception
                            errores.Add(tipo & ": " & ex.Message)
                        End Try
                    Next
                    If errores.Count = buenos.Count Then fallas.Add(donde & "Filtro " & filtro & " -> " & String.Join("; ", errores))
                Next
                For Each columna In Regex.Matches(codigo, "\b" & control.Key & "\.Tabla\.Rows\([^)]*\)(?:\.Item)?\(""([^""]+)""\)").Cast(Of Match).Select(Function(m) m.Groups(1).Value).Distinct()
                    If Not buenos.Any(Function(t) tablas(t).Columns.Contains(columna)) Then fallas.Add(donde & String.Join("/", buenos) & " sin columna " & columna)
                Next
            Next
        Next
        fallas.RemoveAll(Function(f) OtraLista.Any(Function(o) f.StartsWith(o)))
        Assert.True(fallas.Count = 0, fallas.Count & " fallas:" & vbLf & String.Join(vbLf, fallas))
    End Sub

    ''' <summary>The POS customer finder (persons, customers only, as the quick sale's Cliente gives it) finds a customer by the document number typed.</summary>
    <Fact>
    Public Sub Cliente_se_encuentra_por_su_numero_de_documento()
        Dim tabla = Busqueda_Nuevo_BL.Listar("20601234565", "a.tipo_persona=1", General.eBusqueda_Nuevo.LISTADO_PERSONAS, False, False)
        Assert.Equal(15, CInt(tabla.Rows.Cast(Of DataRow).Single()("idpersona")))
    End Sub

End Class
