''' <summary>The printed sales document's data set (invoice, guide, note): one empty table with every column the printing screens fill.</summary>
Public Class Rpt_Cuenta_Por_Cobrar_BL

    ''' <summary>
    ''' Returns an empty schema: OrdenDistribucion_BL.Esquema decides the table's name and column
    ''' types, and this method only supplies the list of names.
    ''' </summary>
    Public Shared Function Listar_Documento_Venta() As DataSet
        ' The screens fill rows by these column names, so renaming or removing one breaks each
        ' screen that writes it. Names are case-kept as given, including DireccionCliente
        ' alongside the lower-case ones.
        Return OrdenDistribucion_BL.Esquema("DireccionCliente", "almacen_origen", "brevete_transportista", "cantidad", "cliente", "cliente_ciudad", "cliente_contacto", "cliente_direccion",
            "cliente_ruc", "cliente_telefono", "codigo_color", "codigo_padre", "codigo_producto", "codigo_unimed", "color", "conductor_transportista", "constancia_inscripcion_transportista",
            "descripcion", "destinatario", "direccion_entrega", "direccion_salida", "direccion_sucursal", "documento_referencia", "fecha", "fecha_emision", "fecha_traslado", "flag_cheque",
            "flag_credito", "flag_gift_card", "flag_vale", "flag_venta_personal", "forma_pago", "generico", "glosa", "glosa_det", "idmovimiento", "idpersona", "idreposicion", "idvendedor",
            "importe", "importe_descuento_item", "importe_impuesto_item", "importe_percepcion", "importe_subtotal", "importe_subtotal_item", "importe_total", "importe_total_item",
            "importe_transporte", "llave", "marca", "motivo_traslado", "nro_documento", "nro_serie", "numero_guia", "numero_guia_detalle", "obs_det", "obs_ot", "placa_transportista",
            "porc_descuento", "porc_dscto", "porc_dscto_negativo", "porcentaje_igv", "porcentaje_percepcion", "precio_unitario", "producto", "producto2", "producto_padre", "proyecto", "pu",
            "pu_con_descuento", "ruc", "ruc_transportista", "simbolo_moneda", "subtotal_letras", "sucursal_destino", "talla", "tipo_documento", "total", "total_afecto", "total_descuento",
            "total_igv", "total_inafecto", "total_letras", "transportista", "unidad_medida", "vehiculo_transportista", "vendedor_nombre")
    End Function

End Class
