' Holds process-wide shared state and builds database connection strings for the rest of the
' program. Each Conexion function picks its string from the CredencialSistema value, and some also
' from the "local" app setting, the "ServidorMQ" app setting or an INI file. A function returns
' Nothing for any credential its Select Case does not cover, so callers must allow for a missing
' string. ConexionMQ also sets PrefijoColas as a side effect, so it must run before any code reads
' that prefix. The remaining fields are shared tables, lists and flags that other modules fill in
' and read.
Imports System.Configuration
Partial Public Module General
    '************************************CLASES**********************************************************************
    Public TB_Acceso As DataTable
    Public TBProyectos As DataTable
    Public TB_Estados As DataTable
    '*****************INICIALIZAR CREDENCIAL ********************
    '***********************************************************
    Public Conexion_Evlalin As String = "Pooling = false; Data Source=10.20.1.6,2433;Initial Catalog=torberio_velnonor;User Id=sa;Password=<password>;"
    ''' <summary>
    ''' These are fixed fields, unlike the functions below. Their values do not change with
    ''' CredencialSistema.
    ''' </summary>
    Public Conexion_Test As String = "Pooling = false; Data Source=172.16.1.100,2433;Initial Catalog=torberio_velnonor;User Id=sa;Password=<password>;"

    Public Conexion_Capacitacion As String = "Pooling = false; Data Source=172.16.3.199;Initial Catalog=capacitacion;User Id=sa;Password=<password>;"
    ''' <summary>
    ''' RutaIni is only read by ConexionMQSQLlOCAL, which passes it to mINI.IniGet.
    ''' </summary>
    Public RutaIni As String = "C:\Torberio-Data\Conx.ini"
    Dim mINI As New cIniArray

    Public Conexion_Contabilidad As String = "Pooling = false; Data Source=172.16.1.41;Initial Catalog=contabilidad;User Id=sa;Password=<password>;"

    ''' <summary>
    ''' CredencialSistema should be set before any of these functions run. Its default value selects
    ''' whichever Case matches the enum's zero member.
    ''' </summary>
    Public Function ConexionBI() As String
        ' The app setting is text that is implicitly converted to Boolean, so it must hold a
        ' convertible value such as "True" or "False". With "True", the first Select Case block is
        ' used.
        If ConfigurationManager.AppSettings("local") Then

            Select Case CredencialSistema
                Case eCredencial.Grupo_Velnonor
                    Return "Data Source=172.16.1.3;Initial Catalog=torberio_velnonor_reporting;User Id=sa;Password=<password>;"
                Case eCredencial.Test
                    Return "Data Source=172.16.1.100,2433;Initial Catalog=torberio_velnonor_reporting;User Id=sa;Password=<password>; "
            End Select
        Else

            ' Only Grupo_Velnonor has a remote reporting server, so Test gets Nothing when "local"
            ' is off.
            Select Case CredencialSistema
                Case eCredencial.Grupo_Velnonor
                    Return "Data Source=dbserver.example;Initial Catalog=torberio_velnonor_reporting;User Id=sa;Password=<password>;"
            End Select
        End If
    End Function

    Public Function ConexionFacturaElectronica() As String

        ' ToString on an enum gives the member name, such as "Test". That name is used for the
        ' prefix test in the Case Else branches.
        Dim SQLServerNombre As String = CredencialSistema.ToString
        If ConfigurationManager.AppSettings("local") Then
            Select Case CredencialSistema
                ' Grupo_Velnonor is matched exactly here, so the prefix test in Case Else only
                ' catches other members whose names begin with it. For example, a name such as
                ' Grupo_VelnonorX would match, while Evlalin has already been handled.
                Case eCredencial.Evlalin, eCredencial.Grupo_Velnonor
                    Return "Data Source=172.16.1.3;Initial Catalog=torberio_cpe;User Id=cpe;Password=<password>;"
                Case eCredencial.Test
                    Return "Data Source=172.16.1.100,2433;Initial Catalog=torberio_cpe;User Id=sa;Password=<password>; "
                Case Else
                    ' InStr is 1-based and returns 0 when the text is absent, so = 1 matches any
                    ' credential whose enum name starts with Grupo_Velnonor.
                    If InStr(SQLServerNombre, "Grupo_Velnonor") = 1 Then
                        Return "Data Source=172.16.1.3;Initial Catalog=torberio_cpe;User Id=cpe;Password=<password>;"
                    End If
            End Select

        Else
            ' Test has no explicit Case on this path. It falls to Case Else, fails the prefix test
            ' and returns Nothing.
            Select Case CredencialSistema
                Case eCredencial.Evlalin, eCredencial.Grupo_Velnonor
                    Return "Data Source=dbserver.example;Initial Catalog=torberio_cpe;User Id=cpe;Password=<password>;"
                Case Else
                    ' Even on the non-local path, credentials whose names start with
                    ' Grupo_Velnonor get the LAN address, not the remote host.
                    If InStr(SQLServerNombre, "Grupo_Velnonor") = 1 Then
                        Return "Data Source=172.16.1.3;Initial Catalog=torberio_cpe;User Id=cpe;Password=<password>;"
                    End If
            End Select
        End If

    End Function
    ''' <summary>
    ''' Switches on CredencialSistema and also assigns PrefijoColas. The If operator takes the
    ''' ServidorMQ app setting when the key exists and otherwise uses the built-in host. A key that
    ''' exists but is empty still wins, which leaves an empty Data Source.
    ''' </summary>
    Public Function ConexionMQ() As String
        Select Case CredencialSistema
            Case eCredencial.Test

                ' Test queues get the "_dev" suffix. Every other credential sets an empty prefix
                ' so that a value left over from an earlier call does not persist.
                PrefijoColas = "_dev"
                Return "Data Source=" & If(ConfigurationManager.AppSettings("ServidorMQ"), "172.16.1.100,2433") & ";Initial Catalog=torberio_queue;User Id=sa;Password=<password> "
            Case Else

                PrefijoColas = ""
                Return "Data Source=" & If(ConfigurationManager.AppSettings("ServidorMQ"), "172.16.1.3") & ";Initial Catalog=torberio_queue;User Id=sa;Password=<password>"

        End Select
    End Function
    ''' <summary>
    ''' Chooses a local SQL Server Compact file. Test uses its own file, so development data is kept
    ''' apart from the regular one.
    ''' </summary>
    Public Function ConexionMQSQLCompact() As String
        Select Case CredencialSistema
            Case eCredencial.Test
                Return "Data Source=C:\Torberio-Data\SQLCompact_Torberio_DEV.sdf;Password=<password>;"
            Case Else
                Return "Data Source=C:\Torberio-Data\SQLCompact_Torberio.sdf;Password=<password>;"
        End Select
    End Function
    ''' <summary>
    ''' Test always gets a fixed server and the main catalog. The other credentials take their
    ''' server from the SERVER_LOCAL key, read through mINI.IniGet with an empty default.
    ''' </summary>
    Public Function ConexionMQSQLlOCAL() As String
        Select Case CredencialSistema
            Case eCredencial.Test
                Return "Data Source=172.16.1.3;Initial Catalog=torberio_velnonor;User Id=sa;Password=<password>;"
            Case Else
                ' When the INI server equals the same address used elsewhere in this module, the
                ' "_local" catalog is used. Any other value keeps the main catalog. If the key is
                ' missing, the empty default yields an empty Data Source.
                If mINI.IniGet(RutaIni, "Configuracion", "SERVER_LOCAL", "") = "172.16.1.3" Then
                    Return "Data Source=" & mINI.IniGet(RutaIni, "Configuracion", "SERVER_LOCAL", "") & ";Initial Catalog=torberio_velnonor_local;User Id=sa;Password=<password>;"
                Else
                    Return "Data Source=" & mINI.IniGet(RutaIni, "Configuracion", "SERVER_LOCAL", "") & ";Initial Catalog=torberio_velnonor;User Id=sa;Password=<password>;"
                End If
        End Select
    End Function
    ''' <summary>
    ''' These lists are created once when the module loads and are shared by every caller, so
    ''' entries stay in them until some code removes them.
    ''' </summary>
    Public ListaDetMQ As New List(Of RabbitMQ_BE.DetalleColaBE)
    Public ListaDetMQLog As New List(Of RabbitMQ_BE.DetalleColaBE)
    Public ListaPrecioMQ As New List(Of RabbitMQ_BE.DetalleColaListaPrecioBE)
    Public Conexion_RabbitMQ As Boolean
    Public Session_RabbitMQ As Date
    Public Activar_Session_RabbitMQ As String
    Public BETemporal As Kardex_BE
    Public ListaDetMQ_Valor As Boolean
    Public ListaDetMQ_Pedido As Pedidos_BE
    Public ListaDetMQ_Pedido_Aprobar As Pedidos_BE
    Public ListaDetMQ_Pedido_Anular As Pedidos_BE
    Public ListaDetMQ_Pedido_Desaprobar As Pedidos_BE
    Public ListaDetMQ_Pedido_Eliminar As Pedidos_BE
    ''' <summary>
    ''' PrefijoColas stays Nothing until ConexionMQ runs. After that it holds "_dev" for Test and an
    ''' empty string for every other credential.
    ''' </summary>
    Public PrefijoColas As String
    'Nuevas Colas RabbitMQ
    Public MQ_EstadoBarridoColasLocales As Boolean

    'Variables de Promociones

    Public PromocionesActivas_promTable As DataTable
    ''' <summary>
    ''' The active-promotion tables form one set of thirteen. The Onomastico and CantidadTickes sets
    ''' below use the same thirteen suffixes, so a change to one set's shape likely needs the same
    ''' change in the other two.
    ''' </summary>
    Public PromocionesActivas_promParamTable As DataTable
    Public PromocionesActivas_promParamCaractTable As DataTable
    Public PromocionesActivas_promCategLineaTable As DataTable
    Public PromocionesActivas_promCategLineaTable2 As DataTable
    Public PromocionesActivas_promMarcaTable As DataTable
    Public PromocionesActivas_promProdTable As DataTable
    Public PromocionesActivas_promProdTable2 As DataTable
    Public PromocionesActivas_promConvenioTable As DataTable
    Public PromocionesActivas_promDNITable As DataTable
    Public PromocionesActivas_promGlobalCantidadTicket As DataTable
    Public PromocionesActivas_promComboTable As DataTable
    Public PromocionesActivas_promManualesTable As DataTable

    'variables de Promociones Onomástico

    Public PromocionesOnomastico_promTable As DataTable
    ''' <summary>
    ''' This set has the same table suffixes as the PromocionesActivas set above.
    ''' </summary>
    Public PromocionesOnomastico_promParamTable As DataTable
    Public PromocionesOnomastico_promParamCaractTable As DataTable
    Public PromocionesOnomastico_promCategLineaTable As DataTable
    Public PromocionesOnomastico_promCategLineaTable2 As DataTable
    Public PromocionesOnomastico_promMarcaTable As DataTable
    Public PromocionesOnomastico_promProdTable As DataTable
    Public PromocionesOnomastico_promProdTable2 As DataTable
    Public PromocionesOnomastico_promConvenioTable As DataTable
    Public PromocionesOnomastico_promDNITable As DataTable
    Public PromocionesOnomastico_promGlobalCantidadTicket As DataTable
    Public PromocionesOnomastico_promComboTable As DataTable
    Public PromocionesOnomastico_promManualesTable As DataTable

    'variables de Promociones por Cantidad de Tickets

    Public CantidadTickes_promTable As DataTable
    ''' <summary>
    ''' This set uses the same thirteen suffixes again, under the CantidadTickes prefix.
    ''' </summary>
    Public CantidadTickes_promParamTable As DataTable
    Public CantidadTickes_promParamCaractTable As DataTable
    Public CantidadTickes_promCategLineaTable As DataTable
    Public CantidadTickes_promCategLineaTable2 As DataTable
    Public CantidadTickes_promMarcaTable As DataTable
    Public CantidadTickes_promProdTable As DataTable
    Public CantidadTickes_promProdTable2 As DataTable
    Public CantidadTickes_promConvenioTable As DataTable
    Public CantidadTickes_promDNITable As DataTable
    Public CantidadTickes_promGlobalCantidadTicket As DataTable
    Public CantidadTickes_promComboTable As DataTable
    Public CantidadTickes_promManualesTable As DataTable

    'variables de encuestas
    Public Enc_IdEncuesta As Integer
    ''' <summary>
    ''' These survey fields are plain shared values. Any caller can overwrite them, so they hold
    ''' whatever was assigned last.
    ''' </summary>
    Public Enc_IdPregunta As Integer
    Public Enc_IdPe As Integer
    Public Enc_Respuesta As String

    'Credencial para el login,migrado 
    Public CredencialSistema As eCredencial


End Module
