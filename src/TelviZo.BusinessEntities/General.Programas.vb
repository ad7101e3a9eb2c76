' Assigns fixed numeric codes to the application's modules and screens, and declares plain
' data-carrier classes for images, tax parameters, report templates, warehouse balances and
' product characteristics. Every ePrograma member has an explicit value, so neither declaration
' order nor the grouping comments affect any number. When two codes are compared, only the value
' identifies a program. Because the enumerations sit inside a module, VB promotes them, so callers
' can name ePrograma without the General prefix. The classes contain only auto-implemented
' properties with no logic, so unassigned numbers read as zero, strings as Nothing and dates as
' Date.MinValue.
Partial Public Module General

    ''' <summary>
    ''' Backed by Byte, so any member added here must fit 0 to 255. Consultas, at 20, is the only
    ''' member, and a variable of this type still holds whatever Byte value is converted into it.
    ''' </summary>
    Public Enum eProyecto As Byte
        Consultas = 20 'Business Inteligent
    End Enum

    ''' <summary>
    ''' Backed by UShort, so every value must lie between 0 and 65535; the largest used is 6422.
    ''' Members that share a value are aliases of one another: comparisons treat them as equal, and
    ''' converting the number back to text yields only one of the names. Uniqueness of a code
    ''' therefore depends entirely on the numbers chosen below.
    ''' </summary>
    Public Enum ePrograma As UShort

        '1: Al 999 corresponde a Seguridad y Estructura
        SEGURIDAD_USUARIOS = 1
        SEGURIDAD_PERSONALIZADOS = 4

        '2000: Al 999 corresponde a Puntos de Venta
        Con_Analisis_Consignaciones = 2000
        Con_Analisis_Tarjetas_Cheques = 2001
        Con_Productos_Vendidos = 2002
        Con_Lista_Separaciones = 2003
        Con_Analisis_Stock_Sucursales = 2004

        Tran_Impresion_Etiquetas = 2005

        Tran_Actualizar_BD = 2006

        ''' <summary>
        ''' Even though it is flagged as unused, 2009 stays taken; giving that number to another
        ''' member would make the two names equal.
        ''' </summary>
        Man_Modelo = 2009 ' No Utilizado

        'Puntos de Venta
        Man_Tipo_Cambio = 2011
        Man_Tipo_Movimiento_Caja = 2012
        Man_Lista_Precio = 2014
        Man_Caja_Registradora = 2016
        Man_Movimiento_Caja = 2017
        Man_Cambio_Dinero = 2018

        ''VENTAS
        Con_Analisis_Stock = 2019
        Con_Kardex_Producto = 2020
        Con_Existencias_Criterio = 2021
        Con_Stock_Fecha = 2022
        Man_Parametro_Punto_Venta = 2023
        Tran_Importar_Lista_Precios = 2028
        Tran_Aperturar_Saldos_Iniciales = 2029
        Tran_Importar_Guia_Despacho = 2031

        'Ventas
        Tran_Venta_Rapida = 2032
        Con_Lista_Ventas = 2033
        Tran_Cierre_Caja = 2034
        Tran_Gift_Card = 2035
        ''' <summary>
        ''' Con_Bind_Card (2036), bindCard_inventarios (5050) and bindCardCostos_inventarios (6103)
        ''' are three separate values, so a check against one never matches the others.
        ''' </summary>
        Con_Bind_Card = 2036
        Tran_Movimiento_Kardex = 2037
        Tran_Nota_Credito = 2038
        Tran_Devolucion_Dinero = 2039
        Tran_Ventas_Credito = 2040
        'Ventas
        Con_Analisis_Ventas = 2041
        Con_Ventas_X_Dia = 2042
        Con_Ventas_X_Vendedor = 2043
        Con_Descuentos_Registrados = 2044
        Con_Notas_Credito = 2045

        '2000: Al 2999 corresponde al modulo de Gestión Comercial
        Con_Analisis_Movimientos = 2047
        Tran_Toma_Inventario = 2048
        Man_Inventario_Inicial = 2049
        Man_Unidad_Medida = 2051
        Man_Serie_Documento = 2052
        Tran_Importar = 2053
        Tran_Enviar_Datos_Central = 2054
        Tran_Disenio_Reportes = 2055

        ''' <summary>
        ''' This run back-fills the numbers skipped above (2007, 2008, 2010, 2013, 2015, 2024 to
        ''' 2027, 2030, 2046 and 2050). It then continues upward from 2056 to 2154 without gaps.
        ''' </summary>
        Man_Cliente = 2007
        Man_Marca = 2008
        Man_Forma_Pago_Venta = 2010
        Man_Almacen = 2013
        Man_Movimiento_Almacen = 2015
        Man_Familia = 2024
        Man_Centro_Costo = 2025
        Man_Plan_Contable = 2026
        Man_Partida = 2027
        Pro_Recalcular_Kardex = 2030
        Con_Ranking_Cliente = 2046
        Man_Producto = 2050
        Tran_Chequera = 2056
        Tran_Provision_Compra = 2057
        Tran_Provision_Honorario = 2058
        Tran_Provision_Orden_Pago = 2059
        Con_Analisis_Membresia_Asistencia = 2060
        Con_Analisis_Membresia_Forma_Pago = 2061
        Man_Feriado = 2062
        Man_Admision = 2063
        Tran_Matricula_Curso = 2064
        Tran_Membresia = 2065
        Tran_Membresia_Asistencia = 2066
        Man_Estado = 2067
        Man_Erp_Grupo = 2068
        Man_Erp_Acceso_Grupo = 2069
        Man_Parametro = 2070
        Con_Pendiente_x_Pagar = 2071
        Con_Sub_Contrato = 2072
        Con_Estado_Cuenta_x_Pagar = 2073
        Con_Egreso_Rendir = 2074
        Con_Ranking_Venta = 2075
        Man_Area_Trabajo = 2076
        Tran_Solicitud = 2077
        Tran_Chequera_Cheque_Recibo = 2078
        Tran_Solicitud_Recepcion = 2079
        Tran_Voucher_Egreso = 2080
        Man_Tercero = 2081
        Man_Trabajador = 2082
        Man_Proveedor = 2083
        Tran_Movimiento_Cuenta_Banco_Ingreso = 2084
        Tran_Movimiento_Cuenta_Banco_Egreso = 2085
        Tran_Orden_Compra = 2086
        Tran_Orden_Compra_Directa = 2087
        Tran_Transferencia_Banco = 2088
        Tran_Requerimiento_Kardex = 2089
        Tran_Requerimiento_Kardex_Recepcion = 2090
        Tran_Documento_Recepcion = 2091
        Tran_Documento_Recepcion_Programacion = 2092
        Tran_Documento_Recepcion_Programacion_Recepcion = 2093
        Tran_Documento_Recepcion_Rechazado = 2094
        Con_Movimiento_Cuenta_Banco = 2095
        Rpt_Documentos_Fondo_Garantia = 2096
        Rpt_Registo_Documentos = 2097
        Man_Proyecto = 2098
        Man_Caja_Banco = 2099
        Man_Cuenta_Banco = 2100
        Man_Empresa = 2101
        Man_Caja_Chica = 2102
        Rpt_Cheque = 2103
        Tran_Cheque_Firma = 2104
        Tran_Cheque_Entrega = 2105
        Tran_Cheque_Cobro = 2106
        Tran_Compensacion = 2107
        Tran_Provision_Programacion = 2108
        Man_SRI_Concepto_Retencion = 2109
        Man_SRI_Sustento_Comprobante = 2110
        Con_Analisis_Partida_Gasto = 2111
        Tran_Voucher = 2112
        Man_Documento = 2113
        Man_Tipo_Identidad = 2114
        Rpt_Documentos_Detraccion = 2115
        Rpt_Balance_Comprobacion = 2116
        Pro_Mayorizar = 2117
        Tran_Libro_Contable_Cierre_Anio = 2118
        Man_Libro_Contable_Automatico = 2119
        Man_Centro_Costo_Cabecera = 2120
        Man_Centro_Costo_Empresa = 2121
        Con_Analisis_Cuenta = 2122
        Man_SRI_Autorizacion = 2123
        Con_Analisis_Cuenta_Analitico = 2124
        Con_Analisis_Cuenta_Centro_Costo = 2125
        Man_Cuenta_Automatica = 2126
        Man_Cuenta_Banco_Automatico = 2127
        Con_Comprobante = 2128
        Con_Comprobante_Inconsistente = 2129
        Man_Partida_Contable = 2130
        Con_Cuenta_Amarre = 2131
        Rpt_Mayor_General = 2132
        Man_Buen_Contribuyente = 2133
        Man_Agente_Retencion = 2134
        Man_Agente_Percepcion = 2135
        Con_Analisis_Gasto_Proyecto = 2136
        Man_Detraccion_Tipo_Bien_Servicio = 2137
        Rpt_Mayor_Analitico = 2138
        Rpt_Diario_General = 2139
        Tran_Liquidacion = 2140
        Tran_Movimiento_Cuenta_Banco_Saldo_Inicial = 2141
        Pro_Exportar_Cars = 2142
        Man_Plantilla = 2143
        Tran_Provision_Retencion = 2144
        Tran_Provision_Letra_X_Pagar = 2145
        Man_Plan_Contable_Tipo_Anexo = 2146
        Man_Plan_Contable_Anexo = 2147
        Man_Libro_Contable = 2148
        Con_Balance_Comprobacion_Anual = 2149
        Con_Analisis_Cuenta_Analitico_Documento = 2150
        Con_Analisis_Cuenta_Analitico_Documento_Movimiento = 2151
        Tran_Chequera_Pago_Detraccion = 2152
        Tran_Provision_Constancia_Detraccion = 2153
        Con_Estado_Cuenta_x_Cobrar = 2154

        '3000: Al 3999 corresponde al modulo de Gestion de Recursos Humanos

        '4000: Al 5999 corresponde al modulo Inventarios
        '5000: Al 5999 corresponde al modulo de Compras

        '5000:Estado de Cuenta de Cliente a proveedor y que le debe
        'el cliente a la empresa y la empresa a proveedores
        Con_Estado_Cuenta = 5000
        ''' <summary>
        ''' buscarPrecioDistribuidor (5001) and Precio_Distribuidor (6405) are distinct codes, so a
        ''' comparison with one never matches the other.
        ''' </summary>
        buscarPrecioDistribuidor = 5001
        cambiarClientePOS = 5002
        cambiarVendedorPOS = 5003
        VentaDirectaEcuadorComercial = 5004
        afiliadosComercial = 5005

        solicitud = 5006
        aprobacionSolicitudes = 5007
        recepcionSolicitudes = 5008
        proformas = 5009
        compraDirecta = 5010
        ordenCompra = 5011
        aprobacionOrdenCompra = 5012
        acuerdos = 5013
        historialPrecios = 5014

        analisisCompra = 5015
        ''' <summary>
        ''' Names repeated with different suffixes carry separate numbers and are checked
        ''' independently. Examples are proveedores_compras 5016, proveedores_inventarios 6074 and
        ''' Proveedores_Pos_Onine 6136.
        ''' </summary>
        proveedores_compras = 5016
        almacenes_compras = 5017
        movimientosAlmacenes = 5018
        formaPago_compras = 5019
        productos_compras = 5020
        marcas_compras = 5021
        familiaProductos_compras = 5022
        unidadMedida_compras = 5023
        areaTrabajo_compras = 5024
        ordenCompraPorUsuario = 5025
        aprobacionOrdenCompraMultiple = 5026
        gruposAprobaciones = 5027
        solicitudPorUsuario = 5028
        solicitudMRP = 5029
        aprobacionOrdenCompraPPTO = 5030
        aprobacionAcuerdo = 5031
        gruposAprobadores = 5032
        lugarEntrega = 5033
        FamiliaCuentaContable_compras = 5034

        'INVENTARIOS
        entradaConOC_inventarios = 5035
        parteEntrada_inventarios = 5036
        guiaIngreso_inventarios = 5037
        guiaRemision_inventarios = 5038
        salidaConRequerimiento_inventarios = 5039
        parteSalida_inventarios = 5040
        recepcionRequemientos_inventarios = 5041
        consumoMaquinaria_inventarios = 5042
        devoluciones_inventarios = 5043
        solicitudes_inventarios = 5044
        aprobacionSolicitudes_inventarios = 5045
        analisisMovimientos_inventarios = 5046
        analisisStock_inventarios = 5047
        stockSucursales_inventarios = 5048
        stock_inventarios = 5049
        bindCard_inventarios = 5050
        kardexProducto_inventarios = 5051
        tomaInventario_inventarios = 5052
        aperturaInvetarioInicial_inventarios = 5053
        inventarioInicial_inventarios = 5054
        requerimientos_inventarios = 5055
        recepcionParteSalida_inventarios = 5056
        separaciones_inventarios = 5057
        analisisSeparacion_inventarios = 5058
        aprobacionOrdenCompra_inventarios = 5059
        ordenCompra_inventarios = 5060
        guiasAutomaticas_inventarios = 5061
        impresionMasiva_inventarios = 5062
        impresionEtiquetas_inventarios = 5063
        recalcularStock_inventarios = 5064
        almacenes_inventarios = 5065
        movimientoAlmacenes_inventarios = 5066
        minimosMaximos_inventarios = 5067
        productos_inventarios = 5068
        marcas_inventarios = 5069
        familiaProductos_inventarios = 5070
        transportistas_inventarios = 5071
        unidadMedida_inventarios = 5072
        familiaCuentaContable_inventarios = 5073
        parametros_inventarios = 5074
        stockALaFecha_inventarios = 5075

        'distribucion
        liquidacionVentas_distribucion = 5076
        liquidacionComodato_distribucion = 5077
        liquidacionCaja_distribucion = 5078
        ''' <summary>
        ''' cuentaCorriente_Distribucion repeats 5077 from liquidacionComodato_distribucion, and
        ''' adelantos_distribucion repeats 5078 from liquidacionCaja_distribucion. Each pair is one
        ''' value under two names, so a comparison with either name matches both, and GetName or
        ''' ToString on that number returns only one of them.
        ''' </summary>
        cuentaCorriente_Distribucion = 5077
        adelantos_distribucion = 5078
        regularizacion_distribucion = 5079
        transferenciaDinero_distribucion = 5080
        transferenciaCheques_distribucion = 5081

        AnalisisDistribucion_distribucion = 5082
        RegistroVentas_distribucion = 5083
        RegistroComodato_distribucion = 5084
        RegistroDepositosGarantia_distribucion = 5085
        RegistroControlActivos_distribucion = 5086
        RegistroContratoPrestamos_distribucion = 5087
        EntradaConOC_distribucion = 5088
        ParteEntrada_distribucion = 5089
        GuiaIngreso_distribucion = 5090
        GuiaRemision_distribucion = 5091
        ParteSalida_distribucion = 5092
        DevolucionAlmacen_distribucion = 5093
        OrdenDistribucion_distribucion = 5094
        AnalisisLiquidacion_distribucion = 5095
        AnalisisStock_distribucion = 5096
        Stock_distribucion = 5097
        SerieDocumentos_distribucion = 5098

        'OK 1
        Productos_distribucion = 5098
        ''' <summary>
        ''' 5099 is the last code of the 5000 block; the next member jumps to 6000, leaving 5100 to
        ''' 5999 unassigned.
        ''' </summary>
        Clientes_distribucion = 5099
        ListaPrecios_distribucion = 6000
        TipoPrecio_distribucion = 6001
        TipoCambio_distribucion = 6002
        Vendedores_distribucion = 6003
        FormaPago_distribucion = 6004
        Zonas_distribucion = 6005
        Rutas_distribucion = 6006
        Modulos_distribucion = 6007

        'OK 2
        OrdenCompra_distribucion = 6008
        BandejaAprobacionOC_distribucion = 6009
        AnalisisVenta_distribucion = 6010
        VentaVendedor_distribucion = 6011
        RankingProducto_distribucion = 6012
        RankingCliente_distribucion = 6013
        LiquidacionCajaDiario_distribucion = 6014
        ''' <summary>
        ''' liquidacionSeparaciones_inventarios, at 6015, sits under a distribution heading.
        ''' Placement under a heading has no effect on the value, which is all that comparisons use.
        ''' </summary>
        liquidacionSeparaciones_inventarios = 6015

        'modulos de sistemas Produccion =7

        'ok 3
        parametros_compras = 6016
        stockCostos_inventario = 6017
        stockFechaCostos_inventarios = 6018
        KardexPorProductoCosto_inventarios = 6019


        '6020
        Comisiones_distribucion = 6020
        ReporteLiquidacion_distribucion = 6021

        'Tiendas
        registroVentas_comercial = 6022
        facturas_comercial = 6023
        boletas_comercial = 6024
        notaCredito_comercial = 6025
        notaDebito_comercial = 6026
        notaVenta_comercial = 6027
        cotizacion_comercial = 6028
        guiaRemision_comercial = 6029
        consignaciones_comercial = 6030
        liquidarConsignaciones_comercial = 6031
        resumenVentas_comercial = 6032
        analisisVentas_comercial = 6033
        ventasVendedor_comercial = 6034
        rankingProducto_comercial = 6035
        rankingCliente_comercial = 6036
        analisisPuntos_comercial = 6037
        '6038 siguiente item
        SerieDocumentos_comercial = 6038
        TipoCambio_comercial = 6039
        Vendedores_comercial = 6040
        FormaPago_comercial = 6041
        cajas_comercial = 6042
        clientes_comercial = 6043
        afiliados_comercial = 6044
        listaPrecios_comercial = 6045
        tipoPrecio_comercial = 6046
        cajaRegistradora_comercial = 6047
        productos_comercial = 6048
        parametros_comercial = 6049
        puntosVencidos_comercial = 6050

        '6051 siguente item
        fichaTecnicaTelas_inventarios = 6051
        caracteristicas_inventarios = 6052
        recordVendedores_distribucion = 6053
        recordClientes_distribucion = 6054
        firmas_inventarios = 6055
        busquedaAvanzada_inventarios = 6056

        'PosOnline
        ventaRapido_posOnline = 6057
        listaVentas_posOnline = 6058
        movimientoCaja_posOnline = 6059
        cierreCaja_posOnline = 6060
        notaCredito_posOnline = 6061
        devolucionDinero_posOnline = 6062
        ''' <summary>
        ''' Suffix spellings vary in this group and later ones: _posOnline, _posOnlinea, _posOline,
        ''' _Pos_Online, _Pos_Onine and _POS_Onlinea. A text search for one form misses members
        ''' written with another.
        ''' </summary>
        listaConsignaciones_posOnlinea = 6063
        liquidarConsignaciones_posOline = 6064
        stockDocumentos_posOnline = 6065
        analisisVentas_posOnline = 6066
        ventasPorVendedor_posOnline = 6067
        rankingPorProducto_posOnline = 6068
        rankingPorCliente_posOnline = 6069
        firmas_compras = 6070
        tendenciaPrecios_compras = 6071
        trabajadores_inventarios = 6072
        transformaciones_inventarios = 6073
        proveedores_inventarios = 6074
        liquidacionTortevex_comercial = 6075
        skuClientes_inventarios = 6076
        pedidos_comercial = 6077
        importarPedidoTortevex_comercial = 6078
        resumenCompras_compras = 6079
        tarjetaPuntos_comercial = 6080
        tarjetaTipo_comercial = 6081
        evaluacionClientesPuntos_comercial = 6082
        formaPagoPos_comercial = 6083
        maquinarias_inventarios = 6084
        canalesVenta_comercial = 6085
        solicitudesPorUsuario_inventarios = 6086
        rankingProveedor_compras = 6087
        rankingProductos_compras = 6088
        preparaDespacho_inventarios = 6089
        anulacionMasiva_inventarios = 6090
        generarAnulados_inventarios = 6091
        impresoras_inventarios = 6092
        ''' <summary>
        ''' Several members carry a TipoCambio name, each with its own code: Man_Tipo_Cambio 2011,
        ''' TipoCambio_distribucion 6002, TipoCambio_comercial 6039, tipoCambio_inventario 6099 and
        ''' tipoCambio_Pos_Online 6133.
        ''' </summary>
        tipoCambio_compras = 6093
        consumoPartidas_inventarios = 6094
        detalleMovimientos = 6095

        ''' <summary>
        ''' ABC_Compras (6096) and Con_ABCCompras (6381) are separate codes.
        ''' </summary>
        ABC_Compras = 6096

        Importaciones_compras = 6097

        Contabilizar_distribucion = 6098

        'movimientos
        tipoCambio_inventario = 6099

        'modulo de distribucion
        DesaprobacionOC_compras = 6100

        'despachos
        recepcionDespachos_inventarios = 6101
        'solicitudes de compra o seguimiento
        seguimientoSC_compras = 6102
        bindCardCostos_inventarios = 6103

        'sumatorias en locales tienda
        InventarioUnidades_inventarios = 6104
        InventarioValorizado_inventarios = 6105

        '******************************
        '****  CONTABILIDAD = 2
        '******************************

        '******************************
        '**** RRHH = 3
        '*****************************

        'cotizaciones
        kardexAlmacen_inventarios = 6106
        lineaContable_inventarios = 6107
        Percepciones_comercial = 6108
        FacturarPedido_comercial = 6109
        GuiasContraPedido_comercial = 6110
        ConceptoImportaciones_compras = 6111
        Letras_comercial = 6112
        AprobacionPedido_comercial = 6113
        ContabilizarVentas_comercial = 6114
        AnalisisPedido_comercial = 6115
        ParametrosPuntos_comercial = 6116

        '********************************
        '*******   INVENTARIO =5
        '********************************
        CostoVetnas_inventarios = 6117

        '*********************************
        '******    COMPRAS = 4
        '*********************************
        ComprasPorFamilia_compras = 6118
        '********************************
        '******    gerencial = 8
        '********************************
        AnalisisVenta_gerencial = 6119
        VentaVendedor_gerencial = 6120
        RankingProductos_gerencial = 6121
        RankingClientes_gerencial = 6122
        MovimientoCaja_gerencial = 6123
        analisisMovimiento_gerencial = 6124
        analisisStock_gerencial = 6125
        stockALaFecha_gerencial = 6126

        '****************************************
        '************** POS ONLINE
        '****************************************

        '...........................RECEPCION DE PRODUCTOS
        parteEntrada_Pos_Online = 6127
        ProcesamientoSCOC_compras = 6128
        GiftCard_Pos_Online = 6129


        '...........................PARAMETROS POS
        SerieDocumentos_Pos_Online = 6130
        listaPrecios_Pos_Online = 6131
        tipoPrecio_Pos_Online = 6132
        tipoCambio_Pos_Online = 6133
        FormaPago_Pos_Online = 6134
        Vendedores_Pos_Online = 6135

        '...........................Mantenimientos Compartidos
        Proveedores_Pos_Onine = 6136
        Productos_Pos_Online = 6137
        Parametros_Pos_Online = 6138

        '................. COMERCIAL
        Gift_Card_comercial = 6139
        DescuentosPreferenciales_comercial = 6140

        '................... Gerencial
        Costo_Venta_Gerencial = 6141

        '................ Venta Mayorista
        Rpl_inventarios = 6142
        CruceSaldos_compras = 6143

        AnalisisDistribucionPorOC_compras = 6144
        Descuentos_posOnline = 6145

        '6146=POS_ONLINE
        TransferenciaTiendas_posOnline = 6146

        '6147 COMERCIAL
        '***************************** GUIAS CORPORACIONES
        GuiasCorporativas_inventarios = 6147
        AvanceMeta_Pos_Online = 6148

        '***************************** TRANSFERENCIAS MERCADERIAS LIBRO = 5 INVENTARIOS
        LocalTransferencias_inventarios = 6149
        ColorTransferencias_inventarios = 6150
        CurvasTransferencias_inventarios = 6151
        CubicajeTransferencias_inventarios = 6152
        ImportarParametrosTransferencias_inventarios = 6153
        listarParametrosTransferencias_inventarios = 6154
        Transferencias_inventarios = 6155
        AnalisisTransferencias_inventarios = 6156

        'LIBRO 7  POS ONLINE
        SeguimientoTransferencias_POS_Onlinea = 6157

        'LIBRO GERENCIAS
        SeguimientoTransferencias_Gerencial_Ventas = 6158

        '**********************************************
        '*********************************************
        'DOCUMENTO CON MOVIMIENTOS
        '************************************************
        'Comparativo Stock físico Vs Sistema Iphone
        SFVsSIPorAlmacen_inventario = 6159
        SFvsSI_inventario = 6160


        '**********************************************
        '*********************************************
        'REVISION
        '************************************************
        MovNoValidos_inventario = 6161
        MovimientosSaldoCero_inventario = 6162
        VariacionCostoUnit_inventario = 6163
        CodigoAjusteCosto_inventario = 6164
        TransferenciasInconsistentes_inventario = 6165
        TransferenciaAlmacenes_inventario = 6166

        ''' <summary>
        ''' Codes ending in _BI are spread out rather than grouped: DMVentas_BI 6167,
        ''' DMMovimientos_BI 6212 and Profundidad_BI 6213. BI_DMClientes (6239) and AnalisisBI
        ''' (6392) use other naming.
        ''' </summary>
        DMVentas_BI = 6167


        '*******************RECURSOS HUMANOS******************
        'Plan Cuentas LIBROS RECURSOS HUMANOS
        Registro_Asistencia = 6168
        Analisis_Asistencia = 6169
        Aprobacion_Incidentes = 6170

        '*********************************
        'Reportador Automático= 4
        'Finalizado=Desarrollado=Supervisado=Implementado
        '''''''''''''''''''''''''''''''''
        Privilegios_Almacenes = 6172
        Mantenimiento_Zonas = 6173
        Consulta_KPI = 6174
        Corte_Inventario = 6175
        Transferencia_Telas = 6176
        Transferencia_Suministros = 6177
        TRF_PreD_Por_Aprobar = 6178
        Man_Interfaces = 6179
        Man_Canal = 6180
        'Reportador Automático
        'Finalizado=Desarrollado=Supervisado=Implementado
        Rep_Auto_Parametro_Maximo = 6181
        'Reportador Automático
        'Finalizado=Desarrollado=Implementado=Supervisado
        Rep_Auto_Analisis_Venta = 6182
        Rep_Auto_Parametro_Tienda_Linea = 6183
        Rep_Auto_Calculo_SOQ = 6184
        Rep_Auto_Maestro_Rutas = 6185
        Rep_Auto_Maestro_Repo = 6186

        '********************************************************
        'Reportador Automático
        'Finalizado=Desarrollado=Implementado=Supervisado
        '*************************************************************************
        'producion
        '************************************************************************
        Man_fase = 6187

        'Reportador Automático
        'Finalizado=Desarrollado=Implementado=Supervisado
        Ordenes_Desarrollo = 6188
        Ordenes_Trabajo = 6189
        Presupuestado_VS_Ejecutado = 6190
        Historico_Ordenes_Produccion = 6191
        Analisis_Ordenes_Desarrollo = 6192
        Reporte_Ordenes_Desarrollo = 6193
        Reporte_Ordenes_Produccion = 6194
        Reporte_Colecciones = 6195
        'Reportador Produccion
        Man_Responsables = 6196
        Man_Auditores = 6197
        Man_Colecciones = 6198
        Man_Marcas_Produccion = 6199
        Man_Talleres = 6200
        Man_Patronistas = 6201
        Man_Caracteristicas_Produccion = 6202

        '*******************RECURSOS HUMANOS******************
        'Registro de Asistencia manual
        Registro_Asistencia_Manual = 6203
        'Bandeja
        Datos_Complementarios = 6204
        Asignar_Horario = 6205
        Registrar_Horario = 6206
        'Mantenimiento de Recursos Humanos
        RRHH_Division = 6207
        RRHH_Gerencia = 6208
        RRHH_Area = 6209
        RRHH_Cargo = 6210
        RRHH_Modalidad = 6211

        DMMovimientos_BI = 6212
        Profundidad_BI = 6213

        'EdicionRapida
        'Reportador Automático
        'Finalizado=Desarrollado=Implementado=Supervisado
        Edicion_Rapida_Inventarios = 6214

        '*******************INVENTARIOS*******************
        'Plan Cuentas LIBROS INVENTARIOS CON 4 DIGITOS
        Registro_Documento = 6215
        'Mantenimiento de Inventarios
        Documento_Almacen = 6216
        Documento_Zona = 6217
        Documento_Area = 6218
        Documento_Fila = 6219
        Documento_Ubicacion = 6220
        Documento_Tipo = 6221

        'Compras
        ReporteMayorista = 6222
        CuponDescuento = 6223

        'Distribucion
        DistribucionUnidades = 6224
        DevolucionCD = 6225

        'Inventarios
        Transferencias_Parametros = 6226

        'Puntos de Venta 
        BandejaCierreCaja = 6227

        'Modulo Comerciales
        Comercial_Sucursales = 6228

        'Proyecto Help Desk
        'Desarrollado
        Help_Desk_Sucursales = 6229
        Help_Desk_Clientes = 6230
        Help_Desk_Usuarios = 6231
        Help_Desk_NC_Pendientes_Fusion = 6232
        Help_Desk_Registro_Ventas = 6233
        Help_Desk_Vales_Consumo = 6234

        'Comercial
        Help_Desk_Almacenes = 6235
        Help_Desk_Privilegios_Almacenes = 6236

        'Comercial
        Comercial_Millas_Benefit = 6237

        'Importaciones Cerradas
        Compras_Importaciones_Cerradas = 6238

        'BI Clientes
        BI_DMClientes = 6239

        'Compras
        Compras_Detalle_Importaciones = 6240

        'GiftCard
        Gift_Card_Corporativo = 6241

        'Accesos por Roles
        '''Planeacion

        PlaneamientoBA = 6242
        OC_PackingList = 6243

        'Inventarios Externo
        Inventarios_Externo_Accesos = 6244

        'Costos
        CostoBA = 6245
        PlannerBA = 6246
        BrandManagerBA = 6247
        crearPT = 6248
        crearTelas = 6249
        crearAvios = 6250
        crearOtros = 6251
        ''' <summary>
        ''' ventasPorVendedorRDC_posOnline, at 6252, closes the earlier numbered run; every member
        ''' after it belongs to the block that starts at 6253.
        ''' </summary>
        ventasPorVendedorRDC_posOnline = 6252


        ''' <summary>
        ''' Programas que las pantallas consultan con UsuarioBL.EsAccesible y que no tenian numero: toman
        ''' valores desde 6253, por encima de todos los anteriores.
        ''' </summary>
        CpOrdenCompra = 6253
        OrdenesCompra = 6254
        Man_Almacen_Movimiento = 6255
        PE_AP = 6256
        RecepcionDespachos = 6257
        Compras = 6258
        Almacen = 6259
        Nuevo_Producto = 6260
        Nuevo_Producto_Farma = 6261
        Nuevo_Producto_Farma_Transferencia = 6262
        PROGRAMACION_DOCUMENTOS = 6263
        Cuet_Transferencia_Banco = 6264
        Movimiento_Cuenta_Banco_Egreso = 6265
        PAGOS_EVDETEC = 6266
        Compra_Solicitud = 6267
        Parte_Facturacion = 6268
        PARTE_SALIDA = 6269
        f1_Documentos_Recepcion_Programacion_Registrado = 6270
        Liquidacion = 6271
        ParteMovInterno = 6272
        ParteEntradaTienda = 6273
        FacturaOperEdicion = 6274
        Requerimiento_Almacen_Kardex = 6275
        ConsignacionParteSalida = 6276
        Tran_Voucher_Edit = 6277
        Importacion_Reposiciones = 6278
        Man_Usuario = 6279
        Erp_Acceso = 6280
        COMPRAS_PedidosClientes = 6281
        Transferencias_Requerimientos_Kardex_Recepcion = 6282
        Transferencias_Requerimientos_Kardex = 6283
        Man_TC = 6284
        Pedidos = 6285
        ''' <summary>
        ''' SEGURIDAD_USUARIO (6286) differs from SEGURIDAD_USUARIOS (1) only by its last letter,
        ''' yet they are separate codes. The same holds for Cliente 6309 and Clientes 6315, and for
        ''' Man_Usuario 6279 and Usuarios 6396.
        ''' </summary>
        SEGURIDAD_USUARIO = 6286
        EM_LINEA_CONTABLE = 6287
        PROVEEDOR = 6288
        VENDEDOR = 6289
        Requerimientos = 6290
        Requerimientos_Edicion = 6291
        Frm_Reposiciones = 6292
        CON_Transaccion_Voucher = 6293
        G_Pedidos_Comerciales = 6294
        Lista_Consignaciones = 6295
        PlanBrandManager = 6296
        Guias_Proveedor = 6297
        Documentos = 6298
        Documento_Recepcion_Programado = 6299
        ZonasAddNew = 6300
        ZonasComercialAddNew = 6301
        FA_VEN_ListaPrecios = 6302
        Areas = 6303
        Empresas = 6304
        Sku_Clientes = 6305
        Man_Cargos = 6306
        MantenimientoProducto = 6307
        Con_AnalisisLogistico = 6308
        Cliente = 6309
        Marca = 6310
        MovInternos = 6311
        f1_Documentos_Recepcion_Programacion = 6312
        CONSULTA_STOCK = 6313
        DETRACCION_TIPO_OPERACION = 6314
        Clientes = 6315
        frmAuditores_New = 6316
        frmSistemas_New = 6317
        Mantenimiento_Partediario_Ventas = 6318
        PLANTILLA = 6319
        AnalisisParametros = 6320
        ParametrosTiendaLinea = 6321
        NOTA_INTERNA_ACCESORIO = 6322
        Man_Reposiciones_Config_SOQ = 6323
        Con_Reposiciones_SOQ = 6324
        CONPARAMETROMAX = 6325
        CONPARAMETROMAXM = 6326
        Mant_FormaPAgo = 6327
        PlanCosto = 6328
        PlanPlanner = 6329
        frmFases = 6330
        Maestro_de_productos_Familia_de_producto = 6331
        Transferencia_por_temporada_TELAS = 6332
        Tesoreria_Transferencia_Banco = 6333
        Reportes = 6334
        ALMACENES = 6335
        RUBROS_DEL_CIELO = 6336
        ZONA_DE_DESPACHO = 6337
        TIPO_DE_LOCALIZACION = 6338
        Cotizaciones = 6339
        MANOPERADORES = 6340
        LISTADESERVICIOS = 6341
        Analisis_Consulta_Stock = 6342
        FIMAGEN1 = 6343
        FIGEN = 6344
        Venta_Rapida = 6345
        Transportistas = 6346
        Inventario_ParteSalidaDirecta = 6347
        Lista_de_Precios = 6348
        Aprobar_Lista_Precios = 6349
        MODULO_COMPRAS_SOLICITUD_RECEPCION = 6350
        POS = 6351
        MANT_ERP_GRUPO_USUARIOS = 6352
        RecepcionProgramacionDocumentos = 6353
        Guias = 6354
        Proyecto = 6355
        ProductosTerminados = 6356
        Editar_Documento_Recepcion_Anulado = 6357
        Documento_Recepcion_Pendiente = 6358
        AnalisisStockFechaProducto = 6359
        Mantenimiento_Productos = 6360
        Maestros_Producto = 6361
        Productos = 6362
        VariablesEntorno = 6363
        _Registro_de_Terceros = 6364
        Empresa_Edit = 6365
        prg_general_reporte_mov_caja_banco = 6366
        CM_FPaVe = 6367
        RankingProveedores = 6368
        FrmTrn_Facturas_x_Pagar_Detalle = 6369
        Ate_Agentes_Percepcion = 6370
        ProductosBA = 6371
        RankingProductos = 6372
        Doc_Recepcion_Reporte = 6373
        MnuFacturas = 6374
        Man_Tipo_Bien_Servicio_Tesoreria = 6375
        Mnu_Man_Cajas_Registradoras = 6376
        MantFeriados = 6377
        Frm_Familia_Linea_edit = 6378
        Tipo_Identidad = 6379
        BmProducto = 6380
        Con_ABCCompras = 6381
        AprobacionesEdit = 6382
        CajaMovimientos = 6383
        MAEPRO = 6384
        Mantenimientos = 6385
        Ver_Voucher = 6386
        EdicionRapidaDocumentoFacturacion = 6387
        Contabilidad_Asientos = 6388
        TRANSFORMACION_DELETE = 6389
        MovAlmacen = 6390
        OrdenProduccion = 6391
        AnalisisBI = 6392
        TranOrdComp_DistribucionUnidades = 6393
        Tran_Asientos_Contables = 6394
        MR_Chequera_Item = 6395
        Usuarios = 6396
        Ver_Asientos_Contables = 6397
        ValesDescuentos = 6398
        Mantenimiento_Partediario_Entradas = 6399
        Formatos_Personalizados_Transferencia = 6400
        BalanceDocumentos = 6401
        reg_asistencias_exportar = 6402
        MODULO_COMPRAS_SOLICITUD = 6403
        Aplicaciones_Contables = 6404
        Precio_Distribuidor = 6405
        PorcDescuento = 6406
        Cupon_Descuento_PF = 6407
        ModuloConsignacion = 6408
        EdicionRapidaDocumentosAlmacen = 6409
        DESCUENTO_VENTA_RAPIDA = 6410
        PORCENTAJE_DESCUENTO_VENTA = 6411
        APLICAR_CUPONDES = 6412
        Contab_Libro_Diario = 6413
        NOTA_INTERNA_SISTEMA = 6414
        NOTA_INTERNA_CARPINTERIA = 6415
        Lista_Precios_Obras = 6416
        AnalisisStock = 6417
        Exportar_Anal_Mov = 6418
        Tran_Asientos = 6419
        MAETEL = 6420
        MAEAVI = 6421
        ''' <summary>
        ''' 6422 is the highest code in the enumeration. A new member that must not alias an
        ''' existing one needs 6423 or more, and at most 65535 to fit UShort.
        ''' </summary>
        MAEOTR = 6422
    End Enum
End Module

''' <summary>
''' Carries four independent values with no validation or links between them. The three Integer
''' properties read as 0, and Obs as Nothing, until a caller sets them.
''' </summary>
Public Class Imagen_BE
    Public Property IdImagen() As Integer
    Public Property Obs() As String
    Public Property IdTipo() As Integer
    Public Property IdIndice() As Integer

End Class
''' <summary>
''' Holds rates and base amounts together with the Anio and Mes they are stored under. Nothing
''' checks ranges, so Mes accepts any Integer. An instance that is never filled returns 0 for every
''' Decimal, and a calculation using it would apply that silently.
''' </summary>
Public Class Parametros_BE

    Public Property Anio() As Integer
    Public Property BasePercepcion() As Decimal
    Public Property BaseRetencionIGV() As Decimal
    Public Property Mes() As Integer
    Public Property PorcPercepcionAgente() As Decimal
    Public Property PorcPercepcionNormal() As Decimal
    Public Property TasaIGV() As Decimal
    Public Property TasaITF() As Decimal
    Public Property TasaRenta4TA() As Decimal
    Public Property TasaRentencionIGV() As Decimal
    Public Property UIT() As Decimal
End Class
''' <summary>
''' IDTipo is Int16, unlike the Integer identifiers elsewhere in this file, so it holds only -32768
''' to 32767. By default, VB raises an OverflowException when a larger Integer is converted into it.
''' </summary>
Public Class PlantillaERP_BE
    Public Property IDPlantilla As Integer
    Public Property Codigo_Usuario As String
    Public Property Plantilla As String
    Public Property Archivo As String
    Public Property IDTipo As Int16
End Class
''' <summary>
''' Pairs a product code and a warehouse id with a stock amount and two dates. Nothing here enforces
''' a single instance per product and warehouse pair.
''' </summary>
Public Class Almancen_Saldo_BE

    Public Property Codigo_Producto() As String
    Public Property IdAlmacen() As Integer
    Public Property Stock_Fecha() As Decimal
    ''' <summary>
    ''' A Date property that is never assigned reads as Date.MinValue, midnight on January 1 of year
    ''' 1. In VB, comparing a Date with Nothing compares against that same value, so a missing date
    ''' can be detected either way.
    ''' </summary>
    Public Property Fecha_Ultimo_Movimiento() As Date
    Public Property Fecha_Ultimo_Recalculo() As Date

End Class
''' <summary>
''' Holds one characteristic. The nested ItemBE is a separate class, reached as
''' Caracteristicas_BE.ItemBE, and an outer instance keeps no list of or reference to items.
''' </summary>
Public Class Caracteristicas_BE

    Public Property Caracteristica() As String
    Public Property Codigo_estado() As String
    Public Property Idcaracteristica() As Integer
    Public Property Identificador() As String

    ''' <summary>
    ''' Both classes declare Codigo_estado, but their values are independent. The lower-case
    ''' property names make no difference to VB code, which ignores identifier case.
    ''' </summary>
    Public Class ItemBE
        Public Property abreviado() As String
        Public Property Codigo_estado() As String
        Public Property idcaracteristicas() As Integer
        Public Property iditem() As Integer
        Public Property item() As String
    End Class


End Class
