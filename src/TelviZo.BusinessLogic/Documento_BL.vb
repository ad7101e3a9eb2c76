''' <summary>Document types (table documento: codigo_documento, documento, abreviado and the flag_* that say what each
''' type is for) and their reasons (table documento_motivo).</summary>
Public Class Documento_BL

    Private Const Columnas As String = "codigo_documento, documento, abreviado, dh, codigo_tributario, comentario, codigo_estado, idauditoria, " &
        "flag_sistema, flag_serie, flag_credito, flag_almacen, flag_venta, flag_letra_cobrar, flag_letra, flag_notacredito, flag_notadebito, flag_dua, flag_rph, " &
        "flag_igv, autogenera, flag_coa, flag_os, flag_pos, flag_cotizacion, flag_percepcion, flag_honorarios, flag_compra, flag_gasto, flag_retencion, " &
        "flag_pagoadelantado, flag_letraxcobrar, flag_opago, flag_fact_electronica, flag_requerimiento, flag_oc"

    ''' <summary>The columns as they are read: a document's comment is never null.</summary>
    Private Shared ReadOnly Lectura As String = Columnas.Replace(" comentario,", " COALESCE(comentario, '') AS comentario,")

    ''' <summary>Document types with every column; Filtro is given SQL (e.g. "flag_venta='S'").</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' The fixed WHERE 1 = 1 gives the text from Datos.Filtro a clause to follow. The rows come
        ' ordered by codigo_documento.
        Dim dt = Datos.Tabla("SELECT " & Lectura & " FROM documento WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY codigo_documento")
        ' id_color is not a table column. It is looked up per row in General.TB_Estados by
        ' codigo_estado.
        dt.Columns.Add("id_color", GetType(Integer))
        For Each r As DataRow In dt.Rows
            Dim e = If(General.TB_Estados Is Nothing, Nothing, General.TB_Estados.Select("codigo_estado='" & CStr(r("codigo_estado")) & "'"))
            ' A row gets 0 when TB_Estados is Nothing or has no row for its state; for example, a
            ' state '02' missing there gives 0.
            r("id_color") = If(e IsNot Nothing AndAlso e.Length > 0, e(0)("id_color"), 0)
        Next
        ' The id_color values were set in memory, so AcceptChanges leaves the rows Unchanged
        ' rather than Modified.
        dt.AcceptChanges()
        Return dt
    End Function

    Public Shared Function Obtener(ByVal Codigo_Documento As String) As Documento_BE
        ' This reads through Lectura, so a null comentario arrives as ''.
        Return Datos.Obtener(Of Documento_BE)("SELECT " & Lectura & " FROM documento WHERE codigo_documento = @c", "@c", Codigo_Documento)
    End Function

    ''' <summary>The document type as the point of sale reads it (same table, same database).</summary>
    Public Shared Function Obtener_POS(ByVal Codigo_Documento As String) As Documento_BE
        ' This and ObtenerLocal only delegate to Obtener and run the same query.
        Return Obtener(Codigo_Documento)
    End Function

    Public Shared Function ObtenerLocal(ByVal Codigo_Documento As String) As Documento_BE
        Return Obtener(Codigo_Documento)
    End Function

    ''' <summary>The value ("S"/"N") of one flag column of the document type; "N" when unknown.</summary>
    Public Shared Function Obtener_Flag(ByVal Codigo_Documento As Object, ByVal Flag As String) As String
        ' The name is trimmed and lower-cased before it is checked, so " FLAG_VENTA " becomes
        ' "flag_venta".
        Dim columna = Flag.Trim().ToLower()
        ' The name is put into the SQL text, so it must appear in Columnas and start with "flag_".
        ' "codigo_estado" is in Columnas but fails the prefix test, so it returns "N" without a
        ' query.
        If Not Columnas.Contains(columna) OrElse Not columna.StartsWith("flag_") Then Return "N"
        ' A Nothing result, as for an unknown code, becomes "N".
        Return CStr(If(Datos.Escalar("SELECT " & columna & " FROM documento WHERE codigo_documento = @c", "@c", CStr(Codigo_Documento)), "N"))
    End Function

    ''' <summary>The code of the (first active) document type whose flag column is 'S'.</summary>
    Public Shared Function Obtener_Codigo_Documento(ByVal Flag As String) As String
        Dim columna = Flag.Trim().ToLower()
        If Not Columnas.Contains(columna) OrElse Not columna.StartsWith("flag_") Then Return ""
        ' Only active types (codigo_estado '01') count, and MIN picks the lowest code. If '03' and
        ' '01' both have flag_venta = 'S', the result is '01'. A failed name check or no match
        ' gives "".
        Return CStr(If(Datos.Escalar("SELECT MIN(codigo_documento) FROM documento WHERE " & columna & " = 'S' AND codigo_estado = '01'"), ""))
    End Function

    Public Shared Function Nuevo(ByVal BE As Documento_BE) As Boolean
        If String.IsNullOrEmpty(BE.Codigo_Documento) Then ' a new type takes the next two-digit code
            Dim n = 0
            For Each r As DataRow In Datos.Tabla("SELECT codigo_documento FROM documento").Rows
                ' Val takes each code's leading number, so the largest numeric code wins. Existing
                ' codes "01", "07" and "12" give n = 12.
                n = Math.Max(n, CInt(Val(CStr(r(0)))))
            Next
            ' Here n = 12 becomes "13", and an empty table gives "01". The "00" format pads but
            ' never truncates, so 100 gives "100".
            BE.Codigo_Documento = (n + 1).ToString("00")
        End If
        ' The audit id is stored on BE before the INSERT so that idauditoria is written with the
        ' row.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' The column list and the @names come from the same list, so their order matches.
        ' @Codigo_Estado is passed as BE.Codigo_Estado, or "01" when that is Nothing.
        Return Datos.Ejecutar("INSERT INTO documento (" & Columnas & ") VALUES (" & Parametros() & ")", Datos.DeBE(BE, "@Codigo_Estado", If(BE.Codigo_Estado, "01"))) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Documento_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' The SET list also includes codigo_documento = @codigo_documento, which sets the key to
        ' its own value.
        Dim sets = String.Join(", ", Array.ConvertAll(Columnas.Split(","c), Function(c) c.Trim() & " = @" & c.Trim()))
        Return Datos.Ejecutar("UPDATE documento SET " & sets & " WHERE codigo_documento = @codigo_documento", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function Anular(ByVal Codigo_Documento As Object, ByVal IdAuditoria As Object) As Boolean
        ' IdAuditoria may be Nothing, which becomes 0, or text, which Val reads.
        Dim a = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULADO")
        ' Annulling keeps the row. It only sets state '02' and the new audit id.
        Return Datos.Ejecutar("UPDATE documento SET codigo_estado = '02', idauditoria = @a WHERE codigo_documento = @c", "@c", CStr(Codigo_Documento), "@a", a) > 0
    End Function

    ''' <summary>Deletes the type and its reasons; "OK", or why not (it has series).</summary>
    Public Shared Function eliminar(ByVal Codigo_Documento As Object) As String
        ' Any row in documento_serie blocks the delete, and the message is returned in place of
        ' "OK".
        If CInt(Datos.Escalar("SELECT COUNT(*) FROM documento_serie WHERE codigo_documento = @c", "@c", CStr(Codigo_Documento))) > 0 Then
            Return "El documento tiene series registradas."
        End If
        Using l As New Datos.Lote
            ' The reasons hang on the type's code, so they are deleted first, in the same
            ' Datos.Lote as the type.
            l.Ejecutar("DELETE FROM documento_motivo WHERE codigo_documento = @c", "@c", CStr(Codigo_Documento))
            l.Ejecutar("DELETE FROM documento WHERE codigo_documento = @c", "@c", CStr(Codigo_Documento))
            l.Confirmar()
        End Using
        Return "OK"
    End Function

    ''' <summary>
    ''' This list has the same role for documento_motivo that Columnas has for documento: SELECT,
    ''' INSERT and the SET list.
    ''' </summary>
    Private Const ColumnasMotivo As String = "codigo_documento, codigo_motivo, motivo, abreviado, cuenta, idmovimiento, flag_factura, codigo_estado, idauditoria, " &
        "flag_requiere_factura, flag_actualiza_pedido, flag_contra_guia, flag_contra_stock, flag_predeterminado, flag_descuento, flag_diferida, flag_preventa, " &
        "flag_consignacion, flag_contra_od, codigo_documento_almacen, flag_contra_pedido"

    ''' <summary>Reasons of the document type (codigo_motivo, motivo, abreviado, flag_predeterminado, codigo_estado ...);
    ''' Filtro is given SQL.</summary>
    Public Shared Function traerMotivos(ByVal Codigo_Documento As String, ByVal Filtro As String) As DataTable
        ' Sorting DESC on the text flag puts 'S' defaults first. flag_consignacion is also
        ' returned as flag_consignaciones.
        Return Datos.Tabla("SELECT " & ColumnasMotivo & ", flag_consignacion AS flag_consignaciones FROM documento_motivo WHERE codigo_documento = @c" & Datos.Filtro(Filtro) &
                           " ORDER BY flag_predeterminado DESC, codigo_motivo", "@c", Codigo_Documento)
    End Function

    Public Shared Function traerMotivoPorID(ByVal Codigo_Motivo As String, ByVal Codigo_Documento As String) As Documento_BE.MotivosBE
        Return Datos.Obtener(Of Documento_BE.MotivosBE)("SELECT " & ColumnasMotivo & " FROM documento_motivo WHERE codigo_documento = @c AND codigo_motivo = @m",
                                                       "@c", Codigo_Documento, "@m", Codigo_Motivo)
    End Function

    Public Shared Function NuevoMotivo(ByVal BE As Documento_BE.MotivosBE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' The next code counts only all-digit codes of the same type (the PostgreSQL ~ match).
        ' Codes '01', '02' and 'X1' give '03', and none gives '01'.
        If String.IsNullOrEmpty(BE.codigo_motivo) Then BE.codigo_motivo = CStr(Datos.Escalar("SELECT LPAD(CAST(COALESCE(MAX(CAST(codigo_motivo AS int)), 0) + 1 AS varchar(5)), 2, '0') " &
            "FROM documento_motivo WHERE codigo_documento = @c AND codigo_motivo ~ '^[0-9]+$'", "@c", BE.codigo_documento))
        Return Datos.Ejecutar("INSERT INTO documento_motivo (" & ColumnasMotivo & ") VALUES (" & Parametros(ColumnasMotivo) & ")",
                              Datos.DeBE(BE, "@codigo_estado", If(BE.codigo_estado, "01"))) > 0
    End Function

    Public Shared Function actualizaMotivo(ByVal BE As Documento_BE.MotivosBE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Dim sets = String.Join(", ", Array.ConvertAll(ColumnasMotivo.Split(","c), Function(c) c.Trim() & " = @" & c.Trim()))
        ' A reason is identified by both codigo_documento and codigo_motivo.
        Return Datos.Ejecutar("UPDATE documento_motivo SET " & sets & " WHERE codigo_documento = @codigo_documento AND codigo_motivo = @codigo_motivo", Datos.DeBE(BE)) > 0
    End Function

    Private Shared Function Parametros(Optional ByVal Lista As String = Columnas) As String
        ' Each name is trimmed and prefixed with @, so "a, b" gives "@a, @b". Without an argument
        ' it uses Columnas.
        Return String.Join(", ", Array.ConvertAll(Lista.Split(","c), Function(c) "@" & c.Trim()))
    End Function

End Class
