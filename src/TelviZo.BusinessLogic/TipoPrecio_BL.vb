''' <summary>Price types (table tipo_precio: public, distributor ...), the columns of a price list.</summary>
Public Class TipoPrecio_BL

    Public Shared Function traerPrecios() As DataTable
        ' descripcion and impuesto are each returned twice, also as tipo_precio and
        ' incluye_impuesto, so grids bound to either name read the same value; only state '01'
        ' rows are listed.
        Return Datos.Tabla("SELECT idprecio, descripcion, descripcion AS tipo_precio, identificador, impuesto, impuesto AS incluye_impuesto, idauditoria FROM tipo_precio " &
                           "WHERE codigo_estado = '01' ORDER BY idprecio")
    End Function

    Public Shared Function nuevo(ByVal BE As TipoPrecio_BE) As Boolean
        ' The audit entry and the insert run in the same Datos.Lote, and Confirmar is reached only
        ' after both have run.
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(0, "CREACION")
            BE.Idprecio = l.Insertar("INSERT INTO tipo_precio (descripcion, identificador, impuesto, idauditoria) VALUES (@Descripcion, @Identificador, @Impuesto, @Idauditoria)", Datos.DeBE(BE))
            l.Confirmar()
        End Using
        Return BE.Idprecio > 0
    End Function

    Public Shared Function actualiza(ByVal BE As TipoPrecio_BE) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "MODIFICACION")
            ' n is kept to report whether the row existed; it is read after Confirmar.
            Dim n = l.Ejecutar("UPDATE tipo_precio SET descripcion = @Descripcion, identificador = @Identificador, impuesto = @Impuesto, idauditoria = @Idauditoria " &
                               "WHERE idprecio = @Idprecio", Datos.DeBE(BE))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
