' Tests three shared helpers through their public entry points: General.Conexion, which picks a
' connection string by CredencialSistema and records the branch in appSettings; cIniArray.IniGet,
' which looks up a key within one INI section; and Definiciones.Numeros_Letras, which spells an
' amount in words. Only the Conexion test reads or writes appSettings, and it sets every key it
' depends on before calling.
Imports System.Configuration
Imports System.IO
Imports TelviZo.BusinessEntities

Public Class EntitiesTests

    ' General.Conexion writes idsucursal into appSettings, which Mono hands out read-only.
    Shared Sub New()
        AjustesEscribibles.Instalar()
    End Sub

    ' With "local" False, Conexion picks its string from the second table and writes idsucursal.
    <Theory>
    <InlineData(174, "1", "3", "Initial Catalog=soluflex_faro;")>
    <InlineData(149, "4", "27", "pooling = false;")>
    <InlineData(323, "1", "1", "Data Source=127.0.0.1;Initial Catalog=mb_demo;")>
    Public Sub Conexion_EscribeSucursalSegunCredencial(credencial As Integer, idempresa As String, sucursal As String, parte As String)
        ' local, idempresa and idsucursal are set on every case. idsucursal is reset to "0" so
        ' that the last assertion can only pass if Conexion wrote the branch itself, not an
        ' earlier case.
        ConfigurationManager.AppSettings.Set("local", "False")
        ConfigurationManager.AppSettings.Set("idempresa", idempresa)
        ConfigurationManager.AppSettings.Set("idsucursal", "0")
        General.CredencialSistema = credencial
        Assert.Contains(parte, General.Conexion())
        Assert.Equal(sucursal, ConfigurationManager.AppSettings("idsucursal"))
    End Sub

    <Fact>
    Public Sub IniGet_LeeClaveDeSuSeccionODevuelvePredeterminado()
        Dim archivo = Path.GetTempFileName()
        File.WriteAllText(archivo, "[Otra]" & vbCrLf & "SERVER_LOCAL=10.0.0.9" & vbCrLf & "[Configuracion]" & vbCrLf & "; comentario" & vbCrLf & " server_local = 127.0.0.1 " & vbCrLf)
        Dim ini As New cIniArray
        Assert.Equal("127.0.0.1", ini.IniGet(archivo, "Configuracion", "SERVER_LOCAL", ""))
        Assert.Equal("nada", ini.IniGet(archivo, "Configuracion", "PUERTO", "nada"))
        File.Delete(archivo)
    End Sub

    <Theory>
    <InlineData("1250.50", "MIL DOSCIENTOS CINCUENTA CON 50/100")>
    <InlineData("21100.05", "VEINTIUN MIL CIEN CON 05/100")>
    <InlineData("1000000.99", "UN MILLON CON 99/100")>
    Public Sub Numeros_Letras_ImporteConCentimos(importe As String, letras As String)
        ' The integer part is spelled in capitals and the cents follow as two digits over 100. For
        ' example, 21100.05 gives VEINTIUN MIL CIEN CON 05/100.
        Assert.Equal(letras, Definiciones.Numeros_Letras(importe))
    End Sub

End Class
