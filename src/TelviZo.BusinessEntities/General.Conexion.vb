' Maps the running credential (CredencialSistema) to a database connection string and, as a side
' effect, to a branch number stored in the idsucursal app setting. Conexion first runs ConexionMQ
' and ConexionMQSQLCompact, then picks one of two large Select Case tables from the "local"
' setting. Most entries write a fixed branch and return one shared literal. A few read idempresa
' to choose the branch, and some of those take their string from other members of General. The two
' tables repeat most entries with the same branch values and differ in the server and in a handful
' of entries, so they are kept in step only by editing both.
Partial Public Module General

    ''' <summary>
    ''' Picks the connection string for the current CredencialSistema and, as a side effect, writes
    ''' the matching branch into the idsucursal app setting. Callers get only the string back, so
    ''' code that needs the branch must read idsucursal after this call returns, never before. Every
    ''' path assigns Conexion, so the function never falls through without a value.
    ''' </summary>
    Function Conexion() As String
        ' ConexionMQ and ConexionMQSQLCompact run on every call, before the local flag or the
        ' credential is read. Moving them below the Select Case would run them only after
        ' idsucursal has been overwritten. Any value they return is not used here.
        ConexionMQ()
        ' There is no error handling in this function, so an exception from either call ends
        ' Conexion before the "local" flag is read and before idsucursal is touched.
        ConexionMQSQLCompact()

        ' The "local" setting must be text that CBool can convert: "True", "False" or a number
        ' such as "1" (True) or "0" (False). Other text makes CBool throw before any branch is
        ' chosen. True selects the local-network table below; False selects the second table,
        ' whose entries, defaults and unknown-credential handling differ.
        If CBool(System.Configuration.ConfigurationManager.AppSettings.Item("local")) = True Then
            ' Select Case stops at the first matching Case, so the order of the Case lines does
            ' not change the result as long as each credential appears once. A second Case with
            ' the same number would never be reached. The branch cannot be worked out from the
            ' credential and has to be read from this table, for example 174 gives 3 but 204 gives
            ' 217.
            Select Case CredencialSistema
                ' Credential 400 appears only in this local-network table. With "local" set to
                ' False it falls to the Case Else there, which stores branch 1 and a different
                ' catalog instead of 278.
                Case eCredencial.NorriTia_Ecommerce
                    ' AppSettings.Set takes a string, so the integer is stored as its text. 278
                    ' becomes "278", and readers of idsucursal receive text, not a number.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 278)
                    ' Every fixed-branch credential in this table returns this same string. Only
                    ' credential 149 returns a variant with pooling turned off, and only 2 and 323
                    ' to 325 take their connection from other members.
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Credential 149 is the only entry in this table that picks its branch from
                ' idempresa and also returns a fixed string. The other idempresa-dependent entries
                ' are 2 and 323 to 325 near the end.
                Case eCredencial.NorriTia
                    ' With Option Strict Off, comparing the setting text to 3 converts the text to
                    ' a number, so "03" also matches. Text that is not numeric makes the
                    ' comparison throw. Each ElseIf reads idempresa again instead of reusing one
                    ' value.
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        ' idempresa 3 maps to 23 in this ladder and in the ladders near the end of
                        ' this table, except the ladder returning Conexion_Test, which maps 3 to
                        ' 173.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 23)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        ' idempresa 4 gives 27 in every idempresa ladder of this table, so for
                        ' that company all of these credentials end with the same branch.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
                        ' idempresa 5 gives 48 in every ladder of both tables. No fixed Case
                        ' writes 48, so a stored 48 always comes from one of these ladders.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 48)
                    Else
                        ' This Else always runs when idempresa is not 3, 4 or 5, and that includes
                        ' idempresa 2. Locally, 149 with idempresa 2 therefore gets branch 1,
                        ' while the other table gives 77 for the same pair.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    End If
                    ' Pooling=false means each open makes a new physical connection and each close
                    ' drops it, unlike the other credentials here. ADO.NET keeps a separate pool
                    ' for each distinct connection string text, so this string never shares
                    ' connections with the plain one used by the other credentials.
                    Conexion = "Pooling = false; Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' From here on, each credential sets one fixed branch, with no dependence on
                ' idempresa, and returns the shared local string. A new credential of this kind
                ' needs an entry in both tables to behave the same with "local" on and off.
                Case eCredencial.NorriTia_Mch_Cronos
                    ' No Case in either table writes branch 2. Branch 1 comes only from the
                    ' idempresa ladders and from the two entries at the end of the second table
                    ' that store it outright, so 3 here is the lowest value a fixed local Case
                    ' writes.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 3)
                    ' Assigning to the function's own name sets the return value without leaving
                    ' the function; control still runs on through End Select and End Function, and
                    ' the Case only ends because the next Case keyword starts.
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Select Case reads CredencialSistema once and compares it with each Case in turn;
                ' each fixed Case below writes idsucursal and then the string, so both effects
                ' happen together or not at all.
                Case eCredencial.NorriTia_Mch_Jockey
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    ' Each fixed Case repeats this literal instead of sharing one value. Changing
                    ' the server, catalog or login for the local table means editing every copy,
                    ' and any copy left unchanged keeps pointing at the old place.
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Branches 3 to 9 come from seven consecutive Cases in rising order, one value
                ' each; the second table opens its fixed entries with the same seven values in the
                ' same order.
                Case eCredencial.NorriTia_Mch_Larcomar
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 5)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Platinum
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 6)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Roble
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 7)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 8)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' After 9 the next Case writes 11. No Case in either table writes 10, so a 10
                ' found in idsucursal can only have come from outside this function.
                Case eCredencial.NorriTia_Outlet_Ate
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 9)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Camino_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 11)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Camino_Real
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 12)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 13)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 14)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Branch 15 is never written by either table; after 14 the values continue 16, 17,
                ' 18 and then 20 before 19.
                Case eCredencial.NorriTia_Kevingston_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 16)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 17)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Primavera
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 18)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 196 maps to 20 and 197 maps to 19, so branches do not rise with credentials even
                ' between neighbours. Copy the exact pair when adding or moving an entry.
                Case eCredencial.NorriTia_Mch_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 20)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Plaza_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 19)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' No Case writes 21; after 19 the next value is 22, and 23 is left to the
                ' idempresa-3 results of the ladders.
                Case eCredencial.NorriTia_Mch_Caminos_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 22)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Branches 24 and 25 are never written. 26 is the last value below 43 that a fixed
                ' Case writes: 27 comes only from the idempresa-4 ladders, and 28 to 42 from
                ' nowhere.
                Case eCredencial.NorriTia_Fina_Asia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 26)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 204 and 205 map to 217 and 216, far outside the 3 to 26 range used by the
                ' credentials just before them. Branch numbers here are not bounded by position in
                ' the table.
                Case eCredencial.NorriTia_Fina_Conquistadores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 217)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 216 follows 217 here. 215 is written by no Case, while 218 and 219 come much
                ' later in this table, each in its own Case.
                Case eCredencial.NorriTia_Fina_Polo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 216)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 208 is listed before 207. This is harmless because each value matches only its
                ' own Case.
                Case eCredencial.NorriTia_Kevingston_Mega_Plaza
                    ' 43 and 44 are written by adjacent Cases. 45 to 47 are never written, and 48
                    ' comes only from the idempresa-5 ladders.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 43)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Plaza_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 44)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' The thirteen Cases from here write 192 through 204 without a gap, each value
                ' once. 188 to 191 are never written, and 205 to 213 are scattered further down
                ' instead of continuing this run.
                Case eCredencial.NorriTia_Exit_El_Polo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 192)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Larcomar
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 193)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Caminos_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 194)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Benavides
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 195)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 196)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 197)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Within the 192 to 204 run, each Case writes the value one above the Case before
                ' it, so the order of these Cases alone gives the branch.
                Case eCredencial.NorriTia_Exit_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 198)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 199)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Salaverry
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 200)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 201)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 202)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Chiclayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 203)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 204 ends the unbroken run. 205 and 206 appear much later next to 68 and 69, and
                ' 207 follows 64.
                Case eCredencial.NorriTia_Exit_Asia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 204)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' The table drops from 204 back to 49, so branch values are not sorted; find an
                ' entry by searching for its value, not by its position. 50 is never written.
                Case eCredencial.NorriTia_Mch_Primavera
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 49)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Real_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 56)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 56 is written just before 55, and 57 follows, so the three appear out of order;
                ' each value still belongs to a single Case.
                Case eCredencial.NorriTia_Kevingston_Bellavista
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 55)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_RP_Chiclayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 57)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 58 and 59 are never written; the value jumps from 57 to 60, and 51 follows next.
                Case eCredencial.NorriTia_Phi_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 60)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 51 sits after 60. 50 and 52 to 54 are never written by any Case in either table.
                Case eCredencial.NorriTia_Phi_Aventura_Plaza_Bellavista
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 51)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Aventura_Plaza_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 64)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 207 falls between 64 and 62. The second table keeps the same position, since
                ' both tables list these Cases in the same order.
                Case eCredencial.NorriTia_Exit_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 207)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_La_Rambla
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 62)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 61 and 62 are written in reverse order, and 63 is never written.
                Case eCredencial.NorriTia_Mch_La_Rambla
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 61)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 65 is never written. From here the values 66 to 70 arrive as 68, 69, 67, 66 and
                ' 70, with 205 and 206 placed between 68 and 69.
                Case eCredencial.NorriTia_Milk_Aventura_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 68)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Aventura_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 205)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Plaza_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 206)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Aventura_Plaza_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 69)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plaza_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 67)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Aventura_Plaza_Bellavista
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 66)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Aventura_Plaza_Porongoche
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 70)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 208 comes between 70 and 75, after 205 to 207 have already appeared. 209 to 213
                ' appear later, each still in its own Case.
                Case eCredencial.NorriTia_Exit_Aventura_Plaza_Porongoche
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 208)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 71 to 73 are never written. 75 is written before 74, which appears only after
                ' 117 and 114.
                Case eCredencial.NorriTia_Phi_Aventura_Plaza_Porongoche
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 75)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 117 and 114 jump far ahead of their neighbours. 115 and 116 are written much
                ' later, next to 211 and 113.
                Case eCredencial.NorriTia_Mch_Open_Plaza_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 117)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Open_Plaza_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 114)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Conquistadores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 74)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 76 and 78 to 81 are never written. 77 comes only from the first ladder of the
                ' second table, for idempresa 2.
                Case eCredencial.NorriTia_Tayssir_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 82)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_InOutlet_Faucett
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 83)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 84)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 91 sits between 84 and 85, outside the 85 to 95 run around it; that is why 90 is
                ' followed directly by 92 further down.
                Case eCredencial.NorriTia_Tayssir_Cercado
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 91)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Gamarra14
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 85)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 86)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' The eight Cases from here write 87, 88, 89, 90, 92, 93, 94 and 95 in rising
                ' order. 91 was written earlier, between 84 and 85.
                Case eCredencial.NorriTia_47st_Chacarilla
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 87)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Jockey
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 88)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 89)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 90)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Huallaga
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 92)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 93)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 94)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 95)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 96)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 97 is never written in either table; 96 is followed by 98 and 99.
                Case eCredencial.NorriTia_Milk_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 98)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plateros
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 99)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 218 sits between 99 and 102. 100 and 101 are never written, and the other values
                ' from 216 to 219 are spread across the table.
                Case eCredencial.NorriTia_Fina_Caminos_del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 218)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Conquistadores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 102)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 104 is never written. 105 and 106 follow in order, then 210 and 103 break it.
                Case eCredencial.NorriTia_Outlet_Los_Portales
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 105)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Real_Plaza_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 106)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Cavenecia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 210)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Cavenecia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 103)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 108 is never written. 107 is followed by 219 and 209 before the 109 to 111 group
                ' appears.
                Case eCredencial.NorriTia_47st_Cavenecia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 107)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Jockey
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 219)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Primavera
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 209)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Open_Plaza_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 115)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Outlet_Los_Portales
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 211)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Aventura_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 116)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 113 comes after 116, and 112 is never written in either table.
                Case eCredencial.NorriTia_47st_Aventura_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 113)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 109, 110 and 111 are written by three consecutive Cases in rising order.
                Case eCredencial.NorriTia_Phi_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 109)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 110)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 111)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' The seven Cases from here write 118 through 124 in rising order without a gap.
                Case eCredencial.NorriTia_Milk_Plaza_del_Sol_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 118)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Plaza_del_Sol_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 119)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 120)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Plaza_del_Sol_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 121)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Plaza_del_Sol_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 122)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Real_Plaza_Huancayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 123)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Real_Plaza_Huancayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 124)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 133 breaks in before 125. 129 to 132 are never written, and 134 comes only after
                ' 137 and 138.
                Case eCredencial.NorriTia_Kevingston_La_Rambla_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 133)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 125)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Aventura_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 126)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_La_Rambla_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 137)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_La_Rambla_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 138)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 134 follows 138 here. Together with 133 earlier, this fills 133 to 138 out of
                ' order: 133, 137, 138, 134, then 135 and 136 after the two text entries.
                Case eCredencial.NorriTia_Kevingston_La_Rambla_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 134)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plaza_del_Sol_Huacho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 127)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Plaza_del_Sol_Huacho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 128)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' For 303, 304 and 314, idsucursal receives a text value instead of a number. Any
                ' reader that converts idsucursal to a number will get an exception for these
                ' three credentials, not a branch. The connection string is still returned as
                ' usual.
                Case eCredencial.NorriTia_Tayssir_El_Quinde_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_El_Quinde_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 135 and 136 follow the two text entries. 139 comes next, and 140 to 143 are
                ' never written.
                Case eCredencial.NorriTia_47st_Centro_Civico
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 135)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Benavides
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 136)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Jockey2
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 139)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 151 and 152 sit here, before 144 and 145. 146 to 149 are never written in either
                ' table.
                Case eCredencial.NorriTia_Outlet_Ate_Fina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 151)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Camino_Real_Fina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 152)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Same text value as 303 and 304. The other table gives 314 the same text.
                Case eCredencial.NorriTia_Outlet_Los_Portales_Fina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Real_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 144)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Real_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 153)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_La_Rambla_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 145)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 150 follows 145, so the values 144 to 155 arrive as 144, 153, 145, 150, 154 and
                ' 155, with 151 and 152 written earlier.
                Case eCredencial.NorriTia_Milk_La_Rambla_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 150)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 154)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Real_Plaza_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 155)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 322 is followed by 326 here. Credentials 323 to 325 are not in this run; they
                ' are handled near the end of the table, after Case 2, with branches chosen by
                ' idempresa and their own connection members.
                Case eCredencial.NorriTia_Fina_Platinum
                    ' 157 to 159 are never written; after 156 the table goes on with 160, 161 and
                    ' 162.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 156)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 160)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_La_Rambla_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 161)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Salaverry
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 162)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 212 breaks the order between 162 and 166. 163 and 164 appear later, 163 after
                ' 171 and 164 after 176, and 165 is never written.
                Case eCredencial.NorriTia_Exit_Juvenil_Chorrillos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 212)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_MGP_Chorrillos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 166)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 167 is followed by 170 because no Case in this table writes 168; the second
                ' table writes 168 in the Case that follows its 167.
                Case eCredencial.NorriTia_MultiMarca_Damas_Chorrillos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 167)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 334 has no Case in this table, so locally it reaches the Case Else, gets an
                ' empty string and leaves idsucursal unchanged. The other table maps 334 to 168.
                Case eCredencial.NorriTia_MultiMarca_Juvenil_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 170)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_MultiMarca_Damas_San_Miguel
                    ' 169 follows 170 here, so with 168 absent the local values around this point
                    ' run 166, 167, 170, 169, 171.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 169)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Aventura_Plaza_Bellavista
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 171)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Open_Plaza_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 163)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Cayma_Arequipa
                    ' 172, 174 and 173 are written by three consecutive Cases in that order, and
                    ' 175 is never written in either table.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 172)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 341 comes before 340. Order does not matter because the values are distinct.
                ' Note that 340's branch 173 is also what credential 323 gets with idempresa 3.
                Case eCredencial.NorriTia_47st_Cayma_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 174)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Cayma_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 173)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Cayma_Arequipa
                    ' 213 is the last of the 205 to 213 values, each written once somewhere in
                    ' this table; 214 appears only later.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 213)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Asia
                    ' 175 is never written. 176 is followed by 164 and then 177.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 176)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 164)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Salaverry
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 177)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Cayma_Arequipa
                    ' The six Cases from here write 178 to 183 in order. 184 is never written, so
                    ' 185 follows directly.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 178)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Aventura_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 179)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Conquistadores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 180)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_La_Rambla_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 181)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 182)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 183)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 185)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 353 appears only in this table. With "local" False it has no Case and falls to
                ' that table's default branch 1 and demo catalog instead of 186.
                Case eCredencial.NorriTia_Parfois_Cayma_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 186)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Primavera
                    ' After 187, values 188 to 191 are never written; the next values are 214 and
                    ' 220.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 187)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 214)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 220)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_RP_Chiclayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 224)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Caminos_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 222)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Begonias
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 225)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Tortevex_Miraflores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 221)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Tortevex_Jockey_Plaza
                    ' The values 220 to 225 arrive as 220, 224, 222, 225, 221 and 223; 226 is
                    ' never written in either table.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 223)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Chincha
                    ' Five Cases from here write 228 to 232 in order, and 227 follows after them.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 228)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Cañete
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 229)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Huaral
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 230)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Villa1
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 231)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Villa2
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 232)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 227)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_San_Luis
                    ' Eight Cases from here write 233 to 240 in rising order without a gap.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 233)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Minka
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 234)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_LR_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 235)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Tortevex_San_Isidro
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 236)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_AC_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 237)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_OP_Atocongo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 238)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_San_Juan_de_Lurigancho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 239)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_MA_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 240)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_MultiMarca_Juvenil_PDS_Ica
                    ' 241 and 243 are never written. The run continues 242, 244, 245, 247 to 251
                    ' and 253 to 255, so 246 and 252 are skipped as well.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 242)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_MA_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 244)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 245)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_PDS_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 247)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_LR_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 248)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_MA_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 249)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Plaza_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 250)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 251)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Plaza_Camacho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 253)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Minka_Damas
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 254)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Vulcano_II
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 255)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_RP_Salaverry
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 258)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Online
                    ' 257 is written after 258. 256 is never written, and neither is anything from
                    ' 259 to 266, so the next value is 267.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 257)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tradicional
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 267)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_OP_Angamos
                    ' 268 and 269 are never written; 267 is followed directly by 270.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 270)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Huallaga
                    ' Six Cases from here write 271 to 276 in order, and 277 follows them.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 271)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_OP_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 272)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Caminos_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 273)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_RP_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 274)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 275)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_MGP_Independencia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 276)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.La_Caja_CD
                    ' 277 is followed by 279. 278 is written only by the first Case of this table,
                    ' and the second table writes no 278 at all.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 277)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 279)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 280)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 400 is not in this run between 399 and 401; it is the first Case of the table.
                Case eCredencial.NorriTia_Milk_Online
                    ' From 279 to 285 the values rise by one with each Case, with 281 to 284 in
                    ' the four Cases from here.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 281)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 282)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 283)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Cronos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 284)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Premium_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 285)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.Obbeto
                    ' 286 and 287 are never written. 289 and 290 are never written either, so 288
                    ' is followed by 291.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 288)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_El_Polo_II
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 291)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_OP_Huancayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 292)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_RP_Villa_Maria
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 293)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_El_Roble
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 294)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_El_Roble
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 295)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_RP_Piura
                    ' 296 is skipped at this point; it is written later, after 316 and before 317.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 297)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Falabella
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 298)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_MP_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 299)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Korda_Falabella
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 300)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_RP_Chiclayo_II
                    ' 301 is never written in either table; 300 is followed directly by 302.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 302)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_RP_Centro_Civico
                    ' The 303 written here is a numeric branch. The entries that other comments
                    ' call credentials 303, 304 and 314 store text, so a numeric idsucursal of
                    ' 303, 304 or 314 comes from this Case or the ones writing 304 and 314, never
                    ' from those.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 303)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_RP_Cusco
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 304)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Falabella
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 305)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_La_Molina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 306)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_El_Derby
                    ' 307 is never written; 306 is followed directly by 308.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 308)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Chimbote
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 309)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Santa_Clara
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 310)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Korda_MA_Iquitos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 311)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Blues_Falabella
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 312)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_MA_San_Juan_de_Lurigancho
                    ' 313 is never written. This numeric 314 is unrelated to the text value stored
                    ' by the entry other comments call credential 314.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 314)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_MA_San_Juan_de_Lurigancho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 315)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Korda_MA_San_Juan_de_Lurigancho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 316)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Korda_Online
                    ' 296 is written here, between 316 and 317, away from 294, 295 and 297. The
                    ' second table puts it in the same spot.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 296)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Asia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 317)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Torbetor
                    ' 318 is never written; 317 is followed by 319.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 319)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Mayorista_Vulcano
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 320)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Cronos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 321)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Roble
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 322)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Consignacion_Gamarra
                    ' Branches 323, 324 and 325 written by this Case and the next two are values
                    ' stored in idsucursal. The Cases near the end that other comments call
                    ' credentials 323 to 325 store ladder values such as 23 or 48, not these
                    ' numbers.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 323)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_PlazaVea_Lurin
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 324)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_OP_La_Marina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 325)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Tottus_Crillon
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 326)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_RP_Huanuco
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 327)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Arauco_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 328)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Chorrillos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 329)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Pro
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 330)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Torbetor_II
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 331)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 332 is never written; 331 is followed by 333.
                Case eCredencial.NorriTia_Milk_RP_Puruchuco
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 333)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_RP_Puruchuco
                    ' The 334 written here is a branch value. The entry other comments call
                    ' credential 334 has no Case in this table and, in the second table, writes
                    ' 168.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 334)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_La_Mar
                    ' 335 is the highest branch a fixed Case writes in either table. The Cases
                    ' after it pick their branch from idempresa or, for an unknown credential,
                    ' leave it alone.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 335)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Locally, credential 2 takes its branch from idempresa and its connection from
                ' Conexion_Evlalin. With "local" False the same credential always gets branch 1
                ' and a demo catalog, whatever idempresa holds.
                Case eCredencial.Evlalin
                    ' This ladder has no Else. An idempresa other than 1 to 5 writes nothing, so
                    ' idsucursal keeps whatever it held before this call, whether a value from the
                    ' config file or from an earlier call.
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        ' Each ElseIf reads idempresa again, and the tests run in the order 3, 4,
                        ' 1, 2, 5. The order does not change the result, because at most one test
                        ' can be true for a given value.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 23)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 1 Then
                        ' idempresa 1 and 2 both give branch 4, the same branch credential 175
                        ' gets.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 2 Then
                        ' This is the only ladder in the first table that tests idempresa 2; the
                        ' other four send 2 either to an Else that stores 1 or to no write at all.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
                        ' With idempresa 6 or higher no test matches, so the stored branch stays
                        ' whatever idsucursal held before, while the string from Conexion_Evlalin
                        ' is still returned.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 48)
                    End If
                    ' The connection string is whatever Conexion_Evlalin holds when this line
                    ' runs. A change to that member changes where credential 2 connects, without
                    ' any edit here.
                    Conexion = Conexion_Evlalin
                ' For 323, idempresa 3 gives 173 rather than the 23 used by 2, 149, 324 and 325.
                ' There is no test for idempresa 2 and no Else, so idempresa 2 or any value
                ' outside 1, 3, 4, 5 leaves idsucursal unchanged.
                Case eCredencial.Test
                    ' Same rules as the ladder under Case 2: the setting text is converted to a
                    ' number for each comparison, and text that is not numeric throws.
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 173)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 1 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 48)
                    End If
                    ' The connection comes from Conexion_Test. Credential 323 has no Case in the
                    ' other table, so with "local" False it falls to that table's default branch
                    ' and catalog.
                    Conexion = Conexion_Test
                ' 324 and 325 use identical ladders: 3 gives 23, 4 gives 27, 1 gives 1 and 5 gives
                ' 48, with no Else. They differ only in the member that supplies the connection
                ' string.
                Case eCredencial.Capacitacion
                    ' For example, idempresa "1" here stores "1" and returns
                    ' Conexion_Capacitacion, while the same "1" under the Case above stores "4"
                    ' and returns Conexion_Test.
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 23)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 1 Then
                        ' Here idempresa 1 gives branch 1, while for credentials 2 and 323 it
                        ' gives 4.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 48)
                    End If
                    ' The connection comes from Conexion_Capacitacion. Like 323 and 325,
                    ' credential 324 exists only in this table.
                    Conexion = Conexion_Capacitacion
                ' This ladder repeats the one in the Case above; an edit to one does not reach the
                ' other, so the two stay identical only if both are changed.
                Case eCredencial.Contabilidad
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 23)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 1 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 48)
                    End If
                    ' The connection comes from Conexion_Contabilidad, the only difference from
                    ' Case 324.
                    Conexion = Conexion_Contabilidad
                ' An unlisted credential on the local network gets an empty string and does not
                ' touch idsucursal, so the previous branch stays in place. Callers must treat ""
                ' as "no database for this credential". This differs from the other table, whose
                ' default stores branch 1 and returns a demo catalog.
                Case Else
                    Conexion = ""
            End Select
        Else
            ' The second table covers "local" False. It maps most credentials to the same branches
            ' as the local table and swaps only the server in the string. It also has the
            ' following differences: 149 uses idempresa 2; 334 is present; 400, 353 and 323 to 325
            ' are absent; and 2 and the default use demo catalogs.
            Select Case CredencialSistema
                ' The only idempresa-dependent entry in this table. Here idempresa 2 gives 77,
                ' where the local table sends 2 to the Else and branch 1. Values other than 2 to 5
                ' fall to branch 1.
                Case eCredencial.NorriTia
                    ' The setting text is converted to a number for each comparison, as in the
                    ' local table, so text that is not numeric throws.
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 2 Then
                        ' 77 is written by no other Case in either table, so a stored 77
                        ' identifies this credential with idempresa 2 under the second table.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 77)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        ' The tests for 3, 4 and 5 give the same 23, 27 and 48 as the first
                        ' table's ladder for this credential; only the idempresa 2 test differs.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 23)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 48)
                    Else
                        ' The Else also catches idempresa 1 and any value above 5. For example,
                        ' idempresa "1" stores "1" here, just as it reaches the Else and stores 1
                        ' in the first table.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    End If
                    ' As in the local table, credential 149 alone turns pooling off, so its
                    ' connections are neither reused nor shared with the other credentials' pool.
                    Conexion = "pooling = false;Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' From here to 446, each credential sets the same branch the local table gives it.
                ' The returned string differs only in the server. Keep both tables in step when a
                ' branch changes.
                Case eCredencial.NorriTia_Mch_Cronos
                    ' The seven Cases from here write 3 to 9, the same values in the same order as
                    ' the first table.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 3)
                    ' Apart from the server, this literal is exactly the one the first table's
                    ' fixed Cases return, so switching "local" changes where the connection goes
                    ' but not the catalog or the login.
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Jockey
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    ' Each Case of this table repeats the literal as well; changing the server
                    ' here means editing every copy, and a missed copy keeps the old server for
                    ' that credential only.
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Larcomar
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 5)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Platinum
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 6)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Roble
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 7)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 8)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Ate
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 9)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' As in the first table, 10 is skipped: 9 is followed by 11, and later 15 is
                ' skipped between 14 and 16.
                Case eCredencial.NorriTia_Outlet_Camino_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 11)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Camino_Real
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 12)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 13)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 14)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 16)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 17)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Primavera
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 18)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 20)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 19 follows 20 here too, matching the first table's order.
                Case eCredencial.NorriTia_Mch_Plaza_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 19)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Caminos_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 22)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Asia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 26)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Conquistadores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 217)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Polo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 216)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 43)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Plaza_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 44)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' The thirteen Cases from here write 192 to 204 without a gap, as in the first
                ' table.
                Case eCredencial.NorriTia_Exit_El_Polo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 192)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Larcomar
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 193)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Caminos_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 194)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Benavides
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 195)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 196)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 197)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 198)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 199)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Salaverry
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 200)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 201)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 202)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Chiclayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 203)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Asia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 204)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' As in the first table, the values drop from 204 back to 49, so this table is not
                ' sorted by branch either.
                Case eCredencial.NorriTia_Mch_Primavera
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 49)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Real_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 56)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Bellavista
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 55)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_RP_Chiclayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 57)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 60)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Aventura_Plaza_Bellavista
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 51)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Aventura_Plaza_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 64)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 207 sits between 64 and 62 here as well, keeping the two tables in the same
                ' order.
                Case eCredencial.NorriTia_Exit_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 207)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_La_Rambla
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 62)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_La_Rambla
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 61)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Aventura_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 68)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 205 and 206 follow 68 here, as in the first table, and 208 appears a few Cases
                ' later.
                Case eCredencial.NorriTia_Exit_Aventura_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 205)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Plaza_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 206)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Aventura_Plaza_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 69)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plaza_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 67)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Aventura_Plaza_Bellavista
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 66)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Aventura_Plaza_Porongoche
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 70)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Aventura_Plaza_Porongoche
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 208)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Aventura_Plaza_Porongoche
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 75)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 117 and 114 precede 74 here as they do in the first table; 115 and 116 come much
                ' later.
                Case eCredencial.NorriTia_Mch_Open_Plaza_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 117)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Open_Plaza_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 114)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Conquistadores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 74)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 82)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_InOutlet_Faucett
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 83)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 84)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 91 sits between 84 and 85 in this table too.
                Case eCredencial.NorriTia_Tayssir_Cercado
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 91)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Gamarra14
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 85)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 86)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Chacarilla
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 87)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Jockey
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 88)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 89)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 90)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Huallaga
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 92)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 93)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 94)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 95)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 96)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 98)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plateros
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 99)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 218 sits between 99 and 102, matching the first table; 100 and 101 are not
                ' written here either.
                Case eCredencial.NorriTia_Fina_Caminos_del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 218)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Conquistadores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 102)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Los_Portales
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 105)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Real_Plaza_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 106)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 210 and 103 break the rising order after 106 here, as in the first table.
                Case eCredencial.NorriTia_Exit_Cavenecia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 210)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Cavenecia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 103)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Cavenecia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 107)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Jockey
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 219)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Primavera
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 209)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Open_Plaza_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 115)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Outlet_Los_Portales
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 211)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_Aventura_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 116)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Aventura_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 113)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 109)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 110)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 111)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plaza_del_Sol_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 118)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Plaza_del_Sol_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 119)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 120)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Plaza_del_Sol_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 121)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Plaza_del_Sol_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 122)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Real_Plaza_Huancayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 123)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Real_Plaza_Huancayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 124)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 133 comes before 125 in this table as well, and 129 to 132 are not written.
                Case eCredencial.NorriTia_Kevingston_La_Rambla_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 133)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 125)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Aventura_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 126)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_La_Rambla_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 137)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_La_Rambla_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 138)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Kevingston_La_Rambla_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 134)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plaza_del_Sol_Huacho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 127)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Plaza_del_Sol_Huacho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 128)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 303, 304 and 314 store text in idsucursal here too, so a numeric read of
                ' idsucursal fails for them whichever table is used.
                Case eCredencial.NorriTia_Tayssir_El_Quinde_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_El_Quinde_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Centro_Civico
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 135)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Benavides
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 136)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Jockey2
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 139)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Ate_Fina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 151)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Camino_Real_Fina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 152)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' This is the third Case in this table that stores text in idsucursal, matching
                ' the first table entry for entry.
                Case eCredencial.NorriTia_Outlet_Los_Portales_Fina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Real_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 144)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Real_Plaza_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 153)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_La_Rambla_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 145)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_La_Rambla_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 150)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 154)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Real_Plaza_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 155)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Platinum
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 156)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 160)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_La_Rambla_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 161)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Salaverry
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 162)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 212 breaks in between 162 and 166 here as in the first table.
                Case eCredencial.NorriTia_Exit_Juvenil_Chorrillos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 212)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_MGP_Chorrillos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 166)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_MultiMarca_Damas_Chorrillos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 167)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 334 appears only in this table. Locally it falls to the Case Else, which returns
                ' an empty string and keeps the old idsucursal.
                Case eCredencial.NorriTia_Fina_Damas_Chorrillos
                    ' With this Case the second table writes 168, closing the gap between 167 and
                    ' 169 that the first table leaves.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 168)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_MultiMarca_Juvenil_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 170)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_MultiMarca_Damas_San_Miguel
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 169)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Aventura_Plaza_Bellavista
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 171)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Open_Plaza_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 163)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Cayma_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 172)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Cayma_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 174)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' In this table 173 comes only from this Case, since the ladder that also stores
                ' 173 exists only in the first table.
                Case eCredencial.NorriTia_Tayssir_Cayma_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 173)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Cayma_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 213)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Asia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 176)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 164)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Salaverry
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 177)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Cayma_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 178)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Aventura_Trujillo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 179)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Conquistadores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 180)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_La_Rambla_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 181)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 182)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_Lima_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 183)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 185)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 353 has no Case here. With "local" False it reaches the Case Else and gets
                ' branch 1 and the demo catalog, while locally it gets branch 186.
                Case eCredencial.NorriTia_Parfois_Primavera
                    ' 187 follows 185 directly here. 186 is written neither by a Case nor by the
                    ' default of this table, which stores 1.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 187)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 214)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Mega_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 220)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_RP_Chiclayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 224)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Phi_Caminos_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 222)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Begonias
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 225)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Tortevex_Miraflores
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 221)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Tortevex_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 223)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Chincha
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 228)
                    ' Values 228 to 232 are written by five consecutive Cases here, with 227 after
                    ' them, as in the first table.
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Cañete
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 229)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Huaral
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 230)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Villa1
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 231)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Villa2
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 232)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_47st_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 227)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_San_Luis
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 233)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Minka
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 234)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_LR_San_Borja
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 235)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Tortevex_San_Isidro
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 236)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_AC_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 237)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_OP_Atocongo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 238)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_San_Juan_de_Lurigancho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 239)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_MA_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 240)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_MultiMarca_Juvenil_PDS_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 242)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_MA_Santa_Anita
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 244)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 245)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_PDS_Ica
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 247)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_LR_Brasil
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 248)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_MA_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 249)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Parfois_Plaza_Norte
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 250)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Plaza_Lima_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 251)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Plaza_Camacho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 253)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Minka_Damas
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 254)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Vulcano_II
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 255)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_RP_Salaverry
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 258)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 257 follows 258 in this table too, and 259 to 266 are never written.
                Case eCredencial.NorriTia_Arrow_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 257)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tradicional
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 267)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Arrow_OP_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 270)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Huallaga
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 271)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_OP_Angamos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 272)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Caminos_Del_Inca
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 273)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_RP_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 274)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Mall_Del_Sur
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 275)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_MGP_Independencia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 276)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' As in the first table, 277 is followed by 279. This table writes no 278 at all,
                ' so a stored 278 always comes from the first table.
                Case eCredencial.La_Caja_CD
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 277)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 279)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 280)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 281)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 282)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Tayssir_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 283)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_Cronos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 284)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Premium_Jockey_Plaza
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 285)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.Obbeto
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 288)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Fina_El_Polo_II
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 291)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_OP_Huancayo
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 292)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_RP_Villa_Maria
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 293)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_El_Roble
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 294)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_El_Roble
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 295)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_RP_Piura
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 297)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_Falabella
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 298)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_MP_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 299)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Korda_Falabella
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 300)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_RP_Chiclayo_II
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 302)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_RP_Centro_Civico
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 303)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_RP_Cusco
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 304)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_Falabella
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 305)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_La_Molina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 306)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_El_Derby
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 308)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Chimbote
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 309)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Santa_Clara
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 310)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Korda_MA_Iquitos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 311)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Blues_Falabella
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 312)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_MA_San_Juan_de_Lurigancho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 314)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_MA_San_Juan_de_Lurigancho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 315)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Korda_MA_San_Juan_de_Lurigancho
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 316)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 296 is written between 316 and 317 here as well.
                Case eCredencial.NorriTia_Korda_Online
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 296)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Mch_Asia
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 317)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Torbetor
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 319)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Mayorista_Vulcano
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 320)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Cronos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 321)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Roble
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 322)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' These 323 to 325 are branch values, as in the first table; this table has no
                ' Cases for the credentials that other comments number 323 to 325.
                Case eCredencial.NorriTia_Outlet_Consignacion_Gamarra
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 323)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_PlazaVea_Lurin
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 324)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_OP_La_Marina
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 325)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Tottus_Crillon
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 326)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_RP_Huanuco
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 327)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Arauco_Arequipa
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 328)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Chorrillos
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 329)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Pro
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 330)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Outlet_Torbetor_II
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 331)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Milk_RP_Puruchuco
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 333)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case eCredencial.NorriTia_Exit_RP_Puruchuco
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 334)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 335 is the last fixed entry here too; after it come only the two Cases that
                ' store branch 1.
                Case eCredencial.NorriTia_Outlet_La_Mar
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 335)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Here credential 2 ignores idempresa and always stores branch 1. It connects to a
                ' demo catalog on the local machine, not to the shared server or
                ' Conexion_Evlalin.
                Case eCredencial.Evlalin
                    ' Storing 1 here matches the Case Else below, so with "local" False this
                    ' credential and an unlisted one leave the same idsucursal and differ only in
                    ' the catalog they return.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    Conexion = "Data Source=.;Initial Catalog=soluflex_demo;User Id=sa;Password=YOUR_PASSWORD;"
                ' Every credential not listed in this table, including 400, 353 and 323 to 325,
                ' stores branch 1 and returns a demo catalog on this machine. Unlike the local
                ' table's Case Else, this always overwrites idsucursal and never returns an empty
                ' string, so an unknown credential here is not distinguishable by the return value
                ' alone.
                Case Else
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    ' This catalog differs from the demo catalog returned just above, so the two
                    ' branch-1 defaults do not point at the same catalog.
                    Conexion = "Data Source=127.0.0.1;Initial Catalog=mb_demo;User Id=sa;Password=YOUR_PASSWORD;"
            End Select
        End If
    End Function

End Module
