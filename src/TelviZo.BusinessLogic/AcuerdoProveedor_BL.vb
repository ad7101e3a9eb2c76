' Saves supplier agreements and moves them through approval. nuevo and actualiza write the audit
' entry, the header and, through Detalle, the product rows in one Datos.Lote, and call Confirmar
' last. envioAprobacion stores the approver in usuario_aprobador. aprobacionesPedientesPorUsuario
' filters on that column, and aprobarOC later closes the agreement and its open tray together.
Imports System.Collections.Generic

''' <summary>Price agreements with suppliers (acuerdo_proveedor): products at a price and discount for a period, sent to an
''' approver and approved like the orders (tray 'AC'). States: 03 generated, 25 approved, 05 annulled.</summary>
Public Class AcuerdoProveedor_BL

    Public Shared Function traerAcuerdoCabecera(ByVal Id As Object) As AcuerdosProveedor_BE
        ' When Obtener yields Nothing, callers get a new empty AcuerdosProveedor_BE instead, so
        ' they need no Nothing check.
        Return If(Datos.Obtener(Of AcuerdosProveedor_BE)("SELECT * FROM acuerdo_proveedor WHERE idacuerdo = @id", "@id", FilasCompras.Id(Id)), New AcuerdosProveedor_BE)
    End Function

    Public Shared Function traerAcuerdoDetalle(ByVal Id As Object) As DataTable
        ' The LEFT JOIN keeps detail rows whose unit has no unidad_medida row; for them
        ' unidad_medida comes back null.
        Return Datos.Tabla("SELECT d.idacuerdo, d.codigo_producto, d.producto, d.codigo_unimed, u.unidad_medida, d.importe, d.let_time, d.porc_descuento " &
                           "FROM acuerdo_proveedor_detalle d LEFT JOIN unidad_medida u ON u.codigo_unimed = d.codigo_unimed WHERE d.idacuerdo = @id ORDER BY d.codigo_producto", "@id", FilasCompras.Id(Id))
    End Function

    ''' <summary>The agreements in force (not annulled, not expired) that hold the product (IdAcuerdo, Codigo_producto).</summary>
    Public Shared Function verificaProductoConAcuerdo(ByVal Codigo_Producto As Object) As DataTable
        ' Only the end date is checked, so an agreement whose fecha_inicio is still in the future
        ' already matches. A Nothing product becomes "" and so only matches rows with an empty
        ' code.
        Return Datos.Tabla("SELECT a.idacuerdo AS IdAcuerdo, d.codigo_producto AS Codigo_producto, a.fecha_inicio, a.fecha_caducidad FROM acuerdo_proveedor a " &
                           "JOIN acuerdo_proveedor_detalle d ON d.idacuerdo = a.idacuerdo WHERE d.codigo_producto = @p AND a.codigo_estado <> '05' AND a.fecha_caducidad >= CURRENT_TIMESTAMP",
                           "@p", CStr(If(Codigo_Producto, "")))
    End Function

    ''' <summary>Inserts the agreement with its products; returns its id.</summary>
    Public Shared Function nuevo(ByVal BE As AcuerdosProveedor_BE) As Integer
        Using l As New Datos.Lote()
            ' Auditar runs first because the insert below takes @IdAuditoria from BE.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' A null Codigo_Estado is stored as '03'. BE.idacuerdo is set here, before Detalle,
            ' because Detalle writes it into each product row.
            BE.idacuerdo = l.Insertar("INSERT INTO acuerdo_proveedor (idempresa, idproveedor, fecha_registro, fecha_inicio, fecha_caducidad, codigo_estado, observacion, titulo, codigo_moneda, " &
                                      "usuario_creacion, idauditoria) VALUES (@IdEmpresa, @IdProveedor, @Fecha_registro, @Fecha_inicio, @Fecha_caducidad, COALESCE(@Codigo_Estado, '03'), @Observacion, " &
                                      "@Titulo, @Codigo_moneda, @u, @IdAuditoria)", Datos.DeBE(BE, "@u", Datos.Usuario()))
            Detalle(l, BE)
            l.Confirmar()
        End Using
        Return BE.idacuerdo
    End Function

    Public Shared Function actualiza(ByVal BE As AcuerdosProveedor_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' The update leaves idempresa, fecha_registro, codigo_estado and usuario_creacion
            ' untouched. If no row matches, the method returns False before Detalle and Confirmar
            ' run.
            If l.Ejecutar("UPDATE acuerdo_proveedor SET idproveedor = @IdProveedor, fecha_inicio = @Fecha_inicio, fecha_caducidad = @Fecha_caducidad, observacion = @Observacion, titulo = @Titulo, " &
                          "codigo_moneda = @Codigo_moneda, idauditoria = @IdAuditoria WHERE idacuerdo = @idacuerdo", Datos.DeBE(BE)) = 0 Then Return False
            Detalle(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Sub Detalle(ByVal l As Datos.Lote, ByVal BE As AcuerdosProveedor_BE)
        ' A Nothing Detalles keeps the stored product rows. An empty list deletes them all and
        ' inserts none.
        If BE.Detalles Is Nothing Then Return
        ' The whole product set is replaced, not merged: old rows are deleted and every current
        ' item is inserted again.
        l.Ejecutar("DELETE FROM acuerdo_proveedor_detalle WHERE idacuerdo = @id", "@id", BE.idacuerdo)
        For Each d In BE.Detalles
            l.Ejecutar("INSERT INTO acuerdo_proveedor_detalle (idacuerdo, codigo_producto, producto, codigo_unimed, importe, let_time, porc_descuento) VALUES (@id, @Codigo_producto, @Producto, " &
                       "@Codigo_unimed, @Importe, @Let_time, @Porc_descuento)", Datos.DeBE(d, "@id", BE.idacuerdo))
        Next
    End Sub

    ''' <summary>Sends the agreement to an approver.</summary>
    Public Shared Sub envioAprobacion(ByVal Id As Object, ByVal Codigo_Usuario As String)
        Using l As New Datos.Lote()
            ' The new tray id b links the approver row on the next line to this tray.
            Dim b = l.Insertar("INSERT INTO compras_bandeja (codigo_documento, iddocumento, usuario_envio) VALUES ('AC', @id, @u)", "@id", FilasCompras.Id(Id), "@u", Datos.Usuario())
            l.Ejecutar("INSERT INTO compras_bandeja_detalle (idbandeja, codigo_usuario, nivel, requerido) VALUES (@b, @u, 1, 'S')", "@b", b, "@u", Codigo_Usuario)
            ' This column is what aprobacionesPedientesPorUsuario filters on, so an agreement
            ' appears in that user's list only after this step.
            l.Ejecutar("UPDATE acuerdo_proveedor SET usuario_aprobador = @u WHERE idacuerdo = @id", "@u", Codigo_Usuario, "@id", FilasCompras.Id(Id))
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>Agreements sent to this user and not yet approved.</summary>
    Public Shared Function aprobacionesPedientesPorUsuario(ByVal Codigo_Usuario As String) As DataTable
        ' documento joins the prefix and the id, so idacuerdo 42 gives 'AC-42'. cantidad counts
        ' the agreement's product rows.
        Return Datos.Tabla("SELECT a.idacuerdo, 'AC-' || CAST(a.idacuerdo AS varchar(10)) AS documento, a.titulo, a.fecha_registro, a.fecha_inicio, a.fecha_caducidad, p.persona, m.moneda, " &
                           "a.flag_aprobado, a.codigo_estado, e.estado, a.usuario_creacion AS usuario, a.idauditoria, " &
                           "(SELECT COUNT(*) FROM acuerdo_proveedor_detalle d WHERE d.idacuerdo = a.idacuerdo) AS cantidad FROM acuerdo_proveedor a LEFT JOIN persona p ON p.idpersona = a.idproveedor " &
                           "LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
                           "WHERE a.usuario_aprobador = @u AND a.flag_aprobado = 'N' AND a.codigo_estado <> '05' ORDER BY a.fecha_registro", "@u", Codigo_Usuario)
    End Function

    ''' <summary>Approves the agreement (state 25).</summary>
    Public Shared Function aprobarOC(ByVal Id As Object, ByVal IdAuditoria As Object) As Boolean
        ' Unlike nuevo and actualiza, these calls go through Datos directly, not through a Lote.
        Dim aud = Datos.Auditar(FilasCompras.Id(IdAuditoria), "APROBACION")
        If Datos.Ejecutar("UPDATE acuerdo_proveedor SET flag_aprobado = 'S', codigo_estado = '25', idauditoria = @a WHERE idacuerdo = @id", "@a", aud, "@id", FilasCompras.Id(Id)) = 0 Then Return False
        ' Only trays still in '03' move to '25'. Running the method twice leaves the tray as it
        ' is.
        Datos.Ejecutar("UPDATE compras_bandeja SET codigo_estado = '25' WHERE codigo_documento = 'AC' AND iddocumento = @id AND codigo_estado = '03'", "@id", FilasCompras.Id(Id))
        Return True
    End Function

End Class
