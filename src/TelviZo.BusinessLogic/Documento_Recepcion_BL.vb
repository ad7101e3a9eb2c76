' Saves and reads suppliers' received documents, a header plus its lines, and moves them through
' rejection, re-sending and reversal of processing. The Campos and CamposDetalle lists drive both
' the SQL text and its parameters. Parametros pairs each column with the entity property of the
' same name, read by reflection through Leer, so a new column needs a matching property or it is
' written as NULL. Nuevo and Actualiza write the audit entry, header and lines in one Datos.Lote,
' committed by Confirmar. The state changes share Estado, which adds an audit entry and updates
' flags under it.
Imports System.Collections.Generic

''' <summary>Suppliers' documents received (documentos_recepcion_cabecera, alias a in the screens' filters, b its document
''' type; lines documentos_recepcion_detalle): amounts in soles and dollars, withholdings, guarantee fund, net to pay, and
''' the flags of their course (programmed, processed, rejected, cancelled, annulled).</summary>
Public Class Documento_Recepcion_BL

    ''' <summary>
    ''' Every name must match a property of Documento_Recepcion_BE, ignoring case, or its value is
    ''' sent as NULL. The separator must stay ", ": INSERT builds its parameters by replacing ", "
    ''' with ", @", while UPDATE splits on the comma.
    ''' </summary>
    Private Const Campos As String = "idpersona, tipo_persona, codigo_documento, documento, fecha_emision, fecha_vencimiento, fecha_recepcion, fecha_programacion, codigo_forpag, " &
        "codigo_moneda, tipo_cambio, idproyecto, centro_costo, partida, glosa, valor_venta_soles, valor_venta_dolares, no_afecto_soles, no_afecto_dolares, igv_soles, igv_dolares, " &
        "total_soles, total_dolares, imp_renta_soles, imp_renta_dolares, porc_renta, detraccion_soles, detraccion_dolares, porcentaje_detraccion, codigo_detraccion, tiene_detraccion, " &
        "fondo_garantia_soles, fondo_garantia_dolares, porcentaje_fondo_garantia, flag_fondo_garantia, neto_pagar_soles, neto_pagar_dolares, porcentaje_igv, aplicar_retencion, " &
        "calculo_manual, flag_anulado, flag_programado, flag_procesado, flag_cancelado, flag_rechazado, idprovision"

    ''' <summary>
    ''' Matched by name against each line object's properties, the same way as Campos. The ", "
    ''' separator rule applies here too.
    ''' </summary>
    Private Const CamposDetalle As String = "secuencia, item, idorden, cantidad, pu_soles, pu_dolares, importe_soles, importe_dolares, no_afecto_soles, no_afecto_dolares, glosa, cuenta, " &
        "centro_costo, partida, analitico_contable, codigo_concepto, codigo_documento, documento, idpersona, tipo_persona, dh, tipo_calculo, adelanto, transferencia, codigo_banco_ref, cuenta_banco_ref"

    ''' <summary>The reception of the supplier's document (type and number; "" any) that meets the given filter over a and b;
    ''' the latest when several, 0 when none.</summary>
    Public Shared Function Obtener_Codigo_Recepcion(ByVal Tipo As Integer, ByVal IdPersona As Object, ByVal Codigo_Documento As Object, ByVal Documento As Object, ByVal Filtro As String) As Integer
        ' MAX returns the highest, i.e. the latest, reception code. Annulled receptions are
        ' skipped, and a NULL flag counts as not annulled. An empty type or number switches off
        ' that condition. With no match MAX gives NULL, which becomes 0 through If and Val.
        Return CInt(Val(If(Datos.Escalar("SELECT MAX(a.codigo_recepcion) FROM documentos_recepcion_cabecera a LEFT JOIN documento b ON b.codigo_documento = a.codigo_documento " &
                                         "WHERE a.idpersona = @p AND (@d = '' OR a.codigo_documento = @d) AND (@n = '' OR a.documento = @n) AND COALESCE(a.flag_anulado, 'N') = 'N'" & Datos.Filtro(Filtro),
                                         "@p", FilasCompras.Id(IdPersona), "@d", CStr(If(Codigo_Documento, "")), "@n", CStr(If(Documento, ""))), 0).ToString()))
    End Function

    ''' <summary>Receptions registered between the dates (none: all) that meet the given filter over a.</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Compra_Orden_BL.Fechas adds the date condition on fecha_recepcion, while @ini and @fin
        ' are always sent. Flags are coalesced to 'N' so screens never see NULL. ok is a constant
        ' false column. doc joins the type's abbreviation and the number with a space.
        Return Datos.Tabla("SELECT a.codigo_recepcion, a.idpersona, p.persona, a.codigo_documento, b.abreviado || ' ' || a.documento AS doc, a.documento, a.fecha_emision, a.fecha_recepcion, " &
                           "a.fecha_vencimiento, a.codigo_moneda, m.moneda, m.abreviado AS mon, a.tipo_cambio, a.total_soles, a.total_dolares, a.neto_pagar_soles, a.neto_pagar_dolares, a.detraccion_soles, " &
                           "a.detraccion_dolares, a.fondo_garantia_soles, a.fondo_garantia_dolares, a.glosa, " &
                           "COALESCE(a.flag_programado, 'N') AS flag_programado, COALESCE(a.flag_procesado, 'N') AS flag_procesado, COALESCE(a.flag_rechazado, 'N') AS flag_rechazado, " &
                           "COALESCE(a.flag_cancelado, 'N') AS flag_cancelado, COALESCE(a.flag_anulado, 'N') AS flag_anulado, " &
                           "a.obs_rechazado, a.obs_procesado, b.flag_rph, b.flag_notacredito, a.codigo_programacion, a.idproyecto, a.codigo_estado, e.estado, a.idauditoria, CAST(0 AS boolean) AS ok " &
                           "FROM documentos_recepcion_cabecera a LEFT JOIN documento b ON b.codigo_documento = a.codigo_documento LEFT JOIN persona p ON p.idpersona = a.idpersona " &
                           "LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1" &
                           Compra_Orden_BL.Fechas("a.fecha_recepcion", FechaIni, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY a.fecha_recepcion DESC, a.codigo_recepcion DESC",
                           "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>The lines, with their amounts in the document's currency as the receiving screens show and edit them (importe, no_afecto,
    ''' pu, impuesto at the document's IGV rate on the taxed part, total).</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Recepcion As Object) As DataTable
        ' Currency '02' selects the dollar columns and any other code the soles ones. impuesto is
        ' importe times the IGV rate over 100, rounded to 2 places, with a NULL rate counted as 0:
        ' importe 100.00 at 18 gives 18.00, and with no_afecto 5.00 the total is 123.00.
        ' flag_detraccion and idcentrogestion are constants.
        Return Datos.Tabla("SELECT x.*, x.importe + x.impuesto + x.no_afecto AS total FROM (SELECT d.*, d.partida AS partida_nombre, " &
            "CASE WHEN c.codigo_moneda = '02' THEN d.importe_dolares ELSE d.importe_soles END AS importe, " &
            "CASE WHEN c.codigo_moneda = '02' THEN d.no_afecto_dolares ELSE d.no_afecto_soles END AS no_afecto, CASE WHEN c.codigo_moneda = '02' THEN d.pu_dolares ELSE d.pu_soles END AS pu, " &
            "ROUND(CASE WHEN c.codigo_moneda = '02' THEN d.importe_dolares ELSE d.importe_soles END * COALESCE(c.porcentaje_igv, 0) / 100, 2) AS impuesto, " &
            "CAST('N' AS varchar(1)) AS flag_detraccion, 0 AS idcentrogestion FROM documentos_recepcion_detalle d " &
            "JOIN documentos_recepcion_cabecera c ON c.codigo_recepcion = d.codigo_recepcion WHERE d.codigo_recepcion = @id) x ORDER BY x.secuencia", "@id", FilasCompras.Id(Codigo_Recepcion))
    End Function

    ''' <summary>The reception filled; an empty entity when none.</summary>
    Public Shared Function Obtener_Cabecera(ByVal Codigo_Recepcion As Object) As Documento_Recepcion_BE
        ' A miss returns a new empty entity, never Nothing.
        Return If(Datos.Obtener(Of Documento_Recepcion_BE)("SELECT * FROM documentos_recepcion_cabecera WHERE codigo_recepcion = @id", "@id", FilasCompras.Id(Codigo_Recepcion)), New Documento_Recepcion_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As Documento_Recepcion_BE) As Boolean
        BE.Tipo_Persona = 2 ' a supplier's document (the screens set none; payables are picked by tipo_persona 2)
        Using l As New Datos.Lote()
            ' The audit entry comes first, with 0 as the previous entry, so its id can go into
            ' idauditoria on the insert.
            Dim aud = l.Auditar(0, "CREACION")
            ' "idpersona, tipo_persona, ..." becomes "@idpersona, @tipo_persona, ...". Every new
            ' reception starts with codigo_estado '03'. The value Insertar returns is taken as the
            ' new codigo_recepcion.
            Dim id = l.Insertar("INSERT INTO documentos_recepcion_cabecera (" & Campos & ", codigo_estado, idempresa, idauditoria) VALUES (@" & Campos.Replace(", ", ", @") & ", '03', @e, @aud)",
                                Parametros(BE, Campos, "@e", Datos.IdEmpresa(), "@aud", aud))
            ' Lines are written in the same batch, before Confirmar, so they are committed
            ' together with the header.
            Detalles(l, id, BE)
            l.Confirmar()
            ' The code and audit id reach the entity only after Confirmar. Poner sets them by
            ' reflection, converting to the property's type.
            Poner(BE, "Codigo_Recepcion", id)
            Poner(BE, "IdAuditoria", aud)
        End Using
        Return True
    End Function

    Public Shared Function Actualiza(ByVal BE As Documento_Recepcion_BE) As Boolean
        Dim id = FilasCompras.Id(Leer(BE, "Codigo_Recepcion"))
        BE.Tipo_Persona = 2
        Using l As New Datos.Lote()
            ' The new audit entry is chained to the entity's current IdAuditoria.
            Dim aud = l.Auditar(FilasCompras.Id(Leer(BE, "IdAuditoria")), "MODIFICACION")
            ' The SET list is built from Campos, e.g. "idpersona = @idpersona, tipo_persona =
            ' @tipo_persona". When no reception has that code it returns False before touching
            ' lines or calling Confirmar.
            If l.Ejecutar("UPDATE documentos_recepcion_cabecera SET " & String.Join(", ", Campos.Split(","c).Select(Function(c) c.Trim() & " = @" & c.Trim())) &
                          ", idauditoria = @aud WHERE codigo_recepcion = @id", Parametros(BE, Campos, "@aud", aud, "@id", id)) = 0 Then Return False
            Detalles(l, id, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    ' The lines of the entity (its Detalles, when it has them) replace the reception's.
    Private Shared Sub Detalles(ByVal l As Datos.Lote, ByVal Id As Integer, ByVal BE As Object)
        ' With no Detalles property, or a Nothing value, the existing lines stay as they are. An
        ' empty list deletes them all.
        Dim lista = TryCast(Leer(BE, "Detalles"), IEnumerable)
        If lista Is Nothing Then Return
        ' Lines are fully replaced: every stored line is deleted and the list is inserted again.
        l.Ejecutar("DELETE FROM documentos_recepcion_detalle WHERE codigo_recepcion = @id", "@id", Id)
        Dim n = 0
        For Each d In lista
            n += 1
            ' An @secuencia value is placed before the column values: the line's own Secuencia
            ' when above 0, otherwise its position in the list. For example, a third line without
            ' Secuencia is given 3.
            l.Ejecutar("INSERT INTO documentos_recepcion_detalle (codigo_recepcion, " & CamposDetalle & ") VALUES (@id, @" & CamposDetalle.Replace(", ", ", @") & ")",
                       Parametros(d, CamposDetalle, "@id", Id, "@secuencia", If(FilasCompras.Id(Leer(d, "Secuencia")) > 0, Leer(d, "Secuencia"), n)))
        Next
    End Sub

    ''' <summary>Rejected with the reason.</summary>
    Public Shared Function Rechaza(ByVal Codigo_Recepcion As Object, ByVal Referencia As String, ByVal IdAuditoria As Object) As Boolean
        Return Estado(Codigo_Recepcion, IdAuditoria, "RECHAZO", "flag_rechazado = 'S', obs_rechazado = @ref", "@ref", Referencia)
    End Function

    ''' <summary>Sent again after a rejection, with the note.</summary>
    Public Shared Function ReEnvia(ByVal Codigo_Recepcion As Object, ByVal IdAuditoria As Object, ByVal Referencia As String) As Boolean
        Return Estado(Codigo_Recepcion, IdAuditoria, "REENVIO", "flag_rechazado = 'N', obs_reenviado = @ref", "@ref", Referencia)
    End Function

    ''' <summary>Processing taken back: no longer processed nor tied to its provision and voucher.</summary>
    Public Shared Function Extorna(ByVal Codigo_Recepcion As Object, ByVal IdAuditoria As Object, ByVal IdProvision As Object, ByVal IdVoucher As Object) As Boolean
        Return Estado(Codigo_Recepcion, IdAuditoria, "EXTORNO", "flag_procesado = 'N', idprovision = 0", "@prov", IdProvision, "@vou", IdVoucher)
    End Function

    Private Shared Function Estado(ByVal Id As Object, ByVal IdAuditoria As Object, ByVal Glosa As String, ByVal Sets As String, ParamArray Mas() As Object) As Boolean
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(FilasCompras.Id(IdAuditoria), Glosa)
            Dim p As New List(Of Object)(Mas)
            p.AddRange({"@id", FilasCompras.Id(Id), "@aud", aud})
            If l.Ejecutar("UPDATE documentos_recepcion_cabecera SET " & Sets & ", idauditoria = @aud WHERE codigo_recepcion = @id", p.ToArray()) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

    ' @column/value of every listed column: the entity's property of that name, NULL when it has none.
    Private Shared Function Parametros(ByVal BE As Object, ByVal Columnas As String, ParamArray Extra() As Object) As Object()
        ' The Extra pairs come first, followed by one "@column", value pair per listed column. The
        ' value is Nothing when the object lacks that property.
        Dim p As New List(Of Object)(Extra)
        For Each c In Columnas.Split(","c)
            p.Add("@" & c.Trim()) : p.Add(Leer(BE, c.Trim()))
        Next
        Return p.ToArray()
    End Function

    Private Shared Function Leer(ByVal BE As Object, ByVal Nombre As String) As Object
        ' Public instance properties are looked up ignoring case, so the column idpersona finds a
        ' property IdPersona.
        Dim pr = BE.GetType().GetProperty(Nombre, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Return If(pr Is Nothing, Nothing, pr.GetValue(BE, Nothing))
    End Function

    Private Shared Sub Poner(ByVal BE As Object, ByVal Nombre As String, ByVal Valor As Object)
        Dim pr = BE.GetType().GetProperty(Nombre, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Absent or read-only properties are left alone. Convert.ChangeType throws when the value
        ' cannot be converted to the property's type.
        If pr IsNot Nothing AndAlso pr.CanWrite Then pr.SetValue(BE, Convert.ChangeType(Valor, pr.PropertyType), Nothing)
    End Sub

End Class
