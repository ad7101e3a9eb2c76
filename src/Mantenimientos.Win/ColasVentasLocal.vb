' Runs a polling job that copies unflagged sales into the local QUEUE_MQ table. The job is driven
' by a one-minute System.Timers.Timer or by direct calls to EjecutarUnaVez. Iniciar starts the
' timer and also runs one pass at once, and Detener only stops further ticks. Each pass reads
' pending header rows and, for each one, calls the injected detail delegate, builds the order key
' by reflection, calls the injected JSON delegate, hashes the text, and hands everything to one
' SQL transaction that inserts the queue row and flags the header. The _procesando flag, guarded
' by _bloqueoProceso, is the shared state that keeps passes from overlapping.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Timers
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>
''' Procesa las ventas pendientes e inserta el resultado en la tabla local QUEUE_MQ.
'''
''' Tablas usadas:
'''   - CABECERA_DOCUMENTO: fuente de ventas pendientes.
'''   - QUEUE_MQ: tabla local destino.
'''
''' Flujo por cada venta:
'''   1. Buscar ventas de CABECERA_DOCUMENTO donde FLAG_GENERACION_COLAS = 'NO'.
'''   2. Obtener el detalle de la venta usando ObtenerVentaDetallada.
'''   3. Validar que se pueda armar el IDORDER.
'''   4. Convertir la venta a JSON usando ConvertirVentaJson.
'''   5. Insertar el registro en QUEUE_MQ.
'''   6. Si la inserción es exitosa, actualizar CABECERA_DOCUMENTO.FLAG_GENERACION_COLAS = 'OK'.
'''
''' El Timer se ejecuta cada 1 minuto.
''' </summary>
Public Class ColasVentasLocal

    ''' <summary>
    ''' One connection string serves both the pending-sales read and the insert-and-flag
    ''' transaction.
    ''' </summary>
    Private ReadOnly _conexion As String
    ''' <summary>
    ''' Appended to the literal "venta_asincrona_slx" to form the queue name; for example, a prefix
    ''' of "01" gives "venta_asincrona_slx01".
    ''' </summary>
    Private ReadOnly _prefijoColas As String
    ''' <summary>
    ''' Written unchanged into the MAQUINA column of every inserted row.
    ''' </summary>
    Private ReadOnly _maquina As String
    Private ReadOnly _timer As System.Timers.Timer
    ''' <summary>
    ''' Receives an IDTRANSACCION and returns the detailed sale. A Nothing result makes the pass
    ''' skip that sale and leave its flag at 'NO'. The returned object is read only through
    ''' Codigo_Documento, Numero_Serie and Numero_Documento by reflection.
    ''' </summary>
    Private ReadOnly _obtenerVentaDetallada As Func(Of Integer, Object)
    ''' <summary>
    ''' Produces the JSON stored in txt and hashed into IDHASH. An empty or whitespace result skips
    ''' the sale and leaves it pending.
    ''' </summary>
    Private ReadOnly _convertirVentaJson As Func(Of Object, String)
    ''' <summary>
    ''' Set inside the lock at the start of a pass and cleared in the Finally block, so a tick or
    ''' call that arrives while a pass runs is logged and dropped rather than queued.
    ''' </summary>
    Private _procesando As Boolean = False
    Private ReadOnly _bloqueoProceso As New Object()

    Public Sub New(conexionAsincrono As String, prefijoColas As String, maquina As String, obtenerVentaDetallada As Func(Of Integer, Object), convertirVentaJson As Func(Of Object, String))
        _conexion = conexionAsincrono
        _prefijoColas = prefijoColas
        _maquina = maquina
        _obtenerVentaDetallada = obtenerVentaDetallada
        _convertirVentaJson = convertirVentaJson

        ' At 60000 ms with AutoReset, Elapsed fires every minute on a thread-pool thread. Ticks
        ' can therefore arrive while a pass is still running, which the _procesando check handles.
        _timer = New System.Timers.Timer(60000)
        _timer.AutoReset = True
        AddHandler _timer.Elapsed, AddressOf Timer_Elapsed
    End Sub

    ''' <summary>
    ''' The timer is started before the first pass, which runs synchronously on the caller's thread.
    ''' The first tick comes 60 seconds later and is skipped if that pass has not finished.
    ''' </summary>
    Public Sub Iniciar()
        EscribirLog("SERVICIO INICIADO - Inserción local en QUEUE_MQ cada 1 minuto.")
        _timer.Start()
        EjecutarUnaVez()
    End Sub

    ''' <summary>
    ''' Only future ticks stop; a pass already in progress runs to its end.
    ''' </summary>
    Public Sub Detener()
        _timer.Stop()
        EscribirLog("SERVICIO DETENIDO.")
    End Sub

    Private Sub Timer_Elapsed(sender As Object, e As ElapsedEventArgs)
        EjecutarUnaVez()
    End Sub

    Public Sub EjecutarUnaVez()

        ' The lock covers only the test-and-set of the flag, so the long database work runs
        ' outside it and concurrent callers are not blocked.
        SyncLock _bloqueoProceso
            If _procesando Then
                EscribirLog("Proceso omitido: todavía hay una ejecución anterior en curso.")
                Return
            End If

            _procesando = True
        End SyncLock

        Try
            Dim dtVentasCabecera = ListarVentasCabecera()

            ' A Return here still passes through Finally, so the flag is cleared even when nothing
            ' is pending.
            If dtVentasCabecera Is Nothing OrElse dtVentasCabecera.Rows.Count = 0 Then
                EscribirLog("No hay ventas pendientes.")
                Return
            End If

            EscribirLog("Ventas pendientes encontradas: " & dtVentasCabecera.Rows.Count.ToString())

            ' Each sale has its own Try, so one failing row is logged and the loop continues with
            ' the next.
            For Each row As DataRow In dtVentasCabecera.Rows

                ' Declared before the Try so the Catch can still log it; it stays 0 if the column
                ' conversion itself throws.
                Dim idTransaccion As Integer = 0

                Try
                    idTransaccion = Convert.ToInt32(row("IDTRANSACCION"))
                    Dim obj = _obtenerVentaDetallada.Invoke(idTransaccion)

                    If obj Is Nothing Then
                        EscribirLog("IDTRANSACCION " & idTransaccion & " sin detalle. No se inserta en QUEUE_MQ.")
                        Continue For
                    End If

                    Dim Codigo_Documento As String = ObtenerPropiedad(obj, "Codigo_Documento")
                    Dim Numero_Serie As String = ObtenerPropiedad(obj, "Numero_Serie")
                    Dim Numero_Documento As String = ObtenerPropiedad(obj, "Numero_Documento")
                    ' The three trimmed values are joined with no separator; for example, "01",
                    ' "F001" and "123" give "01F001123". The key is empty only when all three are
                    ' empty or missing.
                    Dim IDORDER As String = Codigo_Documento & Numero_Serie & Numero_Documento

                    '  Validación fuerte:
                    ' No se inserta registro con IDORDER vacío ni queue sin contexto.
                    If String.IsNullOrWhiteSpace(IDORDER) Then
                        EscribirLog("IDTRANSACCION " & idTransaccion & " sin IDORDER. No se inserta en QUEUE_MQ.")
                        Continue For
                    End If

                    Dim queue As String = "venta_asincrona_slx" & _prefijoColas
                    Dim groupValue As String = "1"

                    Dim txt As String = _convertirVentaJson.Invoke(obj)

                    If String.IsNullOrWhiteSpace(txt) Then
                        EscribirLog("IDORDER " & IDORDER & " tiene JSON vacío. No se inserta en QUEUE_MQ.")
                        Continue For
                    End If

                    ' The hash is a lowercase hex MD5 of the exact JSON text, so identical JSON
                    ' always yields the same IDHASH.
                    Dim idhash As String = GetMd5Hash(txt)

                    ' False means the transaction was rolled back, so FLAG_GENERACION_COLAS stays
                    ' 'NO' and the sale is picked up again on the next pass.
                    Dim inserted As Boolean = InsertarQueueLocalYActualizarFlag(idTransaccion, queue, txt, _maquina, IDORDER, groupValue, idhash)

                    If inserted Then
                        EscribirLog("OK | IDTRANSACCION: " & idTransaccion & " | IDORDER: " & IDORDER & " | Insertado en QUEUE_MQ local y FLAG_GENERACION_COLAS='OK'")
                    Else
                        EscribirLog("ERROR | IDTRANSACCION: " & idTransaccion & " | IDORDER: " & IDORDER & " | No se pudo insertar en QUEUE_MQ local.")
                    End If

                Catch exFila As Exception
                    EscribirLog("ERROR PROCESANDO FILA | IDTRANSACCION: " & idTransaccion & " | " & exFila.Message)
                End Try

            Next

        Catch ex As Exception
            EscribirLog("ERROR GENERAL EN EJECUCIÓN: " & ex.Message)
        Finally
            _procesando = False
        End Try

    End Sub

    ''' <summary>
    ''' Obtiene las ventas pendientes de la tabla local CABECERA_DOCUMENTO
    ''' que todavía no han sido procesadas (FLAG_GENERACION_COLAS = 'NO').
    ''' </summary>
    Private Function ListarVentasCabecera() As DataTable

        ' Rows are read without shared locks and in ascending IDTRANSACCION order, so older sales
        ' are queued first within a pass.
        Dim query As String =
            "     SELECT * " &
            "  FROM CABECERA_DOCUMENTO WITH (NOLOCK) " &
            " WHERE FLAG_GENERACION_COLAS = 'NO' " &
            " ORDER BY IDTRANSACCION ASC"

        Using conn As New SqlConnection(_conexion)
            Using cmd As New SqlCommand(query, conn)
                ' CommandTimeout is in seconds, so this value is far longer than the one-minute
                ' interval.
                cmd.CommandTimeout = 100000000
                Using da As New SqlDataAdapter(cmd)
                    Dim dt As New DataTable
                    da.Fill(dt)
                    Return dt
                End Using
            End Using
        End Using

    End Function

    ''' <summary>
    ''' Inserta el resultado en la tabla local QUEUE_MQ y luego actualiza
    ''' CABECERA_DOCUMENTO.FLAG_GENERACION_COLAS = 'OK' dentro de una misma transacción SQL.
    ''' Si falla el INSERT en QUEUE_MQ no marca la tabla de cabecera.
    ''' </summary>
    Private Function InsertarQueueLocalYActualizarFlag(idTransaccion As Integer, queue As String, txt As String, maquina As String, idorder As String, groupValue As String, hash As String) As Boolean

        ' The duplicate check, the insert and the flag update share one connection and one
        ' transaction, so either all of them commit or none do.
        Using conn As New SqlConnection(_conexion)
            conn.Open()

            Using tran As SqlTransaction = conn.BeginTransaction()

                Try
                    Dim yaExiste As Integer = 0

                    ' The duplicate test uses queue name plus idorder, not the hash. When a row
                    ' already exists, the insert is skipped but the header is still flagged 'OK',
                    ' so a re-run never creates a second queue row for the same order.
                    Using cmdBuscar As New SqlCommand(
                        " Select COUNT(1) " &
                        " FROM QUEUE_MQ WITH (NOLOCK) " &
                        "  WHERE [queue] = @queue " &
                        "   AND idorder = @idorder", conn, tran)

                        cmdBuscar.Parameters.Add("@queue", SqlDbType.VarChar, 150).Value = queue
                        cmdBuscar.Parameters.Add("@idorder", SqlDbType.VarChar, 80).Value = idorder

                        yaExiste = Convert.ToInt32(cmdBuscar.ExecuteScalar())
                    End Using

                    If yaExiste = 0 Then
                        Using cmdInsert As New SqlCommand(" " &
                            " INSERT INTO QUEUE_MQ " &
                            "   ( " &
                            "     [queue], " &
                            "   fecha, " &
                            "   txt, " &
                            "   MAQUINA, " &
                            "   idqueue,  " &
                            "   estado, " &
                            "   IDECOMMERCE,  " &
                            "   tipo, " &
                            "   idorder, " &
                            "   [group], " &
                            "   validado, " &
                            "  IDHASH " &
                            " ) " &
                            " VALUES " &
                            "  ( " &
                            "   @queue,  " &
                            "   GETDATE(), " &
                            "   @txt, " &
                            "   @maquina, " &
                            "   @idqueue, " &
                            "   @estado, " &
                            "   @idecommerce, " &
                            "   @tipo, " &
                            "   @idorder, " &
                            "   @group, " &
                            "   @validado, " &
                            "   @idhash" &
                            "  ) ", conn, tran)

                            cmdInsert.Parameters.Add("@queue", SqlDbType.VarChar, 150).Value = queue
                            cmdInsert.Parameters.Add("@txt", SqlDbType.VarChar).Value = txt
                            cmdInsert.Parameters.Add("@maquina", SqlDbType.VarChar, 100).Value = maquina
                            cmdInsert.Parameters.Add("@idqueue", SqlDbType.VarChar, 20).Value = "2"
                            cmdInsert.Parameters.Add("@estado", SqlDbType.VarChar, 20).Value = "24"
                            cmdInsert.Parameters.Add("@idecommerce", SqlDbType.VarChar, 20).Value = "0"
                            cmdInsert.Parameters.Add("@tipo", SqlDbType.VarChar, 20).Value = "1"
                            cmdInsert.Parameters.Add("@idorder", SqlDbType.VarChar, 80).Value = idorder
                            cmdInsert.Parameters.Add("@group", SqlDbType.VarChar, 20).Value = groupValue
                            cmdInsert.Parameters.Add("@validado", SqlDbType.VarChar, 20).Value = "NO"
                            cmdInsert.Parameters.Add("@idhash", SqlDbType.VarChar, 100).Value = hash
                            cmdInsert.CommandTimeout = 100000000

                            cmdInsert.ExecuteNonQuery()
                        End Using
                    End If

                    ' Runs whether or not a row was inserted. If no header has this IDTRANSACCION,
                    ' zero rows change and the commit still returns True.
                    Using cmdFlag As New SqlCommand(
                        " UPDATE CABECERA_DOCUMENTO " &
                        " SET FLAG_GENERACION_COLAS = 'OK' " &
                        " WHERE IDTRANSACCION = @idTransaccion", conn, tran)

                        cmdFlag.Parameters.Add("@idTransaccion", SqlDbType.Int).Value = idTransaccion
                        cmdFlag.CommandTimeout = 100000000
                        cmdFlag.ExecuteNonQuery()
                    End Using

                    tran.Commit()
                    Return True

                Catch ex As Exception
                    Try
                        tran.Rollback()
                    Catch
                    End Try

                    EscribirLog("ERROR INSERTANDO QUEUE_MQ LOCAL | IDTRANSACCION: " & idTransaccion & " | IDORDER: " & idorder & " | " & ex.Message)
                    Return False
                End Try

            End Using
        End Using

    End Function

    ''' <summary>
    ''' Looks for a public property first and then a public field with the exact given name, and
    ''' returns its trimmed ToString. A missing member, a Nothing value or any reflection exception
    ''' all yield "".
    ''' </summary>
    Private Function ObtenerPropiedad(objeto As Object, nombrePropiedad As String) As String
        Try
            Dim propInfo = objeto.GetType().GetProperty(nombrePropiedad)
            If propInfo IsNot Nothing Then
                Dim valor = propInfo.GetValue(objeto, Nothing)
                If valor Is Nothing Then Return ""
                Return valor.ToString().Trim()
            End If

            Dim fieldInfo = objeto.GetType().GetField(nombrePropiedad)
            If fieldInfo IsNot Nothing Then
                Dim valor = fieldInfo.GetValue(objeto)
                If valor Is Nothing Then Return ""
                Return valor.ToString().Trim()
            End If
        Catch
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Nothing is hashed as an empty string. The 16-byte MD5 of the UTF-8 bytes becomes 32
    ''' lowercase hex characters, because each byte is formatted as "x2".
    ''' </summary>
    Private Function GetMd5Hash(input As String) As String
        If input Is Nothing Then input = ""
        Using md5Hasher As MD5 = MD5.Create()
            Dim data As Byte() = md5Hasher.ComputeHash(Encoding.UTF8.GetBytes(input))
            Dim sBuilder As New StringBuilder()
            For i As Integer = 0 To data.Length - 1
                sBuilder.Append(data(i).ToString("x2"))
            Next
            Return sBuilder.ToString()
        End Using
    End Function

    ''' <summary>
    ''' Appends to a per-day file in a logs folder under the application base directory, creating
    ''' the folder on first use. Any I/O error is swallowed so that logging never interrupts
    ''' processing.
    ''' </summary>
    Private Sub EscribirLog(mensaje As String)
        Try
            Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "logs")
            If Not Directory.Exists(carpeta) Then
                Directory.CreateDirectory(carpeta)
            End If

            Dim archivo As String = Path.Combine(carpeta, "colas_ventas_local_" & DateTime.Now.ToString("yyyyMMdd") & ".log")
            Dim linea As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " | " & mensaje
            File.AppendAllText(archivo, linea & Environment.NewLine, Encoding.UTF8)
        Catch
        End Try
    End Sub

End Class
