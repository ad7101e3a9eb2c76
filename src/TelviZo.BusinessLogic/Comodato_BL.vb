' Creates, edits, annuls and reads asset-loan documents and their lines. Each write runs inside
' one Datos.Lote, which is confirmed at the end. nuevo settles the document number, advances the
' series counter, inserts the header and then calls Lineas for the lines. actualizar replaces the
' lines by deleting them and calling Lineas again. Reads return either an entity
' (traerCabeceraPorID) or DataTables built from two SELECT constants: Cabeceras gives one row per
' document, and Ruta gives one row per line of a distribution order's loans. The route queries
' leave out documents in state '05', and so does the header update.
Imports System.Collections.Generic

''' <summary>Loans of assets to customers (comodato, comodato_detalle): bottles, coolers, shelves lent with a document, on a
''' distribution order when they travel with the route; also the fixed-asset control screens (ControlActivos).</summary>
Public Class Comodato_BL

    Public Shared Function nuevo(ByVal be As Comodato_BE) As Integer
        Using l As New Datos.Lote()
            ' Auditing comes first so the header is inserted with its audit id already set.
            be.Idauditoria = l.Auditar(0, "CREACION")
            ' A company id of 0 is treated as unset and takes Datos.IdEmpresa().
            If be.Idempresa = 0 Then be.Idempresa = Datos.IdEmpresa()
            ' With no number given, the next one is the highest number already used for that
            ' document code and series, plus one: numbers 1 to 41 give 42. A number set by the
            ' caller is kept here.
            If be.Numero_documento = 0 Then be.Numero_documento = CInt(l.Escalar("SELECT COALESCE(MAX(numero_documento), 0) + 1 FROM comodato WHERE codigo_documento = @d AND serie = @s",
                                                                              "@d", be.Codigo_documento, "@s", be.Serie))
            ' The series' number advances (the screen proposes numero_actual + 1), past any number already given.
            Dim n = l.Escalar("UPDATE documento_serie SET numero_actual = GREATEST(COALESCE(numero_actual, 0), @n - 1, " &
                "(SELECT COALESCE(MAX(numero_documento), 0) FROM comodato WHERE codigo_documento = @d AND serie = @s)) + 1 WHERE codigo_documento = @d AND numero_serie = @s RETURNING numero_actual",
                              "@d", be.Codigo_documento, "@s", be.Serie, "@n", be.Numero_documento)
            ' When the series row exists, the document takes the counter's new value. GREATEST
            ' raises it to at least the number given and above any stored number. Given 42, with
            ' counter 40 and 45 stored, the result is GREATEST(40, 41, 45) + 1 = 46. With no
            ' series row, RETURNING yields nothing and the number stays as computed.
            If n IsNot Nothing Then be.Numero_documento = CInt(n)
            ' The entity's IdOrdenDistribucion fills iddistribucion. A null issue date becomes the
            ' current timestamp.
            be.Idcomodato = l.Insertar("INSERT INTO comodato (codigo_documento, serie, numero_documento, idempresa, idpersona, idvendedor, iddistribucion, idtransaccion, referencia, " &
                "direccion, fecha_emision, observacion, idauditoria) VALUES (@Codigo_documento, @Serie, @Numero_documento, @Idempresa, @Idpersona, @Idvendedor, @IdOrdenDistribucion, " &
                "@Idtransaccion, @Referencia, @Direccion, COALESCE(@Fecha_emision, CURRENT_TIMESTAMP), @Observacion, @Idauditoria)", Datos.DeBE(be))
            ' Lines are written after the insert because they need the new Idcomodato.
            Lineas(l, be)
            l.Confirmar()
        End Using
        Return be.Idcomodato
    End Function

    Public Shared Function actualizar(ByVal be As Comodato_BE) As Boolean
        Using l As New Datos.Lote()
            be.Idauditoria = l.Auditar(be.Idauditoria, "MODIFICACION")
            ' Headers in state '05' are not matched, so n is 0 for them. n counts only this header
            ' update.
            Dim n = l.Ejecutar("UPDATE comodato SET idpersona = @Idpersona, idvendedor = @Idvendedor, iddistribucion = @IdOrdenDistribucion, idtransaccion = @Idtransaccion, " &
                "referencia = @Referencia, direccion = @Direccion, fecha_emision = @Fecha_emision, fecha_cierre = @Fecha_cierre, observacion = @Observacion, idauditoria = @Idauditoria " &
                "WHERE idcomodato = @Idcomodato AND codigo_estado <> '05'", Datos.DeBE(be))
            ' Every stored line is removed, and Lineas inserts the entity's list again, numbering
            ' secuencia from 1.
            l.Ejecutar("DELETE FROM comodato_detalle WHERE idcomodato = @id", "@id", be.Idcomodato)
            Lineas(l, be)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Shared Sub Lineas(ByVal l As Datos.Lote, ByVal be As Comodato_BE)
        ' secuencia is the 1-based position in Detalles, so the list's order becomes the stored
        ' order. A null Detalles writes no lines.
        Dim s = 0
        For Each d In If(be.Detalles, New List(Of Comodato_BE.detalleBE))
            s += 1
            l.Ejecutar("INSERT INTO comodato_detalle (idcomodato, secuencia, codigo_producto, codigo_unimed, descripcion, cantidad) VALUES (@id, @s, @codigo_producto, @Codigo_unimed, " &
                       "@Descripcion, @Cantidad)", Datos.DeBE(d, "@id", be.Idcomodato, "@s", s))
        Next
    End Sub

    Public Shared Function anular(ByVal Idcomodato As Object, ByVal Idauditoria As Object) As Boolean
        ' Only the state and the audit id change; the lines stay. The audit and the update run
        ' through Datos directly rather than inside a Lote.
        Dim aud = Datos.Auditar(CInt(Val(If(Idauditoria, 0))), "ANULACION")
        Return Datos.Ejecutar("UPDATE comodato SET codigo_estado = '05', idauditoria = @aud WHERE idcomodato = @id", "@aud", aud, "@id", CInt(Val(If(Idcomodato, 0)))) > 0
    End Function

    Public Shared Function traerCabeceraPorID(ByVal Idcomodato As Object) As Comodato_BE
        ' The aliases IdOrdenDistribucion and ruc match the entity's property names. When no row
        ' is found, an empty entity is returned.
        Dim be = Datos.Obtener(Of Comodato_BE)("SELECT a.*, a.iddistribucion AS IdOrdenDistribucion, p.numero_identidad AS ruc FROM comodato a LEFT JOIN persona p ON p.idpersona = a.idpersona " &
                                               "WHERE a.idcomodato = @id", "@id", CInt(Val(If(Idcomodato, 0))))
        If be Is Nothing Then Return New Comodato_BE
        ' Lines come back by secuencia, the order in which Lineas numbered them.
        be.Detalles = Datos.Lista(Of Comodato_BE.detalleBE)("SELECT * FROM comodato_detalle WHERE idcomodato = @id ORDER BY secuencia", "@id", be.Idcomodato)
        Return be
    End Function

    Public Shared Function listaDetallesPorID(ByVal Idcomodato As Object) As DataTable
        ' The description and the unit fall back to the product's own values when the line leaves
        ' them null. cajas and botellas are constant 0.0 columns.
        Return Datos.Tabla("SELECT d.secuencia, d.codigo_producto, COALESCE(d.descripcion, p.producto) AS producto, COALESCE(d.codigo_unimed, p.codigo_unimed) AS codigo_unimed, d.cantidad, " &
                           "d.cantidad_devuelta, 0.0 AS cajas, 0.0 AS botellas FROM comodato_detalle d LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE d.idcomodato = @id ORDER BY d.secuencia",
                           "@id", CInt(Val(If(Idcomodato, 0))))
    End Function

    ''' <summary>The loan documents, one row each (fecha_documento: its date of issue, as the route's liquidation names it).</summary>
    Private Const Cabeceras As String = "SELECT a.idcomodato, a.idcomodato AS iddocumento, a.codigo_documento, d.abreviado || '-' || CAST(a.serie AS varchar(5)) || '-' || CAST(a.numero_documento AS varchar(10)) AS documento, " &
        "a.fecha_emision, a.fecha_emision AS fecha_documento, a.fecha_cierre, p.persona, p.numero_identidad AS ruc, v.vendedor, a.iddistribucion, a.referencia, a.observacion, a.codigo_estado, e.estado, a.idauditoria " &
        "FROM comodato a LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento LEFT JOIN persona p ON p.idpersona = a.idpersona " &
        "LEFT JOIN vendedor v ON v.codigo_vendedor = a.idvendedor LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1"

    Public Shared Function listaCabecerasPorFecha(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Pedidos_BL.Periodo supplies the date condition on fecha_emision, using the @ini and @fin
        ' values bound here. Newest documents come first.
        Return Datos.Tabla(Cabeceras & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_emision") & " ORDER BY a.fecha_emision DESC", "@ini", FechaIni, "@fin", FechaFin)
    End Function

    ''' <summary>The loan documents of the route, one row each with its date and state (liquidation of the distribution order).</summary>
    Public Shared Function liquidacionComodato(ByVal Iddistribucion As Object) As DataTable
        ' Cabeceras ends in WHERE 1 = 1, so conditions are appended with AND. Annulled documents
        ' ('05') are excluded.
        Return Datos.Tabla(Cabeceras & " AND a.iddistribucion = @id AND a.codigo_estado <> '05' ORDER BY a.idcomodato", "@id", CInt(Val(If(Iddistribucion, 0))))
    End Function

    Public Shared Function liquidacionComodatoPrint(ByVal Iddistribucion As Integer) As DataTable
        ' Ruta already filters by the @id distribution and excludes '05', so only the ordering is
        ' added here, grouping lines by product category.
        Return Datos.Tabla(Ruta & " ORDER BY pr.categoria, d.codigo_producto", "@id", Iddistribucion)
    End Function

    ''' <summary>
    ''' The inner JOIN gives one row per line, so a loan without lines does not appear. The unit is
    ''' returned twice, as codigo_unimed and as unidad_medida.
    ''' </summary>
    Private Const Ruta As String = "SELECT a.idcomodato, a.idcomodato AS iddocumento, doc.abreviado || '-' || CAST(a.serie AS varchar(5)) || '-' || CAST(a.numero_documento AS varchar(10)) AS documento, " &
        "a.fecha_emision, p.persona, d.codigo_producto, COALESCE(d.descripcion, pr.producto) AS producto, COALESCE(d.codigo_unimed, pr.codigo_unimed) AS codigo_unimed, " &
        "COALESCE(d.codigo_unimed, pr.codigo_unimed) AS unidad_medida, pr.categoria, d.cantidad, a.codigo_estado, a.idauditoria FROM comodato a " &
        "JOIN comodato_detalle d ON d.idcomodato = a.idcomodato LEFT JOIN documento doc ON doc.codigo_documento = a.codigo_documento LEFT JOIN persona p ON p.idpersona = a.idpersona " &
        "LEFT JOIN producto pr ON pr.codigo_producto = d.codigo_producto WHERE a.iddistribucion = @id AND a.codigo_estado <> '05'"

End Class
