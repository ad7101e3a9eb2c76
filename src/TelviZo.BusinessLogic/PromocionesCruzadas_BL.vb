' Keeps cross promotions with the branches and categories they apply to, and serves both the admin
' screens and the point of sale. Grabar writes the head, branch and category rows in one batch,
' replacing the child rows but carrying each branch's consumo_actual over. At the register,
' PromocionesCruzadasVigentes offers the promotions in force whose branch stock is not used up.
' nuevoCliente records the customer who earned one and adds one to that branch's consumo_actual,
' and traerPorID finds it again by cash movement for the ticket. consumo_actual is the shared
' counter: nuevoCliente raises it, the register compares it with stock_max and traerTodos sums it
' over branches.
Imports System.Collections.Generic

''' <summary>Cross promotions (promocion_cruzada): a purchase of at least importe_minimo in a branch, while the promotion runs (fecha_inicio to
''' fecha_fin) and its stock at the branch lasts, earns the customer a benefit (a voucher) valid from vigencia_inicio to vigencia_fin.
''' The customers that earned it are kept in promocion_cruzada_cliente.</summary>
Public Class PromocionesCruzadas_BL

    ''' <summary>
    ''' Column list only, without FROM: each caller appends its own extra columns and a FROM in
    ''' which the promotion has alias p.
    ''' </summary>
    Private Const Columnas As String = "SELECT p.idpromocion_cruzada, p.nom_promocion, p.titulo, p.condiciones, p.fecha_inicio, p.fecha_fin, p.vigencia_inicio, p.vigencia_fin, " &
        "p.importe_minimo, p.flag_stock_max, p.stock_max, p.flag_acumulable, p.flag_entre_empresas, p.flag_genera_vale, p.importe_vale, p.porc_vale, p.cliente_opciones, " &
        "p.idmotivo_vale, p.codigo_estado, p.idauditoria"

    Private Const Vigente As String = " p.codigo_estado = '01' AND CAST(p.fecha_inicio AS date) <= @dia AND CAST(p.fecha_fin AS date) >= @dia"

    ''' <summary>The promotions whose time overlaps the dates (either may be empty), with the given SQL filter.</summary>
    Public Function traerTodos(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As Object) As DataTable
        ' Either bound is skipped when its parameter is null, which Fecha returns for a missing or
        ' non-date value. @fin is the day after FechaFin, so a FechaFin of the 10th includes
        ' promotions starting at any hour of the 10th. consumo_actual adds up all branches of the
        ' promotion.
        Return Datos.Tabla(Columnas & ", COALESCE((SELECT SUM(s.consumo_actual) FROM promocion_cruzada_sucursal s WHERE s.idpromocion_cruzada = p.idpromocion_cruzada), 0) AS consumo_actual " &
                           "FROM promocion_cruzada p WHERE (CAST(@ini AS timestamp) IS NULL OR p.fecha_fin >= @ini) AND (CAST(@fin AS timestamp) IS NULL OR p.fecha_inicio < @fin)" & Datos.Filtro(Filtro) &
                           " ORDER BY p.idpromocion_cruzada DESC", "@ini", Fecha(FechaInicio, 0), "@fin", Fecha(FechaFin, 1))
    End Function

    Public Function traerSucursales(ByVal IdPromocion As Object) As DataTable
        ' The left join keeps a branch row even when its branch is absent from m_sucursales, with
        ' a null name; a null id becomes 0 and finds nothing.
        Return Datos.Tabla("SELECT s.idpromocion_sucursal, s.idpromocion_cruzada, s.idsucursal, x.sucursal, s.stock_max, s.consumo_actual FROM promocion_cruzada_sucursal s " &
                           "LEFT JOIN m_sucursales x ON x.idsucursal = s.idsucursal WHERE s.idpromocion_cruzada = @id ORDER BY s.idsucursal", "@id", Id(IdPromocion))
    End Function

    Public Function traerCategorias(ByVal IdPromocion As Object) As DataTable
        ' Same shape as traerSucursales, with the category name taken from familia_categoria.
        Return Datos.Tabla("SELECT c.idpromocion_categoria, c.idpromocion_cruzada, c.idcategoria, f.categoria FROM promocion_cruzada_categoria c " &
                           "LEFT JOIN familia_categoria f ON f.idcategoria = c.idcategoria WHERE c.idpromocion_cruzada = @id ORDER BY c.idcategoria", "@id", Id(IdPromocion))
    End Function

    Public Function nuevo(ByVal BE As PromocionesCruzadas_BE) As Boolean
        ' Both public saves go through Grabar; the flag chooses between inserting a new head and
        ' updating the existing one.
        Return Grabar(BE, True)
    End Function

    Public Function actualizar(ByVal BE As PromocionesCruzadas_BE) As Boolean
        Return Grabar(BE, False)
    End Function

    ''' <summary>
    ''' Returns False only when the head UPDATE touches no row; errors raised by the batch are not
    ''' caught here.
    ''' </summary>
    Private Function Grabar(ByVal BE As PromocionesCruzadas_BE, ByVal Nuevo As Boolean) As Boolean
        Const Campos As String = "nom_promocion = @nom_promocion, titulo = @titulo, condiciones = @condiciones, fecha_inicio = @fecha_inicio, fecha_fin = @fecha_fin, " &
            "vigencia_inicio = @vigencia_inicio, vigencia_fin = @vigencia_fin, importe_minimo = @importe_minimo, flag_stock_max = @flag_stock_max, stock_max = @stock_max, " &
            "flag_entre_empresas = @entre, flag_genera_vale = @vale, importe_vale = @importe_vale, porc_vale = @porc_vale, cliente_opciones = @cliente_opciones, idmotivo_vale = @idmotivo_vale"
        ' All writes share one batch, confirmed only at the end; the early return on a missing
        ' head leaves before Confirmar.
        Using l As New Datos.Lote()
            ' Extra parameters: the two flags, under names that are not BE properties and
            ' normalized to S/N by Bandera, and null texts turned into empty strings.
            Dim p As Object() = {"@entre", Bandera(BE.flag_entre_empresas), "@vale", Bandera(BE.flag_genera_vale), "@condiciones", If(BE.condiciones, ""), "@nom_promocion", If(BE.nom_promocion, ""), "@titulo", If(BE.titulo, "")}
            If Nuevo Then
                ' A new promotion is first inserted with only its audit id, so the single UPDATE
                ' below fills the fields for new and existing rows alike.
                BE.idpromocion_cruzada = l.Insertar("INSERT INTO promocion_cruzada (idauditoria) VALUES (@aud)", "@aud", l.Auditar(0, "CREACION"))
            Else
                ' The current audit id (0 when the row is missing) is passed to Auditar to record
                ' the modification.
                Dim aud = CInt(Val(If(l.Escalar("SELECT idauditoria FROM promocion_cruzada WHERE idpromocion_cruzada = @id", "@id", BE.idpromocion_cruzada), 0)))
                l.Ejecutar("UPDATE promocion_cruzada SET idauditoria = @aud WHERE idpromocion_cruzada = @id", "@aud", l.Auditar(aud, "MODIFICACION"), "@id", BE.idpromocion_cruzada)
            End If
            If l.Ejecutar("UPDATE promocion_cruzada SET " & Campos & " WHERE idpromocion_cruzada = @idpromocion_cruzada", Datos.DeBE(BE, p)) = 0 Then Return False
            ' the branches keep what they consumed so far
            Dim consumos = l.Tabla("SELECT idsucursal, consumo_actual FROM promocion_cruzada_sucursal WHERE idpromocion_cruzada = @id", "@id", BE.idpromocion_cruzada)
            ' Branch rows are deleted and inserted again from BE.sucursales; their consumption was
            ' read first so it survives.
            l.Ejecutar("DELETE FROM promocion_cruzada_sucursal WHERE idpromocion_cruzada = @id", "@id", BE.idpromocion_cruzada)
            For Each s In If(BE.sucursales, New List(Of PromocionesCruzadas_BE.SucursalesBE))
                ' Finds the branch's earlier row in the in-memory table by idsucursal.
                Dim previo = consumos.Select("idsucursal = " & s.idsucursal)
                ' A branch stock_max of 0 falls back to the promotion's stock_max, and an earlier
                ' consumption wins over the incoming one: a branch that had consumed 7 is
                ' reinserted with 7 even if the screen sends 0. Branches left out of the list lose
                ' their row and their count.
                l.Ejecutar("INSERT INTO promocion_cruzada_sucursal (idpromocion_cruzada, idsucursal, stock_max, consumo_actual) VALUES (@id, @idsucursal, @stock, @consumo)",
                           Datos.DeBE(s, "@id", BE.idpromocion_cruzada, "@stock", If(s.stock_max <> 0, s.stock_max, BE.stock_max),
                                      "@consumo", If(previo.Length > 0, previo(0)("consumo_actual"), s.consumo_actual)))
            Next
            ' Categories are replaced wholesale; a null list leaves the promotion with none, which
            ' keeps it out of PromocionesCruzadasVigentes.
            l.Ejecutar("DELETE FROM promocion_cruzada_categoria WHERE idpromocion_cruzada = @id", "@id", BE.idpromocion_cruzada)
            For Each c In If(BE.categorias, New List(Of PromocionesCruzadas_BE.CategoriasBE))
                l.Ejecutar("INSERT INTO promocion_cruzada_categoria (idpromocion_cruzada, idcategoria) VALUES (@id, @idcategoria)", Datos.DeBE(c, "@id", BE.idpromocion_cruzada))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>The promotions in force today at the branch whose stock there is not used up, with the branch's stock and consumption,
    ''' one row per category of the promotion (idcategoria), which the quick sale matches against its lines.</summary>
    Public Function PromocionesCruzadasVigentes(ByVal IdSucursal As Integer) As DataTable
        ' The inner joins require a row for this branch and at least one category. With
        ' flag_stock_max 'S' the branch's consumo_actual must be below its own stock_max, so stock
        ' 10 with consumption 10 drops the promotion; any other flag ignores stock.
        Return Datos.Tabla(Columnas & ", s.idsucursal, s.stock_max AS stock_sucursal, s.consumo_actual, c.idcategoria FROM promocion_cruzada p JOIN promocion_cruzada_sucursal s " &
                           "ON s.idpromocion_cruzada = p.idpromocion_cruzada AND s.idsucursal = @suc JOIN promocion_cruzada_categoria c ON c.idpromocion_cruzada = p.idpromocion_cruzada " &
                           "WHERE" & Vigente & " AND (p.flag_stock_max <> 'S' OR s.consumo_actual < s.stock_max) " &
                           "ORDER BY p.idpromocion_cruzada, c.idcategoria", "@suc", IdSucursal, "@dia", Date.Today)
    End Function

    ''' <summary>The promotions in force that the customer already earned.</summary>
    Public Function PromocionesCruzadasClientes(ByVal IdPersona As Object) As DataTable
        ' Only customer rows whose promotion is in force today are returned.
        Return Datos.Tabla("SELECT c.idpromocion_cruzada, c.idpersona, c.idtransaccion, c.idsucursal, c.fecha_compra, c.importe, p.nom_promocion FROM promocion_cruzada_cliente c " &
                           "JOIN promocion_cruzada p ON p.idpromocion_cruzada = c.idpromocion_cruzada WHERE c.idpersona = @per AND" & Vigente & " ORDER BY c.fecha_compra",
                           "@per", Id(IdPersona), "@dia", Date.Today)
    End Function

    ''' <summary>Keeps that the customer earned the promotion with the sale, and counts it against the branch's stock.</summary>
    Public Function nuevoCliente(ByVal BE As PromocionesCruzadas_BE) As Boolean
        Using l As New Datos.Lote()
            ' The cash movement is the highest codigo_movimiento_caja among the documents of the
            ' transaction, or null when there are none; traerPorID later searches by it.
            Dim n = l.Ejecutar("INSERT INTO promocion_cruzada_cliente (idpromocion_cruzada, idpersona, idtransaccion, idsucursal, fecha_compra, importe, codigo_movimiento_caja) " &
                               "SELECT @idpromocion_cruzada, @idPersona, @idTransaccion, @idSucursal, @Fecha_Compra, @Importe, (SELECT MAX(c.codigo_movimiento_caja) FROM cabecera_documento c " &
                               "WHERE c.idtransaccion = @idTransaccion)", Datos.DeBE(BE))
            ' Adds one to the branch's consumption in the same batch; this is the count the stock
            ' test of PromocionesCruzadasVigentes reads.
            l.Ejecutar("UPDATE promocion_cruzada_sucursal SET consumo_actual = consumo_actual + 1 WHERE idpromocion_cruzada = @idpromocion_cruzada AND idsucursal = @idSucursal", Datos.DeBE(BE))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>The promotion the sale of the cash movement earned (an empty one when none), to print its conditions on the ticket.</summary>
    Public Function traerPorID(ByVal Codigo_Movimiento_Caja As Object) As PromocionesCruzadas_BE
        ' Reads the promotion fields plus the customer row; with no match the result is Nothing,
        ' which is replaced below by an empty entity.
        Dim BE = Datos.Obtener(Of PromocionesCruzadas_BE)(Columnas & ", c.idpersona, c.idtransaccion, c.idsucursal, c.fecha_compra, c.importe FROM promocion_cruzada_cliente c " &
                                                         "JOIN promocion_cruzada p ON p.idpromocion_cruzada = c.idpromocion_cruzada WHERE c.codigo_movimiento_caja = @m",
                                                         "@m", Id(Codigo_Movimiento_Caja))
        Return If(BE, New PromocionesCruzadas_BE)
    End Function

    Public Function traerPorIDLocal(ByVal Codigo_Movimiento_Caja As Object) As PromocionesCruzadas_BE
        ' Same lookup as traerPorID.
        Return traerPorID(Codigo_Movimiento_Caja)
    End Function

    ''' <summary>
    ''' "S", "1" and "True" in any case give "S"; Nothing and anything else give "N".
    ''' </summary>
    Private Shared Function Bandera(ByVal v As String) As String
        If v Is Nothing Then Return "N"
        Return If(v = "S" OrElse v.Equals("True", StringComparison.OrdinalIgnoreCase) OrElse v = "1", "S", "N")
    End Function

    ''' <summary>
    ''' Val reads the leading number, so "12abc" gives 12 and text without one gives 0; Nothing and
    ''' DBNull give 0.
    ''' </summary>
    Private Shared Function Id(ByVal v As Object) As Integer
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CInt(Val(v))
    End Function

    ''' <summary>
    ''' Drops the time and adds Dias; returns Nothing for a missing or unparsable value, which the
    ''' query treats as no bound.
    ''' </summary>
    Private Shared Function Fecha(ByVal v As Object, ByVal Dias As Integer) As Object
        If v Is Nothing OrElse IsDBNull(v) OrElse Not IsDate(v) Then Return Nothing
        Return CDate(v).Date.AddDays(Dias)
    End Function

End Class
