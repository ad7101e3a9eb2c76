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
        monedas = 36
        productos_saldos = 37
        usuarios = 38
        forma_pago = 39
        Sucursales = 40
        lugar_entrega_proforma = 41
        maquinarias = 42
        orden_distribucion = 43
        cluster = 44
        canal = 45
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


    End Enum

    ''' <summary>
    ''' Values rise from the root down to the last level. Comparisons such as &lt; Ultimo_Nivel
    ''' depend on this order, so a level added between two others needs renumbering rather than a
    ''' value appended at the end.
    ''' </summary>
    Public Enum eNivelTipoLocalizacion As Integer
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

    End Enum

    ''' <summary>
    ''' Values form two ranges: 1 to 3, and 5000 to 5036, with 5019 and 5029 unused. One member of
    ''' the second group sits outside that range.
    ''' </summary>
    Public Enum ePlantilla As Integer

        Documento_Venta = 1
        Comprobante_Retencion = 2
        Cheque = 3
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

        FacturaElectronica = 5030
        NotaElectronica = 5031
        TicketElectronico = 5032
        MayoristaPorCobrarCliente = 5033
        MayoristaPorCobrarVendedor = 5034

        Rotulo = 5035

        CheckListTransferencia = 5036

    End Enum

    ''' <summary>
    ''' This enum is backed by Byte, so members must fit in 0 to 255. Converting a larger Integer
    ''' with CByte throws OverflowException. Ambos is 0, which is also the default of an unassigned
    ''' field of this type, so an unset value reads as Ambos.
    ''' </summary>
    Public Enum eACuentaSaldo As Byte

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

    End Enum

    ''' <summary>
    ''' Values increase from APTO_DESTACADO (1) to INHABILITADO (5). A numeric comparison such as
    ''' &gt;= NO_APTO therefore selects exactly the last two members, and inserting a rating between
    ''' existing ones would shift that meaning. There is no 0 member, so an unset value is not a
    ''' rating.
    ''' </summary>
    Public Enum eCalificacionPersona As Integer
        APTO_DESTACADO = 1
        APTO_NORMAL = 2
        APTO_OBSERVADO = 3
        NO_APTO = 4
        INHABILITADO = 5
    End Enum
End Module
