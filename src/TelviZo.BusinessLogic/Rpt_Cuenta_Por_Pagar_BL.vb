''' <summary>The data shapes of the payables reports: the screens fill their rows and the report templates bind their columns.</summary>
Public Class Rpt_Cuenta_Por_Pagar_BL

    ''' <summary>The payment schedule report (table "programacion_pagos", one row per scheduled document).</summary>
    Public Shared Function Listar_Programacion_Pagos() As DataSet
        Dim ds As New DataSet("Programacion_Pagos")
        ds.Tables.Add(Tabla("programacion_pagos", "empresa ruc proyecto responsable_proyecto aprueba_proyecto entrega_proyecto recibe_proyecto numeracion_proyecto doc proveedor " &
                            "partida partida_nombre obs_partida concepto moneda", "total_soles total_dolares neto_pagar_soles neto_pagar_dolares detraccion_soles detraccion_dolares " &
                            "fondo_garantia_soles fondo_garantia_dolares", "fecha_entrega fecha_pago", "semana_proyecto semana_anio item"))
        Return ds
    End Function

    ''' <summary>The withholding voucher (Ecuador) template's data: the supplier's document and each tax withheld.</summary>
    Public Shared Function Listar_Comprobante_Retencion_Ecuador() As DataTable
        Return Tabla("comprobante_retencion", "empresa ruc direccion proveedor numero_identidad direccion_proveedor documento serie numero tipo_impuesto codigo_impuesto ejercicio_fiscal",
                     "base_imponible porcentaje_retencion importe_retenido total_retenido", "fecha_emision fecha_documento", "item")
    End Function

    Private Shared Function Tabla(ByVal Nombre As String, ByVal Textos As String, ByVal Importes As String, ByVal Fechas As String, ByVal Enteros As String) As DataTable
        Dim t As New DataTable(Nombre)
        For Each par In {Tuple.Create(Textos, GetType(String)), Tuple.Create(Importes, GetType(Decimal)), Tuple.Create(Fechas, GetType(Date)), Tuple.Create(Enteros, GetType(Integer))}
            For Each c In par.Item1.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                t.Columns.Add(c, par.Item2)
            Next
        Next
        Return t
    End Function

End Class
