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
                Case 400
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
                Case 149
                    ' With Option Strict Off, comparing the setting text to 3 converts the text to
                    ' a number, so "03" also matches. Text that is not numeric makes the
                    ' comparison throw. Each ElseIf reads idempresa again instead of reusing one
                    ' value.
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 23)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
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
                Case 174
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 3)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 175
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 176
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 5)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 177
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 6)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 178
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 7)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 179
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 8)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 180
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 9)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 182
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 11)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 183
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 12)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 184
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 13)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 185
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 14)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 193
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 16)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 194
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 17)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 195
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 18)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 196 maps to 20 and 197 maps to 19, so branches do not rise with credentials even
                ' between neighbours. Copy the exact pair when adding or moving an entry.
                Case 196
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 20)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 197
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 19)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 199
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 22)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 203
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 26)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 204 and 205 map to 217 and 216, far outside the 3 to 26 range used by the
                ' credentials just before them. Branch numbers here are not bounded by position in
                ' the table.
                Case 204
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 217)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 205
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 216)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 208 is listed before 207. This is harmless because each value matches only its
                ' own Case.
                Case 208
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 43)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 207
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 44)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 209
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 192)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 210
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 193)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 211
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 194)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 212
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 195)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 213
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 196)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 215
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 197)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 216
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 198)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 217
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 199)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 218
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 200)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 219
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 201)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 220
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 202)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 222
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 203)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 223
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 204)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 231
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 49)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 232
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 56)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 233
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 55)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 234
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 57)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 235
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 60)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 236
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 51)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 237
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 64)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 238
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 207)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 239
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 62)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 240
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 61)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 241
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 68)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 242
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 205)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 243
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 206)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 244
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 69)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 245
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 67)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 246
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 66)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 247
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 70)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 248
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 208)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 249
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 75)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 250
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 117)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 251
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 114)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 253
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 74)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 254
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 82)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 255
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 83)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 256
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 84)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 257
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 91)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 258
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 85)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 259
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 86)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 260
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 87)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 261
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 88)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 262
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 89)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 263
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 90)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 264
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 92)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 265
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 93)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 266
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 94)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 267
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 95)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 268
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 96)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 269
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 98)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 270
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 99)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 271
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 218)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 272
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 102)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 273
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 105)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 274
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 106)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 275
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 210)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 276
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 103)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 277
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 107)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 279
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 219)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 280
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 209)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 281
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 115)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 282
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 211)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 283
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 116)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 284
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 113)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 285
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 109)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 286
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 110)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 287
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 111)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 288
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 118)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 289
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 119)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 290
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 120)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 291
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 121)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 292
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 122)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 293
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 123)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 294
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 124)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 295
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 133)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 296
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 125)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 297
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 126)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 298
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 137)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 299
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 138)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 300
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 134)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 301
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 127)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 302
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 128)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' For 303, 304 and 314, idsucursal receives a text value instead of a number. Any
                ' reader that converts idsucursal to a number will get an exception for these
                ' three credentials, not a branch. The connection string is still returned as
                ' usual.
                Case 303
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 304
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 305
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 135)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 306
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 136)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 308
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 139)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 312
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 151)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 313
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 152)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Same text value as 303 and 304. The other table gives 314 the same text.
                Case 314
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 315
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 144)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 316
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 153)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 317
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 145)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 318
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 150)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 319
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 154)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 320
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 155)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 322 is followed by 326 here. Credentials 323 to 325 are not in this run; they
                ' are handled near the end of the table, after Case 2, with branches chosen by
                ' idempresa and their own connection members.
                Case 322
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 156)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 326
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 160)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 327
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 161)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 328
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 162)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 331
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 212)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 332
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 166)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 333
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 167)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 334 has no Case in this table, so locally it reaches the Case Else, gets an
                ' empty string and leaves idsucursal unchanged. The other table maps 334 to 168.
                Case 335
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 170)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 336
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 169)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 337
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 171)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 338
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 163)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 339
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 172)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 341 comes before 340. Order does not matter because the values are distinct.
                ' Note that 340's branch 173 is also what credential 323 gets with idempresa 3.
                Case 341
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 174)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 340
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 173)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 342
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 213)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 343
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 176)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 344
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 164)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 345
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 177)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 346
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 178)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 347
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 179)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 348
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 180)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 349
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 181)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 350
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 182)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 351
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 183)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 352
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 185)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 353 appears only in this table. With "local" False it has no Case and falls to
                ' that table's default branch 1 and demo catalog instead of 186.
                Case 353
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 186)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 354
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 187)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 355
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 214)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 356
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 220)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 357
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 224)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 358
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 222)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 359
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 225)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 360
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 221)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 361
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 223)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 362
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 228)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 363
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 229)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 364
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 230)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 365
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 231)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 366
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 232)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 367
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 227)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 368
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 233)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 369
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 234)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 370
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 235)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 371
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 236)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 372
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 237)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 373
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 238)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 374
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 239)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 375
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 240)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 376
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 242)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 377
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 244)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 378
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 245)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 379
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 247)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 380
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 248)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 381
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 249)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 382
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 250)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 383
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 251)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 384
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 253)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 385
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 254)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 386
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 255)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 387
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 258)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 388
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 257)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 389
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 267)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 390
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 270)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 391
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 271)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 392
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 272)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 393
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 273)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 394
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 274)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 395
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 275)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 396
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 276)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 397
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 277)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 398
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 279)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 399
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 280)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 400 is not in this run between 399 and 401; it is the first Case of the table.
                Case 401
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 281)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 402
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 282)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 403
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 283)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 404
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 284)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 405
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 285)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 406
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 288)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 407
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 291)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 408
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 292)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 409
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 293)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 410
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 294)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 411
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 295)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 412
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 297)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 413
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 298)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 414
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 299)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 415
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 300)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 416
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 302)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 417
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 303)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 418
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 304)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 419
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 305)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 420
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 306)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 421
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 308)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 422
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 309)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 423
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 310)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 424
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 311)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 425
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 312)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 426
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 314)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 427
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 315)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 428
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 316)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 429
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 296)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 430
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 317)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 431
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 319)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 432
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 320)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 433
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 321)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 434
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 322)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 435
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 323)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 436
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 324)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 437
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 325)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 438
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 326)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 439
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 327)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 440
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 328)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 441
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 329)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 442
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 330)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 443
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 331)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 444
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 333)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 445
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 334)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 446
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 335)
                    Conexion = "Data Source=172.16.1.3;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Locally, credential 2 takes its branch from idempresa and its connection from
                ' Conexion_Evlalin. With "local" False the same credential always gets branch 1
                ' and a demo catalog, whatever idempresa holds.
                Case 2
                    ' This ladder has no Else. An idempresa other than 1 to 5 writes nothing, so
                    ' idsucursal keeps whatever it held before this call, whether a value from the
                    ' config file or from an earlier call.
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 23)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 1 Then
                        ' idempresa 1 and 2 both give branch 4, the same branch credential 175
                        ' gets.
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 2 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 48)
                    End If
                    ' The connection string is whatever Conexion_Evlalin holds when this line
                    ' runs. A change to that member changes where credential 2 connects, without
                    ' any edit here.
                    Conexion = Conexion_Evlalin
                ' For 323, idempresa 3 gives 173 rather than the 23 used by 2, 149, 324 and 325.
                ' There is no test for idempresa 2 and no Else, so idempresa 2 or any value
                ' outside 1, 3, 4, 5 leaves idsucursal unchanged.
                Case 323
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
                Case 324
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
                Case 325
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
                Case 149
                    ' The setting text is converted to a number for each comparison, as in the
                    ' local table, so text that is not numeric throws.
                    If System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 2 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 77)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 3 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 23)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 4 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 27)
                    ElseIf System.Configuration.ConfigurationManager.AppSettings.Item("idempresa") = 5 Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 48)
                    Else
                        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    End If
                    ' As in the local table, credential 149 alone turns pooling off, so its
                    ' connections are neither reused nor shared with the other credentials' pool.
                    Conexion = "pooling = false;Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' From here to 446, each credential sets the same branch the local table gives it.
                ' The returned string differs only in the server. Keep both tables in step when a
                ' branch changes.
                Case 174
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 3)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 175
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 4)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 176
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 5)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 177
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 6)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 178
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 7)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 179
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 8)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 180
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 9)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 182
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 11)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 183
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 12)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 184
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 13)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 185
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 14)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 193
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 16)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 194
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 17)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 195
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 18)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 196
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 20)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 197
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 19)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 199
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 22)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 203
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 26)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 204
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 217)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 205
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 216)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 208
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 43)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 207
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 44)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 209
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 192)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 210
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 193)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 211
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 194)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 212
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 195)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 213
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 196)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 215
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 197)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 216
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 198)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 217
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 199)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 218
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 200)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 219
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 201)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 220
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 202)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 222
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 203)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 223
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 204)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 231
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 49)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 232
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 56)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 233
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 55)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 234
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 57)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 235
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 60)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 236
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 51)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 237
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 64)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 238
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 207)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 239
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 62)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 240
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 61)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 241
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 68)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 242
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 205)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 243
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 206)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 244
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 69)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 245
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 67)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 246
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 66)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 247
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 70)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 248
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 208)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 249
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 75)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 250
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 117)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 251
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 114)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 253
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 74)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 254
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 82)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 255
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 83)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 256
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 84)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 257
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 91)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 258
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 85)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 259
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 86)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 260
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 87)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 261
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 88)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 262
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 89)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 263
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 90)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 264
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 92)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 265
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 93)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 266
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 94)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 267
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 95)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 268
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 96)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 269
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 98)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 270
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 99)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 271
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 218)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 272
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 102)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 273
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 105)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 274
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 106)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 275
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 210)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 276
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 103)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 277
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 107)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 279
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 219)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 280
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 209)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 281
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 115)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 282
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 211)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 283
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 116)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 284
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 113)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 285
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 109)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 286
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 110)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 287
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 111)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 288
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 118)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 289
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 119)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 290
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 120)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 291
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 121)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 292
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 122)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 293
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 123)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 294
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 124)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 295
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 133)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 296
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 125)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 297
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 126)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 298
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 137)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 299
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 138)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 300
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 134)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 301
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 127)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 302
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 128)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 303, 304 and 314 store text in idsucursal here too, so a numeric read of
                ' idsucursal fails for them whichever table is used.
                Case 303
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 304
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 305
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 135)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 306
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 136)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 308
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 139)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 312
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 151)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 313
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 152)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 314
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", "FALTA CREAR SUCURSAL")
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 315
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 144)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 316
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 153)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 317
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 145)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 318
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 150)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 319
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 154)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 320
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 155)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 322
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 156)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 326
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 160)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 327
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 161)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 328
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 162)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 331
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 212)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 332
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 166)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 333
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 167)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 334 appears only in this table. Locally it falls to the Case Else, which returns
                ' an empty string and keeps the old idsucursal.
                Case 334
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 168)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 335
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 170)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 336
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 169)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 337
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 171)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 338
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 163)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 339
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 172)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 341
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 174)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 340
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 173)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 342
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 213)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 343
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 176)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 344
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 164)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 345
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 177)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 346
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 178)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 347
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 179)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 348
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 180)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 349
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 181)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 350
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 182)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 351
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 183)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 352
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 185)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' 353 has no Case here. With "local" False it reaches the Case Else and gets
                ' branch 1 and the demo catalog, while locally it gets branch 186.
                Case 354
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 187)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 355
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 214)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 356
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 220)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 357
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 224)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 358
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 222)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 359
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 225)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 360
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 221)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 361
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 223)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 362
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 228)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 363
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 229)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 364
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 230)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 365
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 231)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 366
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 232)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 367
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 227)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 368
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 233)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 369
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 234)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 370
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 235)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 371
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 236)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 372
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 237)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 373
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 238)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 374
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 239)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 375
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 240)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 376
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 242)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 377
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 244)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 378
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 245)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 379
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 247)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 380
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 248)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 381
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 249)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 382
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 250)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 383
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 251)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 384
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 253)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 385
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 254)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 386
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 255)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 387
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 258)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 388
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 257)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 389
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 267)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 390
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 270)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 391
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 271)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 392
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 272)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 393
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 273)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 394
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 274)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 395
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 275)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 396
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 276)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 397
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 277)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 398
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 279)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 399
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 280)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 401
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 281)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 402
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 282)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 403
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 283)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 404
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 284)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 405
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 285)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 406
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 288)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 407
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 291)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 408
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 292)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 409
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 293)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 410
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 294)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 411
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 295)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 412
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 297)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 413
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 298)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 414
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 299)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 415
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 300)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 416
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 302)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 417
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 303)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 418
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 304)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 419
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 305)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 420
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 306)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 421
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 308)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 422
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 309)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 423
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 310)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 424
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 311)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 425
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 312)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 426
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 314)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 427
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 315)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 428
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 316)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 429
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 296)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 430
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 317)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 431
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 319)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 432
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 320)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 433
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 321)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 434
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 322)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 435
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 323)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 436
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 324)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 437
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 325)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 438
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 326)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 439
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 327)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 440
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 328)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 441
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 329)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 442
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 330)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 443
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 331)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 444
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 333)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 445
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 334)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                Case 446
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 335)
                    Conexion = "Data Source=sqlserver.example;Initial Catalog=soluflex_faro;User Id=sa;Password=YOUR_PASSWORD;"
                ' Here credential 2 ignores idempresa and always stores branch 1. It connects to a
                ' demo catalog on the local machine, not to the shared server or
                ' Conexion_Evlalin.
                Case 2
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    Conexion = "Data Source=.;Initial Catalog=soluflex_demo;User Id=sa;Password=YOUR_PASSWORD;"
                ' Every credential not listed in this table, including 400, 353 and 323 to 325,
                ' stores branch 1 and returns a demo catalog on this machine. Unlike the local
                ' table's Case Else, this always overwrites idsucursal and never returns an empty
                ' string, so an unknown credential here is not distinguishable by the return value
                ' alone.
                Case Else
                    System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal", 1)
                    Conexion = "Data Source=127.0.0.1;Initial Catalog=mb_demo;User Id=sa;Password=YOUR_PASSWORD;"
            End Select
        End If
    End Function

End Module
