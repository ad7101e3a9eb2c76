' Declares fixed numeric codes for modules, search kinds, credentials, print templates, balance
' kinds, inverse movements, transfer kinds, location levels and person ratings, as enums inside
' module General, so other code uses them without the module prefix. An enum value is held and
' compared as its number, so changing an existing member's value changes the meaning of every
' number already produced from it. The enums share no numbering: one name can carry different
' values in different enums, and inside eBusqueda_Nuevo, ePlantilla and eACuentaSaldo several
' names share a value. A member defined by naming another follows its target when renumbered; a
' repeated literal does not.
Imports System.Data.SqlClient
Imports Utilitarios
Imports Utilitarios.EDATA
Imports Utilitarios.ELogic
Imports Utilitarios.Logging
Imports Utilitarios.EContenedorDatos

''' <summary>
''' Parte 3 del archivo General.vb
''' </summary>
Partial Public Module General


    'Enum para definir los nombres de los módulos
    Public Enum eModulo As Integer
        ''' <summary>
        ''' Values are set explicitly, so reordering or inserting members never renumbers the
        ''' others. Anything that stores or compares these numbers relies on each value staying
        ''' fixed. There is no member with value 0, so an unassigned eModulo variable holds 0 and
        ''' names no module.
        ''' </summary>
        Administrador = 20
        ''' <summary>
        ''' Counting from Administrador at 20, this block rises by one with no gaps to
        ''' Inventarios_Obras at 31, so a member's value minus 20 is its zero-based place in the
        ''' block: Punto_Venta 21 is place 1 and Finanzas 23 is place 3.
        ''' </summary>
        Punto_Venta = 21
        Compras = 22
        Finanzas = 23
        Obra = 24
        Academia = 25
        Comercial = 26
        Contabilidad = 27
        Inventarios = 28
        Distribucion = 29
        POS_Online = 30
        Inventarios_Obras = 31

        ''' <summary>
        ''' A second range starts at 5000. The first range runs 20 to 31 and the second 5000 to
        ''' 5008, so a new member in either group takes the next free number of its own range.
        ''' </summary>
        Gerencial_Ventas = 5000
        Flota_Vehicular = 5001
        ''' <summary>
        ''' Producción and Gestión_de_Personas contain accented letters, and ToString returns a
        ''' member name exactly as written, so any text compared with these names, or passed to
        ''' [Enum].Parse, must carry the same accents.
        ''' </summary>
        Producción = 5002
        BusinessIntelligence = 5003
        Operaciones = 5004
        Gestión_de_Personas = 5005
        ''' <summary>
        ''' Documento here is 5006, while eBusqueda_Nuevo.Documento is 14. Converting one enum to
        ''' the other through its Integer value gives a different member or none, so match them by
        ''' name if they must correspond.
        ''' </summary>
        Documento = 5006
        Help_Desk = 5007
        Inventarios_Externo = 5008 'Acondicionamiento empresa externa

        ''' <summary>
        ''' Modulos que el codigo usa y que no tenian numero: siguen el segundo rango desde 5009.
        ''' </summary>
        Ventas = 5009
        ''' <summary>
        ''' Ninguno 5010, None 5036, Desconocido 5094, SIN_MODULO_ESPECIFICADO 5095 and NoDefinido
        ''' 5100 are five different values. A test against any one of them misses a variable holding
        ''' another, and none of them matches the 0 that an unassigned eModulo variable holds.
        ''' </summary>
        Ninguno = 5010
        Logistica = 5011
        Productos = 5012
        ''' <summary>
        ''' Mantenimientos 5013, Mantenimiento 5023 and Mantenimiento_de_Productos 5037 are separate
        ''' members, as are Productos 5012 and Producto 5021. Picking the neighbouring spelling
        ''' still compiles but yields a different number.
        ''' </summary>
        Mantenimientos = 5013
        Administracion = 5014
        Clientes = 5015
        Facturacion = 5016
        Almacen = 5017
        GENERAL = 5018
        CuentasPagar = 5019
        Caja = 5020
        Producto = 5021
        Planificacion = 5022
        Mantenimiento = 5023
        Especificos = 5024
        Reportes = 5025
        Man_Modelo_Contable = 5026
        Cobranzas = 5027
        Tesoreria = 5028
        ND = 5029
        MantPersonas = 5030
        Ordenes = 5031
        Compras_Logistica = 5032
        nvLogistica = 5033
        NotaCredito = 5034
        Kardex = 5035
        None = 5036
        Mantenimiento_de_Productos = 5037
        PreVenta = 5038
        Otros = 5039
        Proyectos = 5040
        Intranet = 5041
        CompraVenta = 5042
        SISTEMA = 5043
        Movimientos = 5044
        CuentasXPagar = 5045
        SEGURIDAD = 5046
        TesoreriaCajaBanco = 5047
        Aprobacion = 5048
        Categorias = 5049
        ACT_FIJO = 5050
        MantClientesHD = 5051
        ''' <summary>
        ''' ActivoFijo 5052 and ACT_FIJO 5050 are separate values, so a check for one does not match
        ''' a variable holding the other.
        ''' </summary>
        ActivoFijo = 5052
        Botica = 5053
        CTA_CLIENTE = 5054
        Cat_Vehiculos = 5055
        Transacciones_Almacen = 5056
        Reposiciones = 5057
        ''' <summary>
        ''' Inventario 5058 is separate from Inventarios 28, Inventarios_Obras 31 and
        ''' Inventarios_Externo 5008, which sit in the two different ranges.
        ''' </summary>
        Inventario = 5058
        ''' <summary>
        ''' The value 5059 is skipped between Inventario 5058 and this member, and it is the only
        ''' unused number from 5009 to 5110. Casting 5059 to eModulo yields a value that matches no
        ''' member.
        ''' </summary>
        WebPrestamos = 5060
        CAJAS = 5061
        MantenimientoZonasProductos = 5062
        Personas = 5063
        TRANSACCIONES_COMPRAS = 5064
        Caracteristicas = 5065
        FacturacionElectronica = 5066
        ''' <summary>
        ''' POS 5067 is separate from POS_Online 30 and Punto_Venta 21. No two members of this enum
        ''' share a value, so each name maps to exactly one number and back.
        ''' </summary>
        POS = 5067
        Oper = 5068
        Principal = 5069
        Usuarios = 5070
        Negocios = 5071
        AlmacenMovimiento = 5072
        Tran_Documento_Compra = 5073
        CuentasxCobrar = 5074
        Ralrinex = 5075
        Tab_tiMantenimiento = 5076
        NotasCredito = 5077
        Servicio_Tecnico = 5078
        SPM = 5079
        ''' <summary>
        ''' eModulo.Vendedor is 5080 but eBusqueda_Nuevo.Vendedor is 4. Casting 5080 to
        ''' eBusqueda_Nuevo gives Generico, and casting 4 to eModulo gives no member at all.
        ''' </summary>
        Vendedor = 5080
        Modulo_Compra = 5081
        Modulo_Requerimiento = 5082
        ComprasProveedores = 5083
        Delivery = 5084
        Bodega = 5085
        Monedas = 5086
        Locales = 5087
        Modulo = 5088
        Sucursales = 5089
        Proveedor = 5090
        ClienteMant = 5091
        Precios = 5092
        Otros_Ventas_Documentos = 5093
        Desconocido = 5094
        SIN_MODULO_ESPECIFICADO = 5095
        ntPersona = 5096
        Cliente = 5097
        Pedidos = 5098
        Factura = 5099
        NoDefinido = 5100
        TELVIZO = 5101
        RecursosHumanos = 5102
        Consultas = 5103
        Customer_Service = 5104
        Restaurante = 5105
        Post_Venta = 5106
        Ventas_Cajas = 5107
        Resurtido = 5108
        Farmacia = 5109
        ''' <summary>
        ''' CuentasPorCobrar holds 5110, the highest value, so a new module takes 5111. It differs
        ''' from CuentasxCobrar 5074, just as CuentasPagar 5019 differs from CuentasXPagar 5045.
        ''' eACuentaSaldo.CuentasxCobrar is a third value, 18, in an enum with another base type.
        ''' </summary>
        CuentasPorCobrar = 5110
    End Enum

    'Helper Busqueda
    Public Enum eBusqueda_Nuevo As Integer
        ''' <summary>
        ''' No member uses 0, so the default value of an unset variable is not a valid search.
        ''' Values 9, 10, 19 and 29 are unused in this first range.
        ''' </summary>
        Productos_POS = 1
        Trabajador = 2
        Clientes = 3
        Vendedor = 4
        ''' <summary>
        ''' Productos_Venta is 5, while PRODUCTOS_VENTAS, declared much later, is 5090. The names
        ''' differ only by case and a final S, and cProducto shares 5090, not 5.
        ''' </summary>
        Productos_Venta = 5
        Centro_Costos = 6
        Almacen_POS = 7
        Area_Trabajo = 8
        Admision_Alumno = 11
        Proyecto = 12
        Partidas = 13
        Documento = 14
        Concepto = 15
        Plan_Contable = 16
        Provision = 17
        Ubigeo = 18
        Sustento_Comprobante = 20
        Concepto_Retencion = 21
        Movimiento_Almacen_POS = 22
        Persona = 23
        Naturaleza = 24
        Funcion = 25
        Transportista = 26
        Almacen = 27
        Almacen_Movimiento = 28
        ''' <summary>
        ''' Producto 30, Productos 5066, Productos_POS 1, Productos2 5356 and productos_full 5157
        ''' are all distinct numbers, even though the names look interchangeable.
        ''' </summary>
        Producto = 30
        Documento_Transaccion = 31
        Plan_Contable_Anexo = 32
        Plan_Contable_TipoAnexo = 33
        ''' <summary>
        ''' Visual Basic names ignore case, so a new member spelled vendedor would clash with
        ''' Vendedor = 4. This one differs only by its _new suffix.
        ''' </summary>
        vendedor_new = 34
        proveedores_new = 35
        ''' <summary>
        ''' monedas 36, Busqueda_Monedas 5191 and MONEDA 5355 are three distinct values, so a test
        ''' against one does not match the others.
        ''' </summary>
        monedas = 36
        productos_saldos = 37
        usuarios = 38
        forma_pago = 39
        Sucursales = 40
        lugar_entrega_proforma = 41
        maquinarias = 42
        orden_distribucion = 43
        ''' <summary>
        ''' ClientesSedes, declared much later, repeats 44 as a literal rather than naming cluster.
        ''' If cluster were renumbered the two would stop matching. While they match, nothing at run
        ''' time can tell them apart.
        ''' </summary>
        cluster = 44
        canal = 45
        ''' <summary>
        ''' tipo_negocio 46 and tipo_cliente 47 are also held, as literals, by TiposNegocio and
        ''' TiposClientes. Parsing either name of a pair gives the same number, and ToString of 46
        ''' or 47 may return either name, because .NET does not fix which name it picks for a shared
        ''' value.
        ''' </summary>
        tipo_negocio = 46
        tipo_cliente = 47
        garantias = 48
        zonas = 49
        modulos = 50
        rutas = 51
        plantilla_documentos = 52
        tipo_precio = 53
        cliente_canal_venta = 54
        lista_precios = 55
        productos_saldosConPrecios = 56
        distribucion_factores = 57
        distribucion_pesos = 58
        Locales = 59
        Marcas = 60
        Lineas = 61
        Tallas = 62
        ''' <summary>
        ''' Colores 63 is the top of the first range, and the next member jumps to 5000, leaving 64
        ''' to 4999 unused. ClientesSedes, TiposNegocio and TiposClientes are the only later members
        ''' valued in this low range.
        ''' </summary>
        Colores = 63
        'Hoja de Tiempos
        plan_contable_anio = 5000
        ''' <summary>
        ''' From 5000 the values run consecutively to 5015, skip 5016 to 5019, then continue without
        ''' gaps from 5020 to 5035. The comment lines above each group do not affect numbering.
        ''' </summary>
        caracteristicas = 5001
        caracteristicas_item = 5002
        tejidos = 5003
        proveedor_insumos_linea = 5004
        proveedor_diseno = 5005
        despachos = 5006
        impresoras = 5007
        tipo_tarjeta_puntos = 5008
        conceptoImportacion = 5009
        'Flota Vehicular
        MarcaVehiculos = 5010
        TipoVehiculos = 5011
        ModelosVehiculos = 5012
        Conductor = 5013
        'Establecimientos
        Establecimientos = 5014
        'Punto_Emision Integrado
        Punto_Emision_integrado = 5015
        'Produccion
        AlmacenFrentes = 5020
        'LISTA PRECIO
        ListaPreciosAntiguo = 5021
        'Motivos Vales
        MotivosVales = 5022
        'Locales Torbetor
        Locales_torbetor = 5023
        'Envio de persona en linea a empleado
        Persona_Empleado = 5024
        Ubigeo_Torbetor = 5025
        Persona_Logistica = 5026

        Agencia = 5027
        CuentaBanco = 5028
        Locales_Agencias = 5029
        Comprador = 5030

        Persona_PS_Tienda = 5031


        Centro_Costos_Central = 5032
        Colaborador_Central = 5033

        MovimientosCompra = 5034

        Persona_PS_Externo = 5035



        ''' <summary>
        ''' Busquedas que el codigo usa y que no tenian numero: continuan desde 5036.
        ''' </summary>
        Cliente = 5036
        ''' <summary>
        ''' Proveedor 5037, proveedores_new 35, Proveedores 5102, Proveedores_Razon_Social 5128 and
        ''' LISTA_PROVEEDORES 5189 are distinct values despite their shared root.
        ''' </summary>
        Proveedor = 5037
        Cuenta = 5038
        Partida = 5039
        Item_por_Identificador = 5040
        ListaUbigeo = 5041
        Buscar = 5042
        Departamento = 5043
        Cuenta_Contable = 5044
        MAESTROS_PRODUCTO = 5045
        Grupos_Producto = 5046
        Vendedores = 5047
        Centro_Costo = 5048
        Usuario = 5049
        Auxiliar = 5050
        Sucursal = 5051
        Plan_Contable_Codigo = 5052
        ''' <summary>
        ''' Concepto_Plan takes 5054, so 5053 is unused. Caracteristica then takes 5055 and Personas
        ''' 5057, which leaves 5056 unused as well. Casting either free number gives a value that
        ''' matches no member.
        ''' </summary>
        Concepto_Plan = 5054
        Caracteristica = 5055
        Personas = 5057
        Lugar = 5058
        Maestro_Sistema = 5059
        Proyectos = 5060
        Grupo_Trabajo_Costos = 5061
        Almacenes = 5062
        ProductosenAlmacen = 5063
        BuscaCaracteristica = 5064
        Todos = 5065
        Productos = 5066
        CARGAR_VALORES_PARAMETROS = 5067
        Local = 5068
        Combo_GENERICO = 5069
        Vendedor_Cliente = 5070
        Tallas_Producto = 5071
        Boton = 5072
        Identificacion_Tablas_Generales = 5073
        Identificador = 5074
        EspecificosMedidaAvios = 5075
        EspecificosTipoMedidaAvios = 5076
        Egreso = 5077
        Producto_Concepto = 5078
        Anexo = 5079
        Generico = 5080
        Selecciona_Usuario = 5081
        TipoDocumento = 5082
        ''' <summary>
        ''' Buscar_Producto stands where 5083 would fall, between TipoDocumento 5082 and
        ''' Productos_BuscadorGeneral 5084, but holds 5315, so 5083 is unused. Because it shares
        ''' 5315 with PRODUCTO_TODOS, parsing "Buscar_Producto" and then calling ToString can come
        ''' back as "PRODUCTO_TODOS".
        ''' </summary>
        Buscar_Producto = 5315 ' la misma busqueda que PRODUCTO_TODOS
        Productos_BuscadorGeneral = 5084
        Lista_Todas_Personas = 5085
        ''' <summary>
        ''' ninguno 5086, SinBuscar 5135 and None 5236 are three different values, and none of them
        ''' is 0. A variable set to one of them does not compare equal to the others.
        ''' </summary>
        ninguno = 5086
        cVendedorVta = 5087
        Linea = 5088
        Marca = 5089
        PRODUCTOS_VENTAS = 5090
        LISTA_CARACTERISTICAS = 5091
        Cuenta_Debe = 5092
        MovimientoSalida = 5093
        TodoPartida = 5094
        TodoConcepto = 5095
        TodoPlan_Contable = 5096
        TodoProductos_Flag4 = 5097
        CLIENTE_FILTRO = 5098
        Auxiliares = 5099
        Producto_Inventario = 5100
        Get_Personas = 5101
        Proveedores = 5102
        Requerimientos = 5103
        Lista_Precio = 5104
        Producto_Tipo_Producto = 5105
        Vendedor_Proveedor = 5106
        PERSONA_CONCESIONARIO = 5107
        PERSONAL = 5108
        ProveedoresClientes = 5109
        listaAgencias = 5110
        ComprasUsuarios = 5111
        General = 5112
        Persona_Natural = 5113
        ParametroMaximo = 5114
        TipoDocumentoSerie = 5115
        TipoPlantillaSerieDocumento = 5116
        ComboSucursal = 5117
        Caracteristica_Items = 5118
        Clientes_por_Letra = 5119
        Vendedor_por_Letra = 5120
        TipoAuxiliar = 5121
        Com_Documento = 5123
        Avios = 5124
        Producto_Codigo_Proveedor = 5125
        OrdenDistribucionConVendedor = 5126
        Plan_Contable_Egreso = 5127
        Proveedores_Razon_Social = 5128
        Clientes_Comerciales = 5129
        TipoMovimiento = 5130
        TipoPrecios = 5131
        OrdenDespacho = 5132
        Vendedor_Retail = 5133
        Cliente_Retail = 5134
        SinBuscar = 5135
        SubArea_Trabajo = 5136
        Entidad_SegunAcceso = 5137
        Inventario_FacturasReposicion = 5138
        SEDE_AREA = 5139
        Familias = 5140
        MOVIMIENTO = 5141
        Contacto = 5142
        ''' <summary>
        ''' Buscar_Cliente 5316 and Buscar_Personal 5108 take the places where 5143 and 5144 would
        ''' fall, and ProductosTopes resumes at 5146, so 5143 to 5145 are unused numbers.
        ''' </summary>
        Buscar_Cliente = 5316 ' la misma busqueda que PERSONA_CLIENTE
        Buscar_Personal = 5108 ' la misma busqueda que PERSONAL
        ProductosTopes = 5146
        AlmacenesTopes = 5147
        Tran_Documento_Recepcion_Compra = 5148
        Lista_Presupuesto_Resumen = 5149
        ConvertirGuiaSalida = 5150
        Usuario_Local = 5151
        BuscaPadre = 5152
        BuscaPadreProveedor = 5153
        BuscaTipoPrecio = 5154
        BuscaListas_Precios = 5155
        Almacenero = 5156
        productos_full = 5157
        ''' <summary>
        ''' As a worked case, take a value of 5090 in a Select Case that lists Case PRODUCTOS_VENTAS
        ''' first and Case cProducto second. Only the first branch ever runs, since both constants
        ''' are 5090. Telling the two apart needs a separate number for one of them.
        ''' </summary>
        cProducto = 5090 ' la misma busqueda que PRODUCTOS_VENTAS
        ''' <summary>
        ''' cCliente and cPersonal repeat 5181 and 5182, which LISTADO_PERSONAS and
        ''' RRHH_Mantenimientos declare further down. Together with cProducto these three stand
        ''' where 5158 to 5160 would fall, and those numbers stay unused because Talla resumes at
        ''' 5161.
        ''' </summary>
        cCliente = 5181 ' la misma busqueda que LISTADO_PERSONAS
        cPersonal = 5182 ' la misma busqueda que RRHH_Mantenimientos
        Talla = 5161
        PRODUCTOS_PADRE = 5162
        DocumentoRef = 5163
        Codigo_Buscador = 5164
        TablaDocumentos = 5165
        Distribucion_Asesor = 5166
        BS_PROVEEDOR = 5167
        CodigoDescripcion = 5168
        SucursalesEmpresa = 5169
        TIPO_PRECIO_CLIENTE = 5170
        Lista_PreciosCliente = 5171
        Provision_Destino = 5173
        Sucursales_negocio = 5174
        Criterio_OrderDetalle = 5175
        Criterio_Persona = 5176
        Proveedor_Fiscal = 5177
        Lugar_Entrega = 5178
        TipoRegla = 5179
        ''' <summary>
        ''' EMPLEADO 5087 differs from EMPLEADOS 5313 although the names differ by one letter, and
        ''' EMPLEADO shares 5087 with cVendedorVta. It stands where 5180 would fall, between
        ''' TipoRegla 5179 and LISTADO_PERSONAS 5181, so 5180 is unused.
        ''' </summary>
        EMPLEADO = 5087 ' la misma busqueda que cVendedorVta
        LISTADO_PERSONAS = 5181
        RRHH_Mantenimientos = 5182
        Documento_Venta = 5183
        SoloProductosInventario = 5184
        CLIENTE_NATURAL = 5185
        MOTIVO_VALE = 5186
        CodigoComprador = 5187
        LISTA_PRODUCTOS_PARA_NUEVA_TELA = 5188
        LISTA_PROVEEDORES = 5189
        Plan_Contabilidad = 5190
        Busqueda_Monedas = 5191
        Busq_Local_Estadisticas = 5192
        Sede_Central = 5193
        Responsable_Liquidacion = 5194
        Customizado = 5195
        ''' <summary>
        ''' ClientesSedes holds 44, a first-range value, although it is declared among the
        ''' 5000-range members, so a range test such as value &gt;= 5000 leaves it out. Its place,
        ''' 5196, between Customizado 5195 and the next member at 5197, stays unused.
        ''' </summary>
        ClientesSedes = 44 ' la misma busqueda que cluster
        EBusqueda_marca_vehiculos = 5197
        EBusqueda_tipo_vehiculos = 5198
        CLIENTE_NAT_JUR = 5199
        Busqueda_Datos = 5200
        MotivoValeExento = 5201
        Buscar_AuxiliarXTipoPersona = 5202
        Plan_Contable_Por_Empresa = 5203
        CTB_Plan_Cuenta_Centro_Costo = 5204
        CTB_Plan_Cuenta = 5205
        EntidadFinanciera = 5206
        PRODUCTO_ITEM = 5208
        PRODUCTO_CARACTERISTICAS = 5209
        DocumentoPago = 5210
        CaracteristicasColor = 5211
        CaracteristicasTalla = 5212
        ListaPreciosIntegrado = 5213
        DOCUMENTO_EMISION = 5214
        ProductosKardex = 5215
        VendedorGeneral = 5216
        ClienteGeneral = 5217
        Buscador_Movimiento = 5218
        Buscador_Auxiliar = 5219
        Inventario_x_Bodega = 5220
        ALMACEN_KARDEX = 5221
        DOCUMENTO_ALMACEN = 5222
        Centro_de_Costos = 5223
        Cuentas = 5224
        Documentos = 5225
        DocumentoReferencia = 5226
        Caracteristica_y_Item = 5228
        Distribucion = 5229
        ProductoDocumentoRegistrado = 5230
        FuentesRenta = 5231
        Zona = 5232
        ALMACEN_TALRATRO = 5233
        Documento_Comodato = 5234
        Clientes_Doc_Nombres = 5235
        None = 5236
        Listas_Precios = 5237
        Tipo_Item_Caracteristica = 5238
        Receta_Insumo = 5239
        ProductosAmarreVenta = 5240
        Get_Vendedor = 5241
        Combo_JERARQUIA_PRODUCTO_PADRE = 5242
        Combo_TAB_PROVEEDOR_NOMBRE = 5243
        Combo_CARACTERISTICAS_CODIGO = 5244
        Productos_Stock = 5245
        codigo_admision = 5246
        Tipo_Documento_Identidad = 5247
        Conceptos_Contables = 5248
        Comprobante = 5249
        Tipo_Sustento_Tributario = 5250
        Tipo_Retencion = 5251
        Movimiento_Almacen = 5252
        CLIENTE_CONTACTO = 5253
        Naturaleza_Compra_Venta = 5254
        Funcion_Comprobante = 5255
        Almacenes_Ruta = 5256
        Documento_Cronograma = 5257
        Anexos = 5258
        Anexo_Correlativo = 5259
        Tipo_Anexos = 5260
        Vendedor_Documento_Distribuido = 5261
        Personal_Naturales = 5262
        Moneda_Bancos = 5263
        Productos_Stock_Negativo = 5264
        MAQUINARIA_AGROPECUARIA = 5265
        BUSQUEDA_PEDIDO_DISTRIBUCION = 5266
        GARANTIA = 5267
        RELACION_VENDEDOR_RUTA = 5268
        PLANTILLAS_CORREO = 5269
        PRECIOS_ESTANDAR = 5270
        LISTA_PRECIO_PRODUCTOS = 5272
        Listado_Productos_Especiales = 5273
        FACTORES_CALCULO = 5274
        Centro_Costo_Contratos = 5275
        Item = 5276
        Insumos = 5277
        Diseno = 5278
        Tejido = 5279
        Despacho = 5280
        Tipo_Tarjeta = 5281
        Importacion_Concepto = 5282
        Marca_Vehiculo = 5283
        Tipo_Vehiculo = 5284
        Modelo_Vehiculo = 5285
        Conductores = 5286
        Punto_Emision = 5287
        Motivo = 5288
        Almacenes_Locales = 5289
        VENTAS_MANTENIMIENTO_ITEM_LISTA_PRODUCTO = 5290
        VENTAS_MANTENIMIENTO_ITEM_PROMOCIONES = 5291
        LOCAL_VERSION = 5292
        DirecionesEntregaCliente = 5293
        AGENCIAS_TRANSPORTE = 5294
        BANCO_BOA = 5295
        COBERTURA_AGENCIAS = 5296
        USUARIO_KEOP = 5297
        ''' <summary>
        ''' BuscarVendedor 5107 is separate from Vendedor 4, Vendedores 5047, VendedorGeneral 5216,
        ''' Get_Vendedor 5241 and Vendedor_Venta 5336. It stands where 5298 would fall, and that
        ''' number stays unused between 5297 and 5299.
        ''' </summary>
        BuscarVendedor = 5107 ' la misma busqueda que PERSONA_CONCESIONARIO
        Logistica_Liquidacion = 5299
        Temporadas = 5300
        Clientes__HDR = 5301
        Producto_Oficial = 5302
        CanalVenta = 5303
        CodPuntoEmision = 5305
        Nombre = 5306
        Almacen_x_Sede = 5307
        Producto_Categoria = 5308
        Tes_ProyectoPresupuesto = 5309
        Com_CentroCostos = 5310
        Producto_Produccion = 5312
        EMPLEADOS = 5313
        EmpresaTransporte = 5314
        ''' <summary>
        ''' Buscar_Producto, declared much earlier, repeats 5315 as a literal, so renumbering only
        ''' this member would split the two. PERSONA_CLIENTE and Buscar_Cliente share 5316 in the
        ''' same way.
        ''' </summary>
        PRODUCTO_TODOS = 5315
        PERSONA_CLIENTE = 5316
        Sucursales_Reposiciones = 5317
        Almacenes_x_Sucursal = 5318
        Cliente_Reposicion = 5319
        Entidad_Comercial = 5320
        Cliente_Proveedor = 5321
        Busqueda_Auxiliar_Por_Tipo = 5322
        Tiendas_Datos_Complementarios = 5323
        Impresora = 5324
        Cl = 5325
        Zona_Produccion = 5326
        Tablas = 5327
        Cliente_Canal = 5328
        ClienteFijo = 5329
        Personas_Clientes_Proveedores = 5330
        PROCESO_VENTA_NO_REGISTRADO = 5331
        Producto_Pt_Welribex = 5332
        Tipo_Precio_Venta = 5333
        ListaPreciosVenta = 5334
        ClienteCanalCliente = 5335
        Vendedor_Venta = 5336
        Pais = 5337
        PlanCuentas = 5338
        Maestros = 5339
        Cuenta_Contables = 5340
        Persona_Empresa = 5341
        Cajero = 5342
        Agencia_Transporte = 5343
        Agencia_Transporte_S = 5344
        DOCUMENTO_PRODUCTO_PROVEEDOR = 5345
        TBLISTAPRECIOS = 5346
        ''' <summary>
        ''' TiposClientes and TiposNegocio stand where 5347 and 5348 would fall, and those numbers
        ''' stay unused between TBLISTAPRECIOS 5346 and Canales 5349. Their own values, 47 and 46,
        ''' lie in the first range.
        ''' </summary>
        TiposClientes = 47 ' la misma busqueda que tipo_cliente
        TiposNegocio = 46 ' la misma busqueda que tipo_negocio
        Canales = 5349
        Tipo_Documento_Percepcion = 5350
        ListaCentroCosto = 5351
        LsitaTipoPrecio = 5352
        CadenaPrecio = 5353
        ListaCanalCliente = 5354
        MONEDA = 5355

        ''' <summary>
        ''' Productos2 holds 5356, the highest value in the enum, so a new member with its own
        ''' number takes 5357. It is distinct from Productos 5066.
        ''' </summary>
        Productos2 = 5356
    End Enum

    ''' <summary>
    ''' Values rise from the root down to the last level. Comparisons such as &lt; Ultimo_Nivel
    ''' depend on this order, so a level added between two others needs renumbering rather than a
    ''' value appended at the end.
    ''' </summary>
    Public Enum eNivelTipoLocalizacion As Integer
        ''' <summary>
        ''' An unassigned variable of this type holds 0, which no member has. Because 0 is below
        ''' Raiz, a test such as &lt; Ultimo_Nivel also passes for an unset value.
        ''' </summary>
        Raiz = 1
        Intermedio = 2
        Ultimo_Nivel = 3
    End Enum

    ''' <summary>
    ''' No_Existe is 1, not 0. An unassigned eCredencial variable therefore holds 0 and matches no
    ''' member, including No_Existe. The values have gaps, for example 3 to 5, 132 to 134, 172, 173,
    ''' 181, 186 and 198. Casting one of those numbers gives a value that [Enum].IsDefined reports
    ''' as False and whose ToString is just the digits.
    ''' </summary>
    Public Enum eCredencial As Integer
        No_Existe = 1
        Evlalin = 2
        Natacion_Monterrico = 6 'BD :SP_C001D0001
        Syrator_Obra = 14
        Syrator = 15
        Welrorel = 38 'BD: "SP_C001D0001"
        Brarorex = 39 'BD: "SP_C001D0001"
        Drabero_Ecuador = 40 'BD: "SP_C001D0001"
        FTP = 44 'BD: "SP_C001D0001"
        Brarorex_Obra = 62
        Fendarix = 67 'BD: "SP_C001D0001"
        Version_Demo_Ecuador = 84 'BD: "SP_C001D0001"
        Villa_Natura = 91 'BD: "SP_C001D0001"
        Jaltevia = 101 'BD: "JALTEVIA_2011"
        Galdabex = 102
        Talratro = 111
        Cym_Compras = 130
        MelveFen_Conquistadores_1 = 131
        Wayra_Miraflores = 135
        MelveFen_Chacarilla = 136
        MelveFen_Conquistadores_2 = 138
        Corporacion_Tu_y_Yo = 139
        Syrator_Inventarios_Obras = 140
        MelveFen_Administrador = 141
        Sydetia_Central = 142
        Galdabex_MCH_Cronos = 143
        MelveFen_Pezet = 144
        MelveFen_Gerencial_Ventas = 145
        Wayra_Gerencial_Ventas = 146
        Indumentaria_Textil_Central = 147
        Corporacion_Textil_TC = 148
        Rock_Papaya_central = 150
        Plumas = 151
        Jalvovia_central = 152
        Rock_Papaya_Chacarilla = 153
        Camille = 154
        Fenmedex = 155
        Importaciones_Talrelor = 156
        New_Athletic_International = 157
        Importaciones_Talrelor_PUCP = 158
        Importaciones_Talrelor_Ricardo_Palma = 159
        Importaciones_Talrelor_Chimbote = 160
        New_Athletic_Tienda_1 = 161
        LosFaros = 162
        Rock_Papaya_Miraflores_Enrique_Meiggs = 163
        New_Athletic_Administrador = 164
        Imagina = 165
        BGS = 166
        Importaciones_Talrelor_Trujillo = 167
        Zenrovio = 168
        Rock_Papaya_La_Fontana = 169
        Fito_Peru = 170
        Importaciones_Talrelor_Internacional = 171
        ''' <summary>
        ''' Declared after 171 but valued 149, so declaration order is not numeric order here. Code
        ''' that walks [Enum].GetValues gets the members sorted by value, not in the order written.
        ''' </summary>
        NorriTia = 149

        NorriTia_Mch_Cronos = 174
        NorriTia_Mch_Jockey = 175
        NorriTia_Mch_Larcomar = 176
        NorriTia_Mch_Platinum = 177
        NorriTia_Mch_Roble = 178
        NorriTia_Mch_San_Miguel = 179
        NorriTia_Outlet_Ate = 180
        NorriTia_Outlet_Camino_Del_Inca = 182
        NorriTia_Outlet_Camino_Real = 183
        NorriTia_Mch_Piura = 184
        NorriTia_Mch_Trujillo = 185
        Importaciones_Talrelor_Piura = 187
        Fenmedex_Show_Room = 188
        Fenmedex_Trujillo = 189
        Importaciones_Talrelor_Regatas = 190
        NorriTia_Administrador = 191
        Fenmedex_CP_Olguin = 192
        NorriTia_Kevingston_Jockey_Plaza = 193
        NorriTia_Kevingston_San_Miguel = 194
        NorriTia_Kevingston_Primavera = 195
        NorriTia_Mch_Mega_Plaza = 196
        NorriTia_Mch_Plaza_Lima_Norte = 197
        NorriTia_Mch_Caminos_Del_Inca = 199
        San_Adrian = 200
        Drametec = 201
        Fenmedex_CP_Asia = 202
        NorriTia_Fina_Asia = 203
        NorriTia_Fina_Conquistadores = 204
        NorriTia_Fina_Polo = 205
        Fenmedex_Outlet_Callao = 206
        NorriTia_Kevingston_Plaza_Lima_Norte = 207
        NorriTia_Kevingston_Mega_Plaza = 208
        NorriTia_Exit_El_Polo = 209
        NorriTia_Exit_Larcomar = 210
        NorriTia_Exit_Caminos_Del_Inca = 211
        NorriTia_Exit_Benavides = 212
        NorriTia_Exit_San_Borja = 213
        NorriTia_Exit_Miraflores = 214
        NorriTia_Exit_Jockey_Plaza = 215
        NorriTia_Exit_San_Miguel = 216
        NorriTia_Exit_Angamos = 217
        NorriTia_Exit_Salaverry = 218
        NorriTia_Exit_Piura = 219
        NorriTia_Exit_Trujillo = 220
        NorriTia_Exit_Arequipa = 221
        NorriTia_Exit_Chiclayo = 222
        NorriTia_Exit_Asia = 223
        Fenmedex_MA_Jockey_Plaza = 224
        Fenmedex_MA_Plaza_San_Miguel = 225
        Fenmedex_CP_Salaverry = 226
        Fenmedex_MA_Open_Plaza_Angamos = 227
        Fenmedex_MA_Real_Plaza_Primavera = 228
        Fenmedex_MM_Lima_Outlet_Center_LP = 229
        Fenmedex_Boutique_Cusco = 230
        NorriTia_Mch_Primavera = 231
        NorriTia_Mch_Real_Plaza_Trujillo = 232
        NorriTia_Kevingston_Bellavista = 233
        NorriTia_Mch_RP_Chiclayo = 234
        NorriTia_Phi_Plaza_Lima_Sur = 235
        NorriTia_Phi_Aventura_Plaza_Bellavista = 236
        NorriTia_Phi_Aventura_Plaza_Santa_Anita = 237
        NorriTia_Exit_Plaza_Lima_Sur = 238
        NorriTia_Phi_La_Rambla = 239
        NorriTia_Mch_La_Rambla = 240
        NorriTia_Milk_Aventura_Plaza_Trujillo = 241
        NorriTia_Exit_Aventura_Plaza_Trujillo = 242
        NorriTia_Exit_Plaza_Lima_Norte = 243
        NorriTia_Milk_Aventura_Plaza_Santa_Anita = 244
        NorriTia_Milk_Plaza_Lima_Norte = 245
        NorriTia_Milk_Aventura_Plaza_Bellavista = 246
        NorriTia_Milk_Aventura_Plaza_Porongoche = 247
        NorriTia_Exit_Aventura_Plaza_Porongoche = 248
        NorriTia_Phi_Aventura_Plaza_Porongoche = 249
        NorriTia_Mch_Open_Plaza_Angamos = 250
        NorriTia_Phi_Open_Plaza_Piura = 251
        Fenmedex_MA_Lima_Norte = 252
        NorriTia_Phi_Conquistadores = 253
        NorriTia_Tayssir_Santa_Anita = 254
        NorriTia_Outlet_InOutlet_Faucett = 255
        NorriTia_Tayssir_Lima_Norte = 256
        NorriTia_Tayssir_Cercado = 257
        NorriTia_Tayssir_Gamarra14 = 258
        NorriTia_Tayssir_Arequipa = 259
        NorriTia_47st_Chacarilla = 260
        NorriTia_47st_Jockey = 261
        NorriTia_47st_San_Miguel = 262
        NorriTia_47st_Santa_Anita = 263
        NorriTia_47st_Huallaga = 264
        NorriTia_47st_Mega_Plaza = 265
        NorriTia_47st_Lima_Norte = 266
        NorriTia_47st_Arequipa = 267
        NorriTia_Phi_Brasil = 268
        NorriTia_Milk_Brasil = 269
        NorriTia_Milk_Plateros = 270
        NorriTia_Fina_Caminos_del_Inca = 271
        NorriTia_Kevingston_Conquistadores = 272
        NorriTia_Outlet_Los_Portales = 273
        NorriTia_Milk_Real_Plaza_Arequipa = 274
        NorriTia_Exit_Cavenecia = 275
        NorriTia_Milk_Cavenecia = 276
        NorriTia_47st_Cavenecia = 277
        NorriTia_Cav3necia = 278
        NorriTia_Fina_Jockey = 279
        NorriTia_Exit_Primavera = 280
        NorriTia_Milk_Open_Plaza_Piura = 281
        NorriTia_Exit_Outlet_Los_Portales = 282
        NorriTia_Kevingston_Aventura_Trujillo = 283
        NorriTia_47st_Aventura_Trujillo = 284
        NorriTia_Phi_Mall_Del_Sur = 285
        NorriTia_Milk_Mall_Del_Sur = 286
        NorriTia_47st_Mall_Del_Sur = 287
        NorriTia_Milk_Plaza_del_Sol_Ica = 288
        NorriTia_Tayssir_Plaza_del_Sol_Ica = 289
        NorriTia_Tayssir_Mega_Plaza = 290
        NorriTia_47st_Plaza_del_Sol_Ica = 291
        NorriTia_Phi_Plaza_del_Sol_Ica = 292
        NorriTia_Milk_Real_Plaza_Huancayo = 293
        NorriTia_Tayssir_Real_Plaza_Huancayo = 294
        NorriTia_Kevingston_La_Rambla_San_Borja = 295
        NorriTia_Phi_Jockey_Plaza = 296
        NorriTia_Tayssir_Aventura_Trujillo = 297
        NorriTia_Tayssir_La_Rambla_Brasil = 298
        NorriTia_47st_La_Rambla_Brasil = 299
        NorriTia_Kevingston_La_Rambla_Brasil = 300
        NorriTia_Milk_Plaza_del_Sol_Huacho = 301
        NorriTia_Tayssir_Plaza_del_Sol_Huacho = 302
        NorriTia_Tayssir_El_Quinde_Ica = 303
        NorriTia_Milk_El_Quinde_Ica = 304
        NorriTia_47st_Centro_Civico = 305
        NorriTia_47st_Benavides = 306
        NorriTia_B3navides = 307
        NorriTia_47st_Jockey2 = 308
        NorriTia_0vtlet_Ate = 309
        NorriTia_0vtlet_CR = 310
        NorriTia_0vtlet_LP = 311
        NorriTia_Outlet_Ate_Fina = 312
        NorriTia_Outlet_Camino_Real_Fina = 313
        NorriTia_Outlet_Los_Portales_Fina = 314
        NorriTia_47st_Real_Plaza_Trujillo = 315
        NorriTia_Milk_Real_Plaza_Trujillo = 316
        NorriTia_47st_La_Rambla_San_Borja = 317
        NorriTia_Milk_La_Rambla_San_Borja = 318
        NorriTia_Milk_Jockey_Plaza = 319
        NorriTia_47st_Real_Plaza_Piura = 320

        'Test
        NorriTia_Plat1nvm = 321
        NorriTia_Fina_Platinum = 322

        Test = 323
        Capacitacion = 324
        ''' <summary>
        ''' Contabilidad here is 325, while eModulo.Contabilidad is 27. The shared name does not
        ''' mean shared values.
        ''' </summary>
        Contabilidad = 325
        NorriTia_Arrow_Jockey_Plaza = 326
        NorriTia_Arrow_La_Rambla_San_Borja = 327
        NorriTia_Arrow_Salaverry = 328
        NorriTia_JvV3n1LCh = 329
        NorriTia_D4m4sCh = 330
        NorriTia_Exit_Juvenil_Chorrillos = 331
        NorriTia_Milk_MGP_Chorrillos = 332
        NorriTia_MultiMarca_Damas_Chorrillos = 333
        NorriTia_Fina_Damas_Chorrillos = 334
        NorriTia_MultiMarca_Juvenil_San_Miguel = 335
        NorriTia_MultiMarca_Damas_San_Miguel = 336
        NorriTia_Tayssir_Aventura_Plaza_Bellavista = 337
        NorriTia_47st_Open_Plaza_Angamos = 338
        NorriTia_Mch_Cayma_Arequipa = 339
        NorriTia_Tayssir_Cayma_Arequipa = 340
        NorriTia_47st_Cayma_Arequipa = 341
        NorriTia_Exit_Cayma_Arequipa = 342
        NorriTia_Outlet_Asia = 343
        NorriTia_Tayssir_Mall_Del_Sur = 344
        NorriTia_Mch_Salaverry = 345
        NorriTia_Arrow_Cayma_Arequipa = 346
        NorriTia_Arrow_Aventura_Trujillo = 347
        NorriTia_Arrow_Conquistadores = 348
        NorriTia_Arrow_La_Rambla_Brasil = 349
        NorriTia_Arrow_Mega_Plaza = 350
        NorriTia_Arrow_Lima_Norte = 351
        NorriTia_Parfois_Jockey_Plaza = 352
        NorriTia_Parfois_Cayma_Arequipa = 353
        NorriTia_Parfois_Primavera = 354
        NorriTia_Tayssir_San_Borja = 355
        NorriTia_Milk_Mega_Plaza = 356
        NorriTia_Milk_RP_Chiclayo = 357
        NorriTia_Phi_Caminos_Del_Inca = 358
        NorriTia_Outlet_Begonias = 359
        NorriTia_Parfois_Tortevex_Miraflores = 360
        NorriTia_Parfois_Tortevex_Jockey_Plaza = 361
        NorriTia_Outlet_Chincha = 362
        NorriTia_Outlet_Cañete = 363
        NorriTia_Outlet_Huaral = 364
        NorriTia_Outlet_Villa1 = 365
        NorriTia_Outlet_Villa2 = 366
        NorriTia_47st_Plaza_Lima_Sur = 367
        NorriTia_Outlet_San_Luis = 368
        NorriTia_Outlet_Minka = 369
        NorriTia_Parfois_LR_San_Borja = 370
        NorriTia_Parfois_Tortevex_San_Isidro = 371
        NorriTia_Outlet_AC_Arequipa = 372
        NorriTia_Outlet_OP_Atocongo = 373
        NorriTia_Outlet_San_Juan_de_Lurigancho = 374
        NorriTia_Exit_MA_Santa_Anita = 375
        NorriTia_MultiMarca_Juvenil_PDS_Ica = 376
        NorriTia_Mch_MA_Santa_Anita = 377
        NorriTia_Mch_Plaza_Lima_Sur = 378
        NorriTia_Outlet_PDS_Ica = 379
        NorriTia_Outlet_LR_Brasil = 380
        NorriTia_Mch_MA_Arequipa = 381
        NorriTia_Parfois_Plaza_Norte = 382
        NorriTia_Milk_Plaza_Lima_Sur = 383
        NorriTia_Outlet_Plaza_Camacho = 384
        NorriTia_Outlet_Minka_Damas = 385
        NorriTia_Outlet_Vulcano_II = 386
        NorriTia_Fina_RP_Salaverry = 387
        NorriTia_Arrow_Online = 388
        NorriTia_Tradicional = 389
        NorriTia_Arrow_OP_Angamos = 390
        NorriTia_Milk_Huallaga = 391
        NorriTia_Milk_OP_Angamos = 392
        NorriTia_Milk_Caminos_Del_Inca = 393
        NorriTia_Milk_RP_Piura = 394
        NorriTia_Exit_Mall_Del_Sur = 395
        NorriTia_Exit_MGP_Independencia = 396
        La_Caja_CD = 397
        NorriTia_Exit_Online = 398
        NorriTia_Mch_Online = 399
        NorriTia_Ecommerce = 400
        NorriTia_Milk_Online = 401
        NorriTia_Fina_Online = 402
        NorriTia_Tayssir_Online = 403

        NorriTia_Fina_Cronos = 404
        NorriTia_Outlet_Premium_Jockey_Plaza = 405

        Obbeto = 406
        NorriTia_Fina_El_Polo_II = 407
        NorriTia_Outlet_OP_Huancayo = 408
        NorriTia_Outlet_RP_Villa_Maria = 409

        NorriTia_Exit_El_Roble = 410
        NorriTia_Milk_El_Roble = 411
        NorriTia_Exit_RP_Piura = 412
        NorriTia_Exit_Falabella = 413
        NorriTia_Milk_MP_Arequipa = 414
        NorriTia_Korda_Falabella = 415
        NorriTia_Mch_RP_Chiclayo_II = 416
        NorriTia_Milk_RP_Centro_Civico = 417
        NorriTia_Exit_RP_Cusco = 418

        NorriTia_Milk_Falabella = 419
        NorriTia_Exit_La_Molina = 420

        NorriTia_Outlet_El_Derby = 421
        NorriTia_Outlet_Chimbote = 422
        NorriTia_Outlet_Santa_Clara = 423

        NorriTia_Korda_MA_Iquitos = 424
        NorriTia_Blues_Falabella = 425

        NorriTia_Milk_MA_San_Juan_de_Lurigancho = 426
        NorriTia_Exit_MA_San_Juan_de_Lurigancho = 427
        NorriTia_Korda_MA_San_Juan_de_Lurigancho = 428

        NorriTia_Korda_Online = 429
        NorriTia_Mch_Asia = 430

        NorriTia_Outlet_Torbetor = 431
        NorriTia_Outlet_Mayorista_Vulcano = 432
        NorriTia_Outlet_Cronos = 433
        NorriTia_Outlet_Roble = 434
        NorriTia_Outlet_Consignacion_Gamarra = 435
        NorriTia_Outlet_PlazaVea_Lurin = 436
        NorriTia_Outlet_OP_La_Marina = 437
        NorriTia_Outlet_Tottus_Crillon = 438
        NorriTia_Outlet_RP_Huanuco = 439
        NorriTia_Outlet_Arauco_Arequipa = 440
        NorriTia_Outlet_Chorrillos = 441
        NorriTia_Outlet_Pro = 442
        NorriTia_Outlet_Torbetor_II = 443

        NorriTia_Milk_RP_Puruchuco = 444
        NorriTia_Exit_RP_Puruchuco = 445
        ''' <summary>
        ''' This is the highest value in the enum, 446, and every number from 199 to 446 is already
        ''' taken. Member names are what ToString returns, so renaming one changes any text produced
        ''' from it.
        ''' </summary>
        NorriTia_Outlet_La_Mar = 446

        ''' <summary>
        ''' Credenciales que el codigo usa y que no tenian numero: toman valores desde 447, por encima
        ''' de todos los anteriores. Sin entrada en Conexion, caen en su Case Else.
        ''' </summary>
        Panama = 447
        Ralvodex = 448
        Sistemas = 449
        Nordelor = 450
        Planillas = 451
        Telvizo_Finanzas = 452
        LANROVAN = 453
        Grupo_Velnonor = 454
        VentasKS = 455
        Elrerix = 456
        Rallavia = 457
        SysJalneLin = 458
        PELRIREN_PERU = 459
        CyvoVio_5242_111 = 460
        DERMA = 461
        Textil = 462
        talraDor = 463
        Presupuestos = 464
        RallaZo = 465
        DISMAY = 466
        Ecuador = 467
        Ropero = 468
        enmSistemaTerceros = 469
        DraleVan = 470
        Garteren = 471
        Demo = 472
        GOLDEN = 473
        SPOS = 474
        Raldera = 475
        SPM_MADERA = 476
        CALLEDEX = 477
        Ixvidor = 478
        Velnozo = 479
        CostosDeVenta = 480
        Farmacia = 481
        FAC_Eldetix = 482
        SmartPymes = 483
        ''' <summary>
        ''' The digits in Credencial38 do not give its value: it is 484, while 38 belongs to a
        ''' member declared near the top. Code that needs the member valued 38 must use that member
        ''' or the number itself.
        ''' </summary>
        Credencial38 = 484
        dalranix = 485
        zallatec = 486
        melsalio = 487
        CyleNexLicores = 488
        Telvizo = 489
        Meltetix = 490
        VelleTor = 491
        GALLERO = 492
        RENVANOR = 493
        sgm = 494
        Mantenimientos = 495
        Sem2puntoO = 496
        JC = 497
        Pelnetor = 498
        ''' <summary>
        ''' Credencial111 is 499, and the value 111 belongs to another member declared near the top,
        ''' so the name and the number point at different members.
        ''' </summary>
        Credencial111 = 499
        mantenimientos_Ecuador = 500
        Ecu_Obrotro_Abarrotes = 501
        VELDELOR = 502
        Ferreteria = 503
        Constructora = 504
        SyreNia = 505
        LANDERIO = 506
        RENROBEX = 507
        Renrotor = 508
        CREDENCIAL_DRALELIA = 509
        Prirafen = 510
        BIO = 511
        Jalnonia = 512
        QuasaRia = 513
        Campesino = 514
        Talmenix = 515
        Dorderia = 516
        Pecuario = 517
        MivetiaMini = 518
        KDX_TODOENUNO = 519
        KDX_FULL = 520
        Activo = 521
        TextilDemo = 522
        QUAVONIX = 523
        SELTADOR = 524
        SelteVel = 525
        GARBETIX = 526
        CALVOTOR = 527
        PuntoDeVenta = 528
        Marandatos = 529
        SEATAR = 530
        Swindon = 531
        SMH = 532
        GalraTia = 533
        Aprobador_Presupuesto_Buscador = 534
        Logistica_Sin_Codigo_Barra = 535
        Controller_GR = 536
        Gerente_En_Reserva = 537
        Controller_GR_Solo_Supervisor = 538
        RestBarExpress = 539
        ''' <summary>
        ''' Credencial_40 is 540 and Credencial_84 is 541, while 40 and 84 are held by other members
        ''' declared earlier. Casting 40 or 84 to eCredencial never yields these two.
        ''' </summary>
        Credencial_40 = 540
        Credencial_84 = 541
        BarCode = 542
        Quadalio = 543
        Fenvinor_Torvovan = 544
        CyveVik = 545
        ALDEREN = 546
        GARROLOR = 547
        CentralPos_Amazonas = 548
        CentralPos_torrarel = 549
        RenmeMex = 550
        Cliente1 = 551
        ALSATRO = 552
        ALSATRO_STAR = 553
        LANLALIX = 554
        SELTETO = 555
        MIVENOR = 556
        DALVOTOR = 557
        JALBETIX = 558
        CONFECCIONES = 559
        PRENDA_DE_VESTIR = 560
        PeltaZa = 561
        COMERCIAL_FCX = 562
        COMERCIAL_XCH = 563
        RESTAURANT_SMR_VIP = 564
        AUTO_REPUESTO = 565
        COMERCIAL_JZR = 566
        COMERCIAL_CAHEZAS = 567
        MERCADEO = 568
        LIBRERIA = 569
        CALZADO = 570
        ORGANICOS = 571
        ALMACEN = 572
        DULCERIA = 573
        COMPUTACION2 = 574
        COMERCIAL_CAHEZAS2 = 575
        DISTRIBUIDORAKZ = 576
        COMERCIAL2 = 577
        TalteTix = 578
        Credencial_PELLATRA_VersionWEB = 579
        Credencial_DORROLIA = 580
        Des = 581
        Integrado = 582
        Talvara_Welrerex = 583
        Citrica = 584
        TalviRel = 585
        TALRATRO_CASTILLA = 586
        PLACARGA = 587
        Repuestos_Ecuador = 588
        Super_Administrador = 589
        HC = 590
        FENIX = 591
        DRARIZO = 592
        Pelnovia = 593
        NORROTEC = 594
        Mass = 595
        GarsaVik = 596
        ZENDAZA = 597
        SOLVENIX = 598
        BRADAFEN = 599
        AlbeLor = 600
        ElreTo = 601
        synevik = 602
        eldania = 603
        belrorel = 604
        beltarex = 605
        TalveTroTH = 606
        WellaNex = 607
        TalveTro = 608
        TaltaRiaTH = 609
        TaltaRia = 610
        Quanoria = 611
        RenreNia = 612
        AltaTro = 613
        RestauranteDraleNor = 614
        WWW_GARMETEC_COM = 615
        Zenvorio = 616
        NewVersion = 617
        SistemPos = 618
        Todos = 619
        Encargado = 620
        Caldenia = 621
        Mimelix = 622
        Coloso = 623
        Materiales = 624
        comercialZallerel = 625
        newQuarobex = 626
        Oblabex_PV = 627
        Administrador_Comercial = 628
        ADMINISTRADOR_KARDEX = 629
        ''' <summary>
        ''' SPM here is 630 while eModulo.SPM is 5079. Likewise eCredencial.Logistica 633 differs
        ''' from eModulo.Logistica 5011 and ePlantilla.Logistica 5037.
        ''' </summary>
        SPM = 630
        PRUEBAS = 631
        PREVENTA = 632
        Logistica = 633
        ValdaVik = 634
        Zenralia = 635
        Elsazo = 636
        CARNI_GARRORA_ADM_QUANEVAN = 637
        pedidoConsolidados = 638
        pedidoConsolidadosComercial = 639
        piscos = 640
        fenrerex = 641
        jaltalor_chiclayo = 642
        elvero = 643
        bodega = 644
        elmetia = 645
        dorvadex = 646
        plast = 647
        welraria = 648
        belrenia = 649
        BriviRio = 650
        ayuda2 = 651
        SedeEmpresa = 652
        eSeldeTro = 653
        Cooperativa = 654
        Valrito = 655
        Mestizo = 656
        Meltedex = 657
        RalsaBex = 658
        CREDENCIAL_CALNETO_BUEN_PRECIO = 659
        CREDENCIAL_MELNEREX = 660
        Chalaco = 661
        laLanvenex_RM = 662
        ENTERPRISE = 663
        Master = 664
        Programador = 665
        Gerente_General = 666
        Soporte = 667
        Director_de_Operaciones = 668
        LocalAyacucho = 669
        SISTEMA_VENTA_ECUADOR = 670
        IgvDiferido = 671
        ''' <summary>
        ''' Ninguno is 672, not 0, so an unassigned eCredencial variable is not Ninguno.
        ''' eModulo.Ninguno is 5010, a separate number in a separate enum.
        ''' </summary>
        Ninguno = 672
        mantenimiento = 673
        Antojitos = 674
        AntojitosPremier = 675
        AntojitosDistribucion = 676
        AntojitosDelivery = 677
        CyroVio = 678
        Unimed = 679
        Revision_Documentos = 680
        Aprobador_Documentos = 681
        Logistica_supervisor = 682
        CS_DRATATO = 683
        CYREREL = 684
        BRIBERA = 685
        CS_RALLADOR = 686
        IXRARIX = 687
        Presupuestos_Ing_Ope = 688
        Branolio = 689
        TELLELIX = 690
        JaldeVex = 691
        Boreal = 692
        TelvoMex_FyH = 693
        SydeRio = 694
        CytaTia = 695
        PellaTia = 696
        NorsaZa = 697
        Poderoso = 698
        RalveNo = 699
        MibeVo = 700
        DalvoVik = 701
        Priletor = 702
        MimeNix = 703
        SelleNo = 704
        MibeRen = 705
        Dalvobex2 = 706
        BribeTra = 707
        PelnoZo = 708
        Cynera = 709
        Vault = 710
        JaldeVik = 711
        Telrerio = 712
        GarvovelSolutions = 713
        GalnetixSoluciones = 714
        RalvaRex_NOAP = 715
        Universal = 716
        Chakra = 717
        Calrelia = 718
        Syrevia = 719
        Welribex = 720
        Dalribex = 721
        Velleria = 722
        RALRABEX = 723
        rfProduccion = 724
        lansatra = 725
        lansatra2 = 726
        MELDERA = 727
        FabricaHD = 728
        Bross_Lew = 729
        Bross_Damas = 730
        AzUrDeNiL = 731
        MiningHardware = 732
        LegacyDJ = 733
        CERTIFIED_ZENNEVAN = 734
        Tortevex = 735
        Brilero = 736
        Contadero = 737
        ADMIN_CADENA = 738
        BRIVIREX = 739
        Lorvivel_Polar = 740
        Sistemas_de_Ventas_Multicanal = 741
        Magma_Cono_Sur_Multicanal = 742
        ''' <summary>
        ''' Administrador 743, Super_Administrador 589, Administrador_Comercial 628 and
        ''' ADMINISTRADOR_KARDEX 629 are separate values, and eModulo.Administrador is 20. A check
        ''' for one of them does not cover the others.
        ''' </summary>
        Administrador = 743
        Tacometro = 744
        Sapore = 745
        Verona = 746
        ''' <summary>
        ''' Ventas 747 and Farmacia 481 share their names with eModulo.Ventas 5009 and
        ''' eModulo.Farmacia 5109, but not their values.
        ''' </summary>
        Ventas = 747
        SyvaTia = 748
        Flor = 749
        Cueros = 750
        DraraVia = 751
        TORVOVO = 752

        ''' <summary>
        ''' After the member at 752 the values skip 753 and 754 and resume here at 755, so those two
        ''' numbers match no member.
        ''' </summary>
        Olivar = 755
        Zalsalix = 756
        RenvaVo = 757
        R_Zentazo = 758
        Food_Express = 759
        Jesus = 760
        SOLREBEX = 761
        ''' <summary>
        ''' 762 is the highest value in the enum, so a new credential takes 763. From 447 up to here
        ''' the values rise in declaration order, unlike the earlier member declared out of order.
        ''' </summary>
        Ralrorex = 762
    End Enum

    ''' <summary>
    ''' Values form two ranges: 1 to 3, and 5000 to 5036, with 5019 and 5029 unused. One member of
    ''' the second group sits outside that range.
    ''' </summary>
    Public Enum ePlantilla As Integer

        ''' <summary>
        ''' Documento_Venta is 1 here, while eBusqueda_Nuevo.Documento_Venta is 5183, so the same
        ''' name yields a different number depending on which enum is used.
        ''' </summary>
        Documento_Venta = 1
        Comprobante_Retencion = 2
        Cheque = 3
        ''' <summary>
        ''' eTipoReporte.GuiaRemision is defined by naming this member, so it always equals this
        ''' member's value, which is 5000. Renumbering this member moves both.
        ''' </summary>
        Guia_Remision = 5000
        Parte_Entrada = 5001
        Parte_Salida = 5002
        Solicitud = 5003
        Parte_Entrada_con_Costos = 5004
        Parte_Salida_con_Costos = 5005
        Guia_Ingreso = 5006
        Guia_Ingreso_con_Costos = 5007
        Guia_Remision_por_Color_y_Talla = 5008
        Orden_Compra = 5009
        Proforma = 5010
        Cuadro_Comparativo = 5011
        Documento_Venta_Pivot = 5012

        Requerimientos = 5013
        Análisis_Ventas = 5014
        Consumo_por_Partidas = 5015
        Detalle_Movimientos = 5016
        Ranking_Productos_Compras = 5017
        Ranking_Proveedores_Compras = 5018
        ''' <summary>
        ''' Letras_x_Cobrar is 51, not 5019, even though it is declared among the 5000-range
        ''' members. It lies between the two ranges, so a range check such as &gt;= 5000 does not
        ''' include it.
        ''' </summary>
        Letras_x_Cobrar = 51

        Bind_Card_Valorizado = 5020
        Bind_Card = 5021
        Kardex_por_Almacén_Valorizado = 5022

        Documento_Venta_por_Padres = 5023
        Documento_Venta_por_Talla_y_Color = 5024

        Percepcion = 5025

        Pedido = 5026
        Orden_Compra_Exterior = 5027
        Salida_por_Consignacion = 5028

        ''' <summary>
        ''' FacturaElectronica 5030 is separate from factura_electronica_peru 5064 further down. The
        ''' names differ by more than case, so each keeps its own number.
        ''' </summary>
        FacturaElectronica = 5030
        NotaElectronica = 5031
        TicketElectronico = 5032
        MayoristaPorCobrarCliente = 5033
        MayoristaPorCobrarVendedor = 5034

        Rotulo = 5035

        CheckListTransferencia = 5036


        ''' <summary>
        ''' Plantillas que el codigo usa y que no tenian numero: continuan desde 5037; las que nombran un reporte ya
        ''' numerado arriba (el editor de plantillas las usa) toman su numero, el que lee la impresion.
        ''' </summary>
        Logistica = 5037
        ''' <summary>
        ''' ParteSinDetalleSinCosto 5038 is followed by two members defined by reference, so 5039
        ''' and 5040 stay unused and the literals resume at 5041. Similar names such as
        ''' ParteSinDetalleCosto 5074 and ParteConDetalleSinCosto 5076 each have their own number.
        ''' </summary>
        ParteSinDetalleSinCosto = 5038
        ''' <summary>
        ''' retencion names Comprobante_Retencion instead of giving a literal, so both are 2 and
        ''' always stay equal. With two names on one value, ToString of 2 may return either, because
        ''' .NET does not fix which.
        ''' </summary>
        retencion = Comprobante_Retencion
        ' The letter's own layout, the number its print reads (Tran_Documento_Letra_X_Cobrar_Edit, FacturarGuiasMasiva); credential 38's
        ' subreport reads Letras_x_Cobrar.
        Letra_x_Cobrar = 7
        Parte_Trabajo = 5041
        Parte_Trabajo_Cantidad = 5042
        ''' <summary>
        ''' Solicitud_Compra names Solicitud, so both are 5003. It stands where 5043 would fall, and
        ''' that number stays unused between 5042 and 5044.
        ''' </summary>
        Solicitud_Compra = Solicitud
        Parte_Trabajo_Costo = 5044
        Parte_Entrada_Salida = 5045
        Parte_Diario_Cantidad_y_Precio = 5046
        Parte_Diario_Cantidad = 5047
        Letra_x_Pagar = 5048
        ordendeCompraPotencial = 5049
        DocumentoKardex = 5050
        ''' <summary>
        ''' This member and the seven after it each name an earlier member from Requerimientos 5013
        ''' to Kardex_por_Almacén_Valorizado 5022, so they take no new numbers. They stand where
        ''' 5051 to 5058 would fall, those numbers stay unused, and Parte_Trabajo_Cantidad_Huancayo
        ''' resumes at 5059.
        ''' </summary>
        Requerimiento_Kardex = Requerimientos
        consumo_de_Partidas = Consumo_por_Partidas
        detalle_de_movimientos = Detalle_Movimientos
        rankingProductos = Ranking_Productos_Compras
        rankingProveedores = Ranking_Proveedores_Compras
        bindCardStockNegativo = Bind_Card_Valorizado
        bindCardDosPNP = Bind_Card
        kardexAlmacen = Kardex_por_Almacén_Valorizado
        Parte_Trabajo_Cantidad_Huancayo = 5059
        Consumo = 5060
        Anterior_x_Cobrar = 5061
        ''' <summary>
        ''' CheckList names CheckListTransferencia, so both are 5036. The number 5062, between
        ''' Anterior_x_Cobrar 5061 and Orden_Compra_Internacional 5063, stays unused.
        ''' </summary>
        CheckList = CheckListTransferencia
        Orden_Compra_Internacional = 5063
        factura_electronica_peru = 5064
        boleta_electronica_peru = 5065
        ''' <summary>
        ''' Imprimir_Rotulo names Rotulo, so both are 5035, and 5066 stays unused between 5065 and
        ''' 5067.
        ''' </summary>
        Imprimir_Rotulo = Rotulo
        Parte_LogisticaCosto = 5067
        ParteCosto = 5068
        LogisticaCosto = 5069
        Parte_Logistica = 5070
        Parte = 5071
        ParteSinDetalleKIPUPERU = 5072
        ParteConDetalleCosto = 5073
        ParteSinDetalleCosto = 5074
        ParteSinDetalleSinStockKIPUPERU = 5075
        ParteConDetalleSinCosto = 5076

        Alm_Parte_ALL = 5077
        Rpt_ParteProyectoCosto_IMP = 5078
        Alm_Parte_Salida_GRANDE = 5079
        ALM_Alternado = 5080
        Rpt_ParteProyectoCantidad_Imp = 5081
        ''' <summary>
        ''' 5082 is the highest value in the enum, so a new template with its own number takes 5083.
        ''' </summary>
        Alm_Parte_Salida_CHICO = 5082
    End Enum

    ''' <summary>
    ''' This enum is backed by Byte, so members must fit in 0 to 255. Converting a larger Integer
    ''' with CByte throws OverflowException. Ambos is 0, which is also the default of an unassigned
    ''' field of this type, so an unset value reads as Ambos.
    ''' </summary>
    Public Enum eACuentaSaldo As Byte

        ''' <summary>
        ''' Ambos shares 0 with Ninguna, which is declared last. A Select Case listing both runs
        ''' only the first matching branch, and ToString of 0 may return either name. Both names
        ''' equal the default of an unset field.
        ''' </summary>
        Ambos = 0
        Total_x_Pagar = 1
        Fondo_Garantia_x_Pagar = 2
        Detraccion_x_Pagar = 3


        ''' <summary>
        ''' Each receivable member is its payable counterpart plus 3. For example,
        ''' Fondo_Garantia_x_Pagar 2 pairs with Fondo_Garantia_x_Cobrar 5, and Detraccion 3 pairs
        ''' with 6. Values 1 to 3 are payable and 4 to 6 receivable.
        ''' </summary>
        Total_x_Cobrar = 4
        Fondo_Garantia_x_Cobrar = 5
        Detraccion_x_Cobrar = 6


        ''' <summary>
        ''' Valores que el codigo usa y que no tenian numero: continuan desde 7.
        ''' </summary>
        MostrarSaldoDeudor = 7
        ''' <summary>
        ''' Where the names mirror each other, the Mostrar members differ by 2 rather than 3:
        ''' MostrarSaldoDeudor 7 and MostrarSaldoAcreedor 9, and MostrarMovimientoVenta 8 and
        ''' MostrarMovimientoCompra 10.
        ''' </summary>
        MostrarMovimientoVenta = 8
        MostrarSaldoAcreedor = 9
        MostrarMovimientoCompra = 10
        TotalSaldo = 11
        ''' <summary>
        ''' The _P and _C members repeat the +3 spacing: TotalSaldo_P 12 and TotalSaldo_C 15,
        ''' FondoGarantia_P 13 and FondoGarantia_C 16, and Detraccion_P 14 and Detraccion_C 17.
        ''' </summary>
        TotalSaldo_P = 12
        FondoGarantia_P = 13
        Detraccion_P = 14
        TotalSaldo_C = 15
        FondoGarantia_C = 16
        Detraccion_C = 17
        ''' <summary>
        ''' CuentasxCobrar here is 18, while eModulo.CuentasxCobrar is 5074. Converting 5074 into
        ''' this Byte-backed enum with CByte throws OverflowException, since 5074 exceeds 255.
        ''' </summary>
        CuentasxCobrar = 18
        ''' <summary>
        ''' Caja 19 is the highest value, which leaves 20 to 255 free for new members within the
        ''' Byte range.
        ''' </summary>
        Caja = 19
        ''' <summary>No balance kind: the document picker (Registrado) loads both sides, as with Ambos.</summary>
        Ninguna = 0
    End Enum

    ''' <summary>
    ''' Movimiento inverso que genera un parte de almacen: 1 transferencia a otro almacen, 2 ajuste
    ''' (cambio de codigo en el mismo almacen). 0 es sin movimiento inverso.
    ''' </summary>
    Public Enum eTipoMovimientoInverso As Integer
        ''' <summary>
        ''' No member holds 0, so a variable of this type set to 0 has no name: ToString returns "0"
        ''' and [Enum].IsDefined returns False.
        ''' </summary>
        Transferencia = 1
        Ajuste = 2
    End Enum

    ''' <summary>
    ''' Destino de una transferencia segun el mismo numero: 1 al almacen destino elegido, 2 al
    ''' almacen de origen.
    ''' </summary>
    Public Enum eTipoTransferencia As Integer
        ''' <summary>
        ''' These values match the 1 and 2 of eTipoMovimientoInverso, so converting through the
        ''' number pairs TransfAlmacen with Transferencia and TransfSucursal with Ajuste by number
        ''' alone. No member holds 0.
        ''' </summary>
        TransfAlmacen = 1
        TransfSucursal = 2
    End Enum

    ''' <summary>
    ''' Tipo de plantilla de reporte; GuiaRemision vale lo mismo que ePlantilla.Guia_Remision.
    ''' </summary>
    Public Enum eTipoReporte As Integer
        ''' <summary>
        ''' GuiaRemision is the only member, and it equals 5000 through ePlantilla.Guia_Remision.
        ''' Converting its number to ePlantilla yields Guia_Remision, and any other number cast to
        ''' eTipoReporte has no name.
        ''' </summary>
        GuiaRemision = ePlantilla.Guia_Remision
    End Enum

    ''' <summary>
    ''' Values increase from APTO_DESTACADO (1) to INHABILITADO (5). A numeric comparison such as
    ''' &gt;= NO_APTO therefore selects exactly the last two members, and inserting a rating between
    ''' existing ones would shift that meaning. There is no 0 member, so an unset value is not a
    ''' rating.
    ''' </summary>
    Public Enum eCalificacionPersona As Integer
        ''' <summary>
        ''' APTO_DESTACADO is the lowest value, and an unset 0 sits below it, so a test such as &lt;
        ''' NO_APTO also passes for a variable that was never assigned.
        ''' </summary>
        APTO_DESTACADO = 1
        APTO_NORMAL = 2
        APTO_OBSERVADO = 3
        NO_APTO = 4
        ''' <summary>
        ''' INHABILITADO is the highest value. A rating appended as 6 would also satisfy &gt;=
        ''' NO_APTO, so every such comparison needs checking when a member is added.
        ''' </summary>
        INHABILITADO = 5
    End Enum
End Module
