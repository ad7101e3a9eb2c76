' Datos: the data access every class of TelviZo.BusinessLogic shares (System.Data.SqlClient over
' General.Conexion(), in the manner of 004_SPMDL).
'
'   Datos.Tabla(sql, "@a", 1, "@b", "x")         -> DataTable (parameters as name/value pairs)
'   Datos.Escalar(sql, ...)                       -> Object (first column of the first row, Nothing when none)
'   Datos.Ejecutar(sql, ...)                      -> Integer (rows affected)
'   Datos.Insertar(sql, ...)                      -> Integer (runs an INSERT, returns SCOPE_IDENTITY() of it)
'   Datos.Obtener(Of T)(sql, ...)                 -> T filled from the first row, Nothing when no row
'   Datos.Lista(Of T)(sql, ...)                   -> List(Of T), one entity per row
'   Datos.Llenar(row, be)                         -> be with each column copied onto the property (or public field) of the
'                                                    same name (case-insensitive, NULL skipped, value converted)
'   Datos.DeBE(be, "@extra", v ...)               -> Object(): a @Name/value pair for every public property and field of be
'                                                    (use as the parameters of Ejecutar/Insertar: only the names the
'                                                    SQL uses are sent)
'   Datos.Booleano(tabla, "marca", ...)          -> tabla with those 0/1 (or 'S'/'N') columns turned into Boolean columns
'   Datos.Filtro(texto)                           -> " AND (texto)" or "" : given SQL filter text, used as given
'   Datos.Auditar(idauditoria, "MODIFICACION")     -> Integer: adds a movement (who, when, machine, what) to the record's audit
'                                                    trail (auditoria_movimiento, read by Auditoria_BL / Ver_Auditoria);
'                                                    idauditoria 0 starts a new trail; returns the trail's id to keep in
'                                                    the record's idauditoria column
'   Datos.Usuario()/Datos.IdEmpresa()/Datos.IdSucursal() -> the settings usuario_id, idempresa, idsucursal
'   Using l As New Datos.Lote()  ... l.Ejecutar / l.Insertar / l.Escalar / l.Tabla / l.Auditar ... : l.Confirmar()  End Using
'                                                 -> several statements in one transaction (rolled back unless
'                                                    Confirmar was called)
' Values: Nothing and unset dates become NULL, enums their number. Only the parameters the SQL names are sent.
Imports System.Collections.Generic
Imports System.Reflection
Imports System.Text.RegularExpressions

Friend NotInheritable Class Datos

    Public Shared Function Tabla(sql As String, ParamArray p() As Object) As DataTable
        Using cn As New SqlConnection(General.Conexion())
            cn.Open()
            Return TablaEn(cn, Nothing, sql, p)
        End Using
    End Function

    Public Shared Function Escalar(sql As String, ParamArray p() As Object) As Object
        Using cn As New SqlConnection(General.Conexion())
            cn.Open()
            Return EscalarEn(cn, Nothing, sql, p)
        End Using
    End Function

    Public Shared Function Ejecutar(sql As String, ParamArray p() As Object) As Integer
        Using cn As New SqlConnection(General.Conexion())
            cn.Open()
            Return Comando(cn, Nothing, sql, p).ExecuteNonQuery()
        End Using
    End Function

    Public Shared Function Insertar(sql As String, ParamArray p() As Object) As Integer
        Using cn As New SqlConnection(General.Conexion())
            cn.Open()
            Return InsertarEn(cn, Nothing, sql, p)
        End Using
    End Function

    Public Shared Function Obtener(Of T As New)(sql As String, ParamArray p() As Object) As T
        Dim dt = Tabla(sql, p)
        If dt.Rows.Count = 0 Then Return Nothing
        Return Llenar(dt.Rows(0), New T)
    End Function

    Public Shared Function Lista(Of T As New)(sql As String, ParamArray p() As Object) As List(Of T)
        Dim l As New List(Of T)
        For Each r As DataRow In Tabla(sql, p).Rows
            l.Add(Llenar(r, New T))
        Next
        Return l
    End Function

    Public Shared Function Llenar(Of T)(row As DataRow, be As T) As T
        Dim tipo = be.GetType()
        For Each c As DataColumn In row.Table.Columns
            If row.IsNull(c) Then Continue For
            Dim pr = tipo.GetProperty(c.ColumnName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
            Dim f = If(pr Is Nothing, tipo.GetField(c.ColumnName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase), Nothing)
            If f IsNot Nothing Then f.SetValue(be, Convertir(row(c), f.FieldType)) : Continue For
            If pr Is Nothing OrElse Not pr.CanWrite OrElse pr.GetIndexParameters().Length > 0 Then Continue For
            pr.SetValue(be, Convertir(row(c), pr.PropertyType), Nothing)
        Next
        Return be
    End Function

    Public Shared Function DeBE(be As Object, ParamArray extra() As Object) As Object()
        Dim l As New List(Of Object)(extra)
        For Each pr In be.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If pr.GetIndexParameters().Length > 0 Then Continue For
            l.Add("@" & pr.Name) : l.Add(pr.GetValue(be, Nothing))
        Next
        For Each f In be.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
            l.Add("@" & f.Name) : l.Add(f.GetValue(be))
        Next
        Return l.ToArray()
    End Function

    Public Shared Function Booleano(dt As DataTable, ParamArray columnas() As String) As DataTable
        For Each nombre In columnas
            Dim c = dt.Columns(nombre)
            If c Is Nothing OrElse c.DataType Is GetType(Boolean) Then Continue For
            Dim nueva = dt.Columns.Add(nombre & "_b", GetType(Boolean))
            For Each r As DataRow In dt.Rows
                r(nueva) = Not r.IsNull(c) AndAlso (CStr(r(c)) = "1" OrElse CStr(r(c)) = "S" OrElse CStr(r(c)).ToLower() = "true")
            Next
            Dim orden = c.Ordinal
            dt.Columns.Remove(c)
            nueva.ColumnName = nombre
            nueva.SetOrdinal(orden)
        Next
        dt.AcceptChanges()
        Return dt
    End Function

    Public Shared Function Filtro(texto As Object) As String
        If texto Is Nothing OrElse IsDBNull(texto) OrElse CStr(texto).Trim() = "" Then Return ""
        Dim s = CStr(texto).Trim()
        If s.StartsWith("and ", StringComparison.OrdinalIgnoreCase) Then s = s.Substring(4)
        Return " AND (" & s & ")"
    End Function

    Public Shared Function Auditar(IdAuditoria As Integer, Estado As String, Optional Glosa As String = Nothing) As Integer
        Using cn As New SqlConnection(General.Conexion())
            cn.Open()
            Return AuditarEn(cn, Nothing, IdAuditoria, Estado, Glosa)
        End Using
    End Function

    Public Shared Function Usuario() As String
        Return ConfigurationManager.AppSettings("usuario_id")
    End Function

    Public Shared Function IdEmpresa() As Integer
        Return Val(ConfigurationManager.AppSettings("idempresa"))
    End Function

    Public Shared Function IdSucursal() As Integer
        Return Val(ConfigurationManager.AppSettings("idsucursal"))
    End Function

    ''' <summary>Several statements on one connection and transaction; rolled back unless Confirmar is called.</summary>
    Public NotInheritable Class Lote
        Implements IDisposable
        Private ReadOnly cn As SqlConnection
        Private tr As SqlTransaction

        Public Sub New()
            cn = New SqlConnection(General.Conexion())
            cn.Open()
            tr = cn.BeginTransaction()
        End Sub

        Public Function Tabla(sql As String, ParamArray p() As Object) As DataTable
            Return TablaEn(cn, tr, sql, p)
        End Function

        Public Function Escalar(sql As String, ParamArray p() As Object) As Object
            Return EscalarEn(cn, tr, sql, p)
        End Function

        Public Function Ejecutar(sql As String, ParamArray p() As Object) As Integer
            Return Comando(cn, tr, sql, p).ExecuteNonQuery()
        End Function

        Public Function Insertar(sql As String, ParamArray p() As Object) As Integer
            Return InsertarEn(cn, tr, sql, p)
        End Function

        Public Function Auditar(IdAuditoria As Integer, Estado As String, Optional Glosa As String = Nothing) As Integer
            Return AuditarEn(cn, tr, IdAuditoria, Estado, Glosa)
        End Function

        Public Sub Confirmar()
            tr.Commit()
            tr = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If tr IsNot Nothing Then
                Try
                    tr.Rollback()
                Catch
                End Try
            End If
            cn.Dispose()
        End Sub
    End Class

    Private Shared Function TablaEn(cn As SqlConnection, tr As SqlTransaction, sql As String, p() As Object) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(Comando(cn, tr, sql, p))
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Shared Function EscalarEn(cn As SqlConnection, tr As SqlTransaction, sql As String, p() As Object) As Object
        Dim v = Comando(cn, tr, sql, p).ExecuteScalar()
        If IsDBNull(v) Then Return Nothing
        Return v
    End Function

    Private Shared Function InsertarEn(cn As SqlConnection, tr As SqlTransaction, sql As String, p() As Object) As Integer
        Comando(cn, tr, sql, p).ExecuteNonQuery()
        Return CInt(Val(EscalarEn(cn, tr, "SELECT SCOPE_IDENTITY()", New Object() {})))
    End Function

    Private Shared Function AuditarEn(cn As SqlConnection, tr As SqlTransaction, IdAuditoria As Integer, Estado As String, Glosa As String) As Integer
        If IdAuditoria <= 0 Then IdAuditoria = InsertarEn(cn, tr, "INSERT INTO auditoria (fecha) VALUES (CURRENT_TIMESTAMP)", New Object() {})
        Comando(cn, tr, "INSERT INTO auditoria_movimiento (idauditoria, secuencia, fecha, estado, usuario, maquina, glosa, version) " &
                "SELECT CAST(@id AS int), COALESCE(MAX(secuencia), 0) + 1, CURRENT_TIMESTAMP, @estado, @usuario, @maquina, @glosa, @version FROM auditoria_movimiento WHERE idauditoria = @id",
                New Object() {"@id", IdAuditoria, "@estado", Estado, "@usuario", Usuario(), "@maquina", Environment.MachineName, "@glosa", Glosa,
                              "@version", GetType(Datos).Assembly.GetName().Version.ToString()}).ExecuteNonQuery()
        Return IdAuditoria
    End Function

    Private Shared Function Comando(cn As SqlConnection, tr As SqlTransaction, sql As String, p() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, cn, tr)
        cmd.CommandTimeout = 300
        ' Each parameter is sent under the spelling the SQL uses, once, and only if the SQL uses it.
        Dim usados As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each m As Match In Regex.Matches(sql, "@\w+")
            If Not usados.ContainsKey(m.Value) Then usados.Add(m.Value, m.Value)
        Next
        If p IsNot Nothing Then
            For i = 0 To p.Length - 2 Step 2
                Dim nombre As String = Nothing
                If Not usados.TryGetValue(CStr(p(i)), nombre) OrElse cmd.Parameters.Contains(nombre) Then Continue For
                Dim v = p(i + 1)
                If v IsNot Nothing AndAlso v.GetType().IsEnum Then v = Convert.ToInt32(v)
                If TypeOf v Is Date AndAlso CDate(v).Year < 1753 Then v = Nothing ' an unset Date is NULL
                cmd.Parameters.AddWithValue(nombre, If(v, DBNull.Value))
            Next
        End If
        Return cmd
    End Function

    Private Shared Function Convertir(v As Object, tipo As Type) As Object
        Dim t = If(Nullable.GetUnderlyingType(tipo), tipo)
        If t.IsInstanceOfType(v) Then Return v
        If t.IsEnum Then Return [Enum].ToObject(t, Convert.ToInt32(v))
        If t Is GetType(Boolean) AndAlso TypeOf v Is String Then Return CStr(v) = "S" OrElse CStr(v) = "1" OrElse CStr(v).ToLower() = "true"
        If t Is GetType(Object) Then Return v
        Return Convert.ChangeType(v, t)
    End Function

End Class
