Imports System.Collections
Imports System.Collections.Generic
Imports System.Reflection

''' <summary>
''' Sales made at the stores and received through the venta_asincrona queues (DocumentoVentaAsincrono_BE,
''' the JSON of the message), registered in this database.
''' </summary>
Public Class DocumentoVentaAsincrono_BL

    ''' <summary>
    ''' Registers the sale: its header in CABECERA_DOCUMENTO and each of its lines (a list property of
    ''' the BE) in DETALLE_DOCUMENTO under the new IDTRANSACCION, in one transaction. Each table gets the
    ''' BE's values for the columns it has (same name, any case; the header's IDTRANSACCION is generated, its company and document are
    ''' set when the message has none). Returns the new IDTRANSACCION.
    ''' </summary>
    Public Function NuevoComercialAsincrono(ByVal BE As DocumentoVentaAsincrono_BE) As Integer
        Using l As New Datos.Lote()
            ' the sale's company is its store's; its document is the series (as documento_serie names it) and number
            If BE.IdEmpresa = 0 Then BE.IdEmpresa = CInt(l.Escalar("SELECT COALESCE(MAX(idempresa), @e) FROM m_sucursales WHERE idsucursal = @s", "@e", Datos.IdEmpresa(), "@s", BE.idSucursal))
            If String.IsNullOrEmpty(BE.Documento) Then BE.Documento = CStr(l.Escalar("SELECT COALESCE(MAX(serie), @f) FROM documento_serie WHERE codigo_documento = @d AND numero_serie = @s",
                "@f", Format(BE.Numero_Serie, "000"), "@d", If(BE.Codigo_Documento, ""), "@s", BE.Numero_Serie)) & "-" & Format(BE.Numero_Documento, "00000000")
            Dim id As Integer = Insertar(l, "CABECERA_DOCUMENTO", BE, Nothing)
            For Each pr In BE.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                Dim lista = TryCast(pr.GetValue(BE, Nothing), IList)
                If lista Is Nothing OrElse TypeOf pr.GetValue(BE, Nothing) Is String Then Continue For
                For Each det In lista
                    Insertar(l, "DETALLE_DOCUMENTO", det, id)
                Next
            Next
            l.Confirmar()
            Return id
        End Using
    End Function

    Private Shared Function Insertar(l As Datos.Lote, tabla As String, be As Object, idtransaccion As Object) As Integer
        Dim columnas As New List(Of String)
        Dim valores As New List(Of Object)
        For Each c As DataColumn In l.Tabla("SELECT * FROM " & tabla & " WHERE 1 = 0").Columns
            If c.ColumnName.Equals("IDTRANSACCION", StringComparison.OrdinalIgnoreCase) Then
                ' the header's key is generated; a line takes its header's
                If idtransaccion IsNot Nothing Then columnas.Add(c.ColumnName) : valores.Add("@p" & columnas.Count) : valores.Add(idtransaccion)
                Continue For
            End If
            Dim pr = be.GetType().GetProperty(c.ColumnName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
            If pr Is Nothing OrElse pr.GetIndexParameters().Length > 0 Then Continue For
            Dim v = pr.GetValue(be, Nothing)
            If v Is Nothing OrElse (TypeOf v IsNot String AndAlso TypeOf v Is IEnumerable) Then Continue For
            columnas.Add(c.ColumnName) : valores.Add("@p" & columnas.Count) : valores.Add(v)
        Next
        Dim nombres As New List(Of String)
        For i = 1 To columnas.Count
            nombres.Add("@p" & i)
        Next
        Return l.Insertar("INSERT INTO " & tabla & " (" & String.Join(", ", columnas) & ") VALUES (" & String.Join(", ", nombres) & ")", valores.ToArray())
    End Function

End Class
