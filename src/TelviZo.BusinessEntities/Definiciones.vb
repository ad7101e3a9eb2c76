''' <summary>
''' Enumerados y funciones de uso comun. Es un Module: sus enumerados se leen tambien sin el prefijo
''' Definiciones desde los archivos que importan TelviZo.BusinessEntities.
''' </summary>
Public Module Definiciones

    ''' <summary>
    ''' Accion sobre un programa que UsuarioBL.EsAccesible consulta. Valores fijos: un miembro nuevo
    ''' toma el siguiente numero libre.
    ''' </summary>
    Public Enum eTipoAcceso As Integer
        Exportar = 1
        Auditoria = 2
        Editar = 3
        Nuevo = 4
        Modificar = 5
        Eliminar = 6
        Imprimir = 7
        Anular = 8
        Agregar = 9
        Actualizar = 10
        Insertar = 11
        Crear = 12
        Edicion = 13
        Modificacion = 14
        Exportacion = 15
        VerAuditoria = 16
        Aprobar = 17
        Grabar = 18
        Ver = 19
        Clonar = 20
        Consulta = 21
        Delete = 22
        Auditar = 23
        Consultar = 24
        Edit = 25
        Extornar = 26
        Rechazar = 27
        Add = 28
        Adicionar = 29
        Atender = 30
        Borrar = 31
        Cerrar = 32
        ESCRITURA = 33
        Export = 34
        NewFase = 35
        NewProd = 36
        Recepcionar = 37
        Recuperar = 38
        RowData = 39
        VER_ASIENTO = 40
        VerAsientos = 41
        VerOC = 42
        Activar = 43
        Actualiza = 44
        Actualizacion = 45
        AlmacenListaPrecio = 46
        Annul = 47
        CambiarCuentaPartidaConcepto = 48
        CambiarPeriodo = 49
        Clonación = 50
        ConsultarAuditoria = 51
        Contabilizar = 52
        Elimina = 53
        Excel = 54
        Exportar_Datos = 55
        FormatoImpresion = 56
        Grabar_Actualizar = 57
        Importar = 58
        Impresion = 59
        Insercion = 60
        Mantenimiento = 61
        No_Accesible = 62
        Nuevo_Registro = 63
        Print = 64
        Procesar = 65
        ReEnviar = 66
        Registrar = 67
        RetornarAtendido = 68
        Seleccion = 69
        SpyDoc = 70
        Visualizar = 72
        Write = 73
        aprobarsolicitud = 74
        AcceDev1 = 75
        Acceso = 76
        Acceso_Especial_1 = 77
        Acceso_Informacion_Auditoria = 78
        Aceptar = 79
        AddNew = 80
        Adicion = 81
        Administrador = 82
        AgregarNuevo = 83
        Anadir = 84
        Anula = 85
        AnularFinalizados = 86
        AnularOrden = 87
        AprobacionMultiple = 88
        Auditorias = 89
        BandejaPrimeraMirada = 90
        CambiarDetalle = 91
        Cambiar_Detalles = 92
        Cancelacion = 93
        CerrarOrdenesCompra = 94
        Cliente = 95
        Cliente_POS = 96
        Complementarios = 97
        CopiarRegistro = 98
        Costeo = 99
        Creacion = 100
        Create = 101
        CtrlCaptura = 102
        Documento = 103
        EdicionRapidaOC = 104
        Edita = 105
        Editar_Registros = 106
        EditorMaster = 107
        Ejecutar = 108
        Enviar = 109
        EnvioAprobacionMultiple = 110
        Escribir = 111
        Especial1 = 112
        Especificaciones = 113
        Exporta = 114
        Exportacion_Datos = 115
        ExportarExcel = 116
        FacturaReposicion = 117
        Graba = 118
        Grabacion = 119
        Grabar_Nuevo = 120
        Grabar_Update = 121
        Habilitar = 122
        Imprime = 123
        Ingresar = 124
        Inserta = 125
        Intranet = 126
        Lectura = 127
        LecturaEscritura = 128
        Leer = 129
        Modifica = 130
        Mostrar = 131
        Navegacion = 132
        OC_Cambiar_Porcentaje_Avance = 134
        Otro_POS = 135
        PendienteEntrega = 136
        PorAtender = 137
        PorcertanjeAvance = 138
        Recalcular = 140
        Recibir = 141
        Registra = 142
        Reporte = 143
        Reportes = 144
        RetornarPendienteEntrega = 145
        RutaAprobacion = 146
        RutasAprobacion = 147
        TODOS = 148
        Update = 149
        Vendedor = 150
        Vendedor_POS = 151
        VerDetallesLog = 152
        Visualizacion = 153
        archivo = 154
        otros = 155
    End Enum

    ''' <summary>
    ''' Criterio con el que las listas de productos, personas y documentos filtran lo escrito.
    ''' </summary>
    Public Enum eTipoBusqueda As Integer
        Codigo = 1
        Descripcion = 2
        Todos = 3
        CodigoBarra = 4
        Todo = 5
        Contiene = 6
        Ninguno = 7
        igualcodigo = 8
        CodigoCompra = 9
        Cualquier_palabra = 10
        Nada = 11
        Codigo_Anterior = 12
        Nombre = 13
        LikeCodigoNombre = 14
        LikeNombre = 15
        LikeCodigoBarra = 16
        Cod_Rapido = 17
        eCodigoProducto = 18
        eDesProducto = 19
        eFecha = 20
        eCodigoBarra = 21
        None = 22
        PorCodigo = 23
        PorDescripcion = 24
        PorCodigodeBarras = 25
        Presentacion_Venta = 26
        codigo_alterno = 27
        DocFiscal = 28
        TipoBusquedaT = 29
        descripcionlarga = 30
        Numero_Documento = 31
        Descripcion_Compra = 32
    End Enum

    ''' <summary>
    ''' Tipo de plantilla XML de consulta (IDTipo de las plantillas guardadas por pantalla).
    ''' </summary>
    Public Enum eTipoConsulta As Integer
        DistribucionComercial = 1
        PlantillasDashBoard = 2
        w_pivot_logistico = 3
        DMMovimientos = 4
        PlantillasERP = 5
        PivotGridControlAnalisisMayorista = 6
        ControlAbastecimientos = 7
        Encuesta = 8
        Pivot = 9
        AnalisisStock = 10
        vista_interactiva = 11
        ANALISIS_VENTAS = 12
        ByTipoPlantilla = 13
        TraerOriginal = 14
        CNS_ProyDeposito = 15
        cDocVenta = 16
    End Enum

    ''' <summary>
    ''' Meses del anio con su numero: CType(Now.Month, eMeses) da el mes en curso.
    ''' </summary>
    Public Enum eMeses As Integer
        Enero = 1
        Febrero = 2
        Marzo = 3
        Abril = 4
        Mayo = 5
        Junio = 6
        Julio = 7
        Agosto = 8
        Septiembre = 9
        Octubre = 10
        Noviembre = 11
        Diciembre = 12
    End Enum

    ''' <summary>
    ''' Modo de impresion de un documento (Modo_impresion). NONE = 0 es el valor sin asignar.
    ''' </summary>
    Public Enum eModoImpresion As Integer
        Normal = 1
        Detallado = 2
        CódigoCodebar = 3
        Libre = 4
        NONE = 0
        Pre_Impreso = 6
        Tributario = 7
        menor = 8
        Una_Cara = 9
        ModoA4 = 10
    End Enum

    ''' <summary>
    ''' Destino de una compra, que decide la cuenta contable del producto.
    ''' </summary>
    Public Enum eTipoCompra As Integer
        ProductoParaVenta = 1
        ConsumoServicio = 2
        CompraDeInsumoMaterial = 3
        Activo = 4
        Gasto = 5
        Costo = 6
    End Enum

    ''' <summary>
    ''' Tipo de nota de credito: el valor de cada opcion del grupo rgTipoNotaCredito (4 = igual padre).
    ''' </summary>
    Public Enum eTipoNotaCredito As Integer
        CAMBIO = 1
        DEVOLUCION = 2
        ACREDITACION = 3
        CAMBIO_CODIGO_PADRE = 4
    End Enum

    ''' <summary>
    ''' Pantalla desde la que se abre un parte de almacen.
    ''' </summary>
    Public Enum eOrigenFormulario As Integer
        MovInternos = 1
        MovAlmacen = 2
        OrdenProduccion = 3
    End Enum

    ''' <summary>
    ''' Formato de hoja que valida la importacion desde Excel.
    ''' </summary>
    Public Enum eImportar_Excel As Integer
        Simple = 1
        Tortevex = 2
        Toma_Inventario = 3
    End Enum

    ''' <summary>
    ''' Modulo con el que se abre el mantenimiento de auditores.
    ''' </summary>
    Public Enum enumModulos As Integer
        enuAuditores = 1
        enuSistemas_Criticos = 2
    End Enum

    ''' <summary>
    ''' Estado de un registro.
    ''' </summary>
    Public Enum eEstado As Integer
        Activo = 1
    End Enum

    ''' <summary>
    ''' Tipo de producto por el que se filtra la lista de precios.
    ''' </summary>
    Public Enum eTipoProducto As Integer
        Suministros = 1
    End Enum

    ''' <summary>
    ''' Almacen por el que se filtra el stock.
    ''' </summary>
    Public Enum eAlmacen As Integer
        AlmPrincipal = 1
    End Enum

    ''' <summary>
    ''' Tipo de persona que se graba con Persona_BL. Los documentos usan 1 cliente, 2 proveedor y 3
    ''' trabajador; el tercero es el 5 de la tabla tipo_persona, el que lista Man_Tercero.
    ''' </summary>
    Public Enum TipoPersona As Integer
        Tercero = 5
    End Enum

    ''' <summary>
    ''' Tipo de persona de un documento de venta (Tipo_Persona: 1 es cliente).
    ''' </summary>
    Public Enum TipoPersona_BE As Integer
        Cliente = 1
    End Enum

    ''' <summary>
    ''' Tipo de sucursal (appSetting idtipo_sucursal), que decide el canal de venta. Los numeros son
    ''' los que FacturarPedidos compara con idtipo_sucursal (9 administracion, canal 9).
    ''' </summary>
    Public Enum TipoSucursal_BE As Integer
        ChefExpress = 1
        CrediExpress = 2
        SalchiExpress = 3
        DigitalStore = 4
        Administracion = 9
        ChefDelivery = 10
    End Enum

    ''' <summary>
    ''' Credenciales que se comparan con CredencialSistema; sus numeros no coinciden con ningun
    ''' miembro de eCredencial.
    ''' </summary>
    Public Enum TipoCredencial As Integer
        DORVINOR = 753
        JALDELIN = 754
    End Enum

    ''' <summary>
    ''' Tipo de transferencia de un requerimiento (IdTipo_Transferencia).
    ''' </summary>
    Public Enum TipoTrasferencia As Integer
        Local = 17
        Venta = 2
    End Enum

    ''' <summary>
    ''' Sentido de un parte directo de kardex.
    ''' </summary>
    Public Enum TipoKardexDirecta As Integer
        Entrada = 1
    End Enum

    ''' <summary>
    ''' Tipo de costeo de un parte de kardex.
    ''' </summary>
    Public Enum CodigoTipoCosteo As Integer
        PorImportacion = 1
    End Enum

    ''' <summary>
    ''' Plantilla de guias de traslado; su valor es el de ePlantilla.Guia_Remision.
    ''' </summary>
    Public Enum eGuiaTraslados As Integer
        ListadoGuiaRemision = ePlantilla.Guia_Remision
    End Enum

    ''' <summary>
    ''' Campo por el que Busqueda_BE busca.
    ''' </summary>
    Public Enum eBusqueda As Integer
        Codigo = 1
        Descripcion = 2
    End Enum

    ''' <summary>
    ''' Centra Texto en una linea de Ancho caracteres, rellenando con espacios a ambos lados. Un
    ''' texto igual o mas largo que Ancho se devuelve sin cambios.
    ''' </summary>
    Public Function Centrar_Impresion(ByVal Texto As String, ByVal Ancho As Integer) As String
        If Texto Is Nothing Then Texto = ""
        If Texto.Length >= Ancho Then Return Texto
        Dim izquierda As Integer = (Ancho - Texto.Length) \ 2
        Return (Space(izquierda) & Texto).PadRight(Ancho)
    End Function

    ''' <summary>
    ''' Nombre del equipo donde corre el programa; se graba como maquina de creacion o modificacion.
    ''' </summary>
    Public Function Maquina() As String
        Return Environment.MachineName
    End Function

    ''' <summary>
    ''' Fecha y hora como texto yyyyMMdd HH:mm:ss; los 8 primeros caracteres son la fecha que las
    ''' consultas comparan.
    ''' </summary>
    Public Function MiFecha(ByVal Fecha As Date) As String
        Return Fecha.ToString("yyyyMMdd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Fecha como texto dd/MM/yyyy.
    ''' </summary>
    Public Function MiFechaDDMMYYY(ByVal Fecha As Date) As String
        Return Fecha.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Fecha y hora como texto dd/MM/yyyy HH:mm:ss.
    ''' </summary>
    Public Function MiFechaDDMMYYYYHora(ByVal Fecha As Date) As String
        Return Fecha.ToString("dd/MM/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Cifra una clave para guardarla: cada caracter se desplaza segun su posicion (1 a 4) y el
    ''' resultado se invierte. ClaveMostrar deshace el cambio. Nothing da "".
    ''' </summary>
    Public Function ClaveCrear(ByVal Clave As String) As String
        If Clave Is Nothing Then Return ""
        Dim c() As Char = Clave.ToCharArray()
        For i As Integer = 0 To c.Length - 1
            c(i) = ChrW(AscW(c(i)) + (i Mod 4) + 1)
        Next
        Array.Reverse(c)
        Return New String(c)
    End Function

    ''' <summary>
    ''' Devuelve el texto original de una clave guardada con ClaveCrear. Nothing da "".
    ''' </summary>
    Public Function ClaveMostrar(ByVal Clave As String) As String
        If Clave Is Nothing Then Return ""
        Dim c() As Char = Clave.ToCharArray()
        Array.Reverse(c)
        For i As Integer = 0 To c.Length - 1
            c(i) = ChrW(AscW(c(i)) - (i Mod 4) - 1)
        Next
        Return New String(c)
    End Function

    ''' <summary>
    ''' Importe en letras con los centimos en fraccion: "1250.5" da "MIL DOSCIENTOS CINCUENTA CON
    ''' 50/100". El importe llega como numero o como texto con punto decimal y sin separador de miles; el
    ''' llamador
    ''' agrega el nombre de la moneda.
    ''' </summary>
    Public Function Numeros_Letras(ByVal Importe As Object) As String
        Dim valor As Decimal
        If TypeOf Importe Is String Then
            valor = Decimal.Parse(Importe, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture)
        Else
            valor = CDec(Importe)
        End If
        valor = Math.Round(Math.Abs(valor), 2)
        Dim entero As Long = CLng(Math.Truncate(valor))
        Dim centimos As Integer = CInt((valor - entero) * 100)
        Return Entero_Letras(entero) & " CON " & centimos.ToString("00") & "/100"
    End Function

    Private Function Entero_Letras(ByVal n As Long) As String
        Dim unidades() As String = {"CERO", "UNO", "DOS", "TRES", "CUATRO", "CINCO", "SEIS", "SIETE", "OCHO", "NUEVE", "DIEZ",
            "ONCE", "DOCE", "TRECE", "CATORCE", "QUINCE", "DIECISEIS", "DIECISIETE", "DIECIOCHO", "DIECINUEVE", "VEINTE",
            "VEINTIUNO", "VEINTIDOS", "VEINTITRES", "VEINTICUATRO", "VEINTICINCO", "VEINTISEIS", "VEINTISIETE", "VEINTIOCHO", "VEINTINUEVE"}
        Dim decenas() As String = {"", "", "", "TREINTA", "CUARENTA", "CINCUENTA", "SESENTA", "SETENTA", "OCHENTA", "NOVENTA"}
        Dim centenas() As String = {"", "CIENTO", "DOSCIENTOS", "TRESCIENTOS", "CUATROCIENTOS", "QUINIENTOS", "SEISCIENTOS", "SETECIENTOS", "OCHOCIENTOS", "NOVECIENTOS"}
        If n < 30 Then Return unidades(n)
        If n < 100 Then Return decenas(n \ 10) & IIf(n Mod 10 = 0, "", " Y " & unidades(n Mod 10))
        If n = 100 Then Return "CIEN"
        If n < 1000 Then Return centenas(n \ 100) & IIf(n Mod 100 = 0, "", " " & Entero_Letras(n Mod 100))
        If n < 1000000 Then
            Dim miles As Long = n \ 1000
            Return IIf(miles = 1, "MIL", Entero_Letras(miles).Replace("UNO", "UN") & " MIL") & IIf(n Mod 1000 = 0, "", " " & Entero_Letras(n Mod 1000))
        End If
        Dim millones As Long = n \ 1000000
        Return IIf(millones = 1, "UN MILLON", Entero_Letras(millones).Replace("UNO", "UN") & " MILLONES") & IIf(n Mod 1000000 = 0, "", " " & Entero_Letras(n Mod 1000000))
    End Function

End Module
