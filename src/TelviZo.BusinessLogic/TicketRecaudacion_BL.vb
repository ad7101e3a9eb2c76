''' <summary>Collection tickets (ticket_recaudacion): a sale prepared on the floor (TIPO V) that the register then charges, or the reversal
''' of a sale (TIPO R).</summary>
Public Class TicketRecaudacion_BL

    ''' <summary>Saves the ticket and its lines; returns the new IDTICKET.</summary>
    Public Function nuevo(ByVal BE As TicketRecaudacion_BE) As Integer
        Return Grabar(BE, If(String.IsNullOrEmpty(BE.TIPO), "V", BE.TIPO))
    End Function

    ''' <summary>Saves the reversal ticket (TIPO R) of a sale; returns the new IDTICKET.</summary>
    Public Function nuevoReversa(ByVal BE As TicketRecaudacion_BE) As Integer
        Return Grabar(BE, "R")
    End Function

    ''' <summary>The tickets with their customer; Filtro is given SQL over alias A.</summary>
    Public Function TraerTodosCabeceraBasico(ByVal Todos As Boolean, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT A.IDTICKET, A.IDSUCURSAL, S.SUCURSAL, A.IDVENDEDOR, A.IDPERSONA, P.PERSONA, A.FECHA, A.IMPORTE, A.EAN, A.CODIGO_ESTADO, A.NRO_TRX, A.NRO_CAJA, " &
                           "A.IDTRANSACCION, A.TIPO FROM ticket_recaudacion A LEFT JOIN persona P ON P.idpersona = A.IDPERSONA LEFT JOIN m_sucursales S ON S.idsucursal = A.IDSUCURSAL " &
                           "WHERE (@t OR A.CODIGO_ESTADO = '01')" & Datos.Filtro(Filtro) & " ORDER BY A.FECHA DESC", "@t", Todos)
    End Function

    ''' <summary>The ticket's lines as the sale grid loads them.</summary>
    Public Function TraerTodosDetalleVenta(ByVal IdTicket As Object) As DataTable
        Return Datos.Tabla("SELECT d.idticket, d.secuencia, d.codigo_producto, p.producto, p.codigo_unimed, d.cantidad, d.precio_unitario, d.porc_dscto1 AS porc_descuento1, " &
                           "d.porc_dscto2 AS porc_descuento2, d.importe_total, d.glosa_descuento, d.cantidad_regalo FROM ticket_recaudacion_detalle d " &
                           "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE d.idticket = @id ORDER BY d.secuencia", "@id", CInt(Val(If(IdTicket, 0))))
    End Function

    ''' <summary>The customer of the ticket as the invoice needs it (PERSONA, NUMERO_IDENTIDAD, TIPO_IDENTIDAD, CODIGO_SUNAT, TELEFONO, DIRECCION, EMAIL1).</summary>
    Public Function TraerPersonaFacturacion(ByVal IdPersona As Object) As DataTable
        Return Datos.Tabla("SELECT p.idpersona AS IDPERSONA, p.persona AS PERSONA, p.numero_identidad AS NUMERO_IDENTIDAD, p.tipo_identidad AS TIPO_IDENTIDAD, " &
                           "COALESCE(t.codigo_sunat, '') AS CODIGO_SUNAT, COALESCE(p.telefono, '') AS TELEFONO, COALESCE(p.direccion, '') AS DIRECCION, COALESCE(p.email1, '') AS EMAIL1 " &
                           "FROM persona p LEFT JOIN tipo_identidad t ON t.tipo_identidad = p.tipo_identidad WHERE p.idpersona = @id", "@id", CInt(Val(If(IdPersona, 0))))
    End Function

    Private Shared Function Grabar(BE As TicketRecaudacion_BE, Tipo As String) As Integer
        Using l As New Datos.Lote()
            BE.TIPO = Tipo
            If BE.IDSUCURSAL = 0 Then BE.IDSUCURSAL = Datos.IdSucursal()
            BE.IDTICKET = l.Insertar("INSERT INTO ticket_recaudacion (idsucursal, idvendedor, idpersona, fecha, importe, ean, codigo_estado, nro_trx, nro_caja, idtransaccion, tipo) VALUES " &
                                     "(@IDSUCURSAL, @IDVENDEDOR, @IDPERSONA, COALESCE(@FECHA, CURRENT_TIMESTAMP), @IMPORTE, @EAN, COALESCE(@CODIGO_ESTADO, '01'), @NRO_TRX, @NRO_CAJA, " &
                                     "@IDTRANSACCION, @TIPO)", Datos.DeBE(BE))
            If String.IsNullOrEmpty(BE.EAN) Then
                BE.EAN = Tipo & Format(BE.IDSUCURSAL, "000") & Format(BE.IDTICKET, "00000000")
                l.Ejecutar("UPDATE ticket_recaudacion SET ean = @e WHERE idticket = @id", "@e", BE.EAN, "@id", BE.IDTICKET)
            End If
            If BE.detalles IsNot Nothing Then
                Dim n = 0
                For Each d In BE.detalles
                    n += 1
                    l.Ejecutar("INSERT INTO ticket_recaudacion_detalle (idticket, secuencia, codigo_producto, cantidad, precio_unitario, porc_dscto1, porc_dscto2, importe_total, " &
                               "glosa_descuento, cantidad_regalo) VALUES (@id, @n, @CODIGO_PRODUCTO, @CANTIDAD, @PRECIO_UNITARIO, @PORC_DSCTO1, @PORC_DSCTO2, @IMPORTE_TOTAL, " &
                               "@GLOSA_DESCUENTO, @CANTIDAD_REGALO)", Datos.DeBE(d, "@id", BE.IDTICKET, "@n", n))
                Next
            End If
            l.Confirmar()
        End Using
        Return BE.IDTICKET
    End Function

End Class
