' Exports a chosen set of database tables to delimited text files, zips them and records the
' shipment, all from a form. The button handler copies the chosen type and shipment number into
' fields and starts a background worker, which runs ProcesarData. ProcesarData reads the table
' list, which also sets the name suffix, then exports each table in parallel and zips the folder.
' Only when no table failed does it call RegistrarEnvio. Every database call builds its connection
' string through Conexion.
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports Ionic.Zip
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports Microsoft.Practices.EnterpriseLibrary.Data.Sql
Imports System.Data.SqlClient
Imports System.Threading.Tasks
Imports System.ComponentModel


Public Class ExportData

    ''' <summary>
    ''' Set by TraerSentencias and read afterwards by ProcesarData for folder and zip names, so the
    ''' query must run before the paths are built.
    ''' </summary>
    Dim sufijo As String = ""
    ''' <summary>
    ''' TIPO and NUMERO_ENVIO are copied from the controls on the UI thread so the worker never
    ''' reads the controls.
    ''' </summary>
    Dim TIPO As String = ""
    Dim NUMERO_ENVIO As String = ""

    Private mINI As cIniArray = New cIniArray

    ''' <summary>
    ''' Read again from Update.ini on every access, so each path built in ProcesarData reflects the
    ''' file at that moment.
    ''' </summary>
    Private ReadOnly Property RutaBase As String
        Get
            Return mINI.IniGet("C:\Torberio-Data\Update.ini", "Configuracion", "RUTA", "")
        End Get
    End Property


    ''' <summary>
    ''' "LOCAL" reads SERVER_LOCAL; any other value, such as the "CENTRAL" used throughout this
    ''' form, reads SERVER_REMOTO. Pooling is off, so each call opens a fresh physical connection.
    ''' </summary>
    Function Conexion(ByVal PC As String) As String

        Dim resultado As String = ""

        If PC = "LOCAL" Then

            resultado = mINI.IniGet("C:\Torberio-Data\Conx.ini", "Configuracion", "SERVER_LOCAL", "")

            Return "Pooling=false;Data Source=" + resultado + ";Initial Catalog=torberio_faro;User Id=sa;Password=<password>;"
        Else

            resultado = mINI.IniGet("C:\Torberio-Data\Conx.ini", "Configuracion", "SERVER_REMOTO", "")
            Return "Pooling=false;Data Source=" + resultado + ";Initial Catalog=torberio_faro;User Id=sa;Password=<password>;"
        End If

    End Function

    ''' <summary>
    ''' Writes one header line of bare column names, then one line per row with every value in
    ''' double quotes. Any exception returns False without detail, which ProcesarData turns into a
    ''' table error.
    ''' </summary>
    Private Function ExportarReaderTXT(ByVal sql As String, ByVal archivo As String, ByVal separador As Char) As Boolean
        Try

            Using connection = New SqlConnection(Conexion("CENTRAL"))
                connection.Open()
                Using cmd = New SqlCommand(sql, connection)
                    cmd.CommandTimeout = 100000000
                    Using reader = cmd.ExecuteReader()
                        ' The False argument overwrites an existing file rather than appending.
                        Using sw = New StreamWriter(archivo, False, Encoding.Default, 65536)

                            Dim fieldCount = reader.FieldCount
                            Dim headers = New List(Of String)
                            For i As Integer = 0 To fieldCount - 1
                                headers.Add(reader.GetName(i))
                            Next
                            sw.WriteLine(String.Join(CStr(separador), headers))

                            Dim sb = New StringBuilder(4096)

                            While reader.Read()
                                sb.Clear()
                                For i As Integer = 0 To fieldCount - 1
                                    Dim valor As String = ""
                                    If Not reader.IsDBNull(i) Then
                                        ' Commas and both quote characters are removed so a value
                                        ' cannot break the quoting or the comma split. For
                                        ' example, 1,250.5 is written as "1250.5". A DBNull value
                                        ' is written as "".
                                        valor = reader.GetValue(i).ToString().Replace(",", "").Replace("'", "").Replace("""", "")

                                    End If
                                    sb.Append("""").Append(valor).Append("""")
                                    If i < fieldCount - 1 Then
                                        sb.Append(separador)
                                    End If
                                Next
                                sw.WriteLine(sb.ToString())
                            End While
                        End Using
                    End Using
                End Using
            End Using
            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function
    ''' <summary>
    ''' An empty number shows a message and starts nothing. Otherwise the button stays disabled
    ''' until RunWorkerCompleted re-enables it, which stops a second run on the same worker.
    ''' </summary>
    Private Sub btnProcesarData_Click(sender As Object, e As EventArgs) Handles btnProcesarData.Click

        If TXTvALOR.Text = "" Then

            MsgBox("INGRESAR EL NUMERO DE ENVIO")

        Else

            btnProcesarData.Enabled = False
            TIPO = CStr(cboTipo.EditValue)
            NUMERO_ENVIO = TXTvALOR.Text
            BackgroundWorker1.RunWorkerAsync()

        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Any exception thrown here reaches RunWorkerCompleted as e.Error.
    ''' </summary>
    Sub ProcesarData()

        Dim carpeta, RutaZip As String
        Dim Hoy As String = Now.ToString("yyyyMMdd")
        Dim dt As DataTable = TraerSentencias(TIPO)

        Dim numero As Integer = 0
        ' If the text does not parse, numero stays 0 and the suffix becomes "00". The "00" format
        ' pads to at least two digits: "7" gives "07" and "123" stays "123".
        Integer.TryParse(NUMERO_ENVIO, numero)
        Dim correlativo As String = numero.ToString("00")

        ' The result looks like RutaBase\TXT\torberio_faro_<yyyyMMdd>_DIARIO_07\. The zip below
        ' uses the same name.
        carpeta = RutaBase + "\TXT\" + "torberio_faro_" + Hoy + "_" + sufijo + "_" + correlativo + "\"
        RutaZip = RutaBase + "\ZIP\" + "torberio_faro_" + Hoy + "_" + sufijo + "_" + correlativo + ".zip"


        ' An existing folder for the same day, type and number stops the run. The worker then
        ' finishes without error, so "PROCESO TERMINADO" is also shown.
        If Directory.Exists(carpeta) Then

            MsgBox("EL ENVIO YA EXISTE, VERIFICA QUE ESTE CORRECTO LO QUE VAS HA HACER...!!")

        Else

            Directory.CreateDirectory(carpeta)
            Dim huboError As Boolean = False
            Dim opt = New ParallelOptions()
            opt.MaxDegreeOfParallelism = System.Environment.ProcessorCount
            ' Each row of the table list is exported on its own thread with its own connection and
            ' writes its own TABLA.txt file.
            Parallel.ForEach(dt.AsEnumerable(), opt, Sub(fila)
                                                         Try
                                                             Dim tabla As String
                                                             Dim sql As String
                                                             Dim archivo As String
                                                             tabla = fila("TABLA").ToString()
                                                             sql = fila("SENTENCIA").ToString()
                                                             archivo = carpeta + tabla + ".txt"
                                                             ' The @idSucursal placeholder is replaced as text
                                                             ' with 0, not bound as a parameter.
                                                             If Not ExportarReaderTXT(sql.Replace("@idSucursal", "0"), archivo, ","c) Then
                                                                 Throw New Exception("Error exportando tabla: " & tabla)
                                                             End If
                                                         Catch ex As Exception
                                                             ' Serializes setting the shared flag and showing the
                                                             ' message when several tables fail at once.
                                                             SyncLock Me
                                                                 huboError = True
                                                                 MsgBox("Error exportando tabla: " & fila("TABLA").ToString())
                                                             End SyncLock
                                                         End Try
                                                     End Sub)
            ' Checked only after every table has run. The exception prevents the zip and the
            ' registration, but the folder and any files already written stay on disk.
            If huboError Then
                Throw New Exception("No se genero el envio: hubo errores exportando tablas.")
            End If
            ZipFile.CreateFromDirectory(carpeta, RutaZip)

            RegistrarEnvio(Hoy, "torberio_faro_" + Hoy + "_" + sufijo + "_" + correlativo + ".zip")
        End If
    End Sub

    ''' <summary>
    ''' Runs only after the zip exists. It marks every row of IPTIENDAS as 'OK', since the UPDATE
    ''' has no filter, and inserts the date, the zip name and 'S' in a single batch.
    ''' </summary>
    Private Sub RegistrarEnvio(fecha As String, archivo As String)

        Dim db As New SqlDatabase(Conexion("CENTRAL"))
        Dim Linea As String = "UPDATE IPTIENDAS SET ENVIOS_INFORMACION='OK'; INSERT INTO EXPORT_DATA_FECHAS_ARCHIVOS   VALUES (@fecha,@archivo,'S')"
        Dim cmd As DbCommand
        cmd = db.GetSqlStringCommand(Linea)
        db.AddInParameter(cmd, "@fecha", DbType.String, fecha)
        db.AddInParameter(cmd, "@archivo", DbType.String, archivo)
        cmd.CommandTimeout = 100000000
        db.ExecuteNonQuery(cmd)

    End Sub

    ''' <summary>
    ''' Expects "A", "D", "T" or "M". Any other value leaves Linea empty and leaves sufijo with its
    ''' earlier value. Each case keeps only active rows (CODIGO_ESTADO '01') flagged for that
    ''' shipment type.
    ''' </summary>
    Public Function TraerSentencias(ByVal valor As String) As DataTable

        Dim db As New SqlDatabase(Conexion("CENTRAL"))
        Dim Linea As String = ""

        Select Case valor
            Case "A"
                sufijo = "APERTURA"
                Linea = "select * from EXPORT_DATA_TABLAS WITH(NOLOCK) where CODIGO_ESTADO='01' AND FLAG_APERTURA='S'"
            Case "D"
                sufijo = "DIARIO"
                Linea = "select * from EXPORT_DATA_TABLAS WITH(NOLOCK) where CODIGO_ESTADO='01' AND FLAG_DIARIO='S'"
            Case "T"
                sufijo = "TIPO_CAMBIO"
                Linea = "select * from EXPORT_DATA_TABLAS WITH(NOLOCK) where CODIGO_ESTADO='01' AND FLAG_TIPO_CAMBIO='S'"
            Case "M"
                sufijo = "MOTORES"
                Linea = "select * from EXPORT_DATA_TABLAS WITH(NOLOCK) where CODIGO_ESTADO='01' AND FLAG_MOTORES='S'"
        End Select

        Dim sqlCommand As DbCommand
        sqlCommand = db.GetSqlStringCommand(Linea)
        Return db.ExecuteDataSet(sqlCommand).Tables(0)
    End Function

    ''' <summary>
    ''' Supplies the active shipment types to the combo when the form loads.
    ''' </summary>
    Public Function TraerTipo() As DataTable

        Dim db As New SqlDatabase(Conexion("CENTRAL"))
        Dim sqlCommand As DbCommand
        sqlCommand = db.GetSqlStringCommand("SELECT TIPO, ABREVIATURA FROM EXPORT_DATA_TIPO WHERE ESTADO='S'")
        Return db.ExecuteDataSet(sqlCommand).Tables(0)

    End Function

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ProcesarData()

    End Sub

    ''' <summary>
    ''' Runs back on the UI thread after ProcesarData returns or throws.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        If e.Error IsNot Nothing Then
            MsgBox("ERROR EN EL PROCESO: " & e.Error.Message)
        Else
            MsgBox("PROCESO TERMINADO")
        End If
        btnProcesarData.Enabled = True

    End Sub

    Private Sub ExportarData_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        cboTipo.Properties.DataSource = TraerTipo()

    End Sub

End Class
