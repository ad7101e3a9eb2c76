' Form that, on each TimerReactivar tick, reads queued sale messages through BandejaColas_BL. Each
' message is either marked as already present or deserialized from JSON into a
' DocumentoVentaAsincrono_BE, saved through DocumentoVentaAsincrono_BL, and then marked. The
' form's Load event starts the timer, and each pass stops it and restarts it at the end.
Imports System.Diagnostics
Imports Newtonsoft.Json
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class FrmBandejaVentasTiendas
    Dim dtVentasTiendas As DataTable = New DataTable
    Private Sub FrmBandejaVentasTiendas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TimerReactivar.Start()
    End Sub

    ''' <summary>
    ''' Each row has its own Try, so a bad message is traced and the loop continues. The outer Catch
    ''' discards errors from the listing itself, and in both cases the timer is restarted.
    ''' </summary>
    Public Sub ProcesarVentas()

        Me.TimerReactivar.Stop()

        Try
            dtVentasTiendas = BandejaColas_BL.Listar_Todos_NUEVO()


            For Each row As DataRow In dtVentasTiendas.Rows
                Try
                If IsDBNull(row("IDPERSONA")) Then
                    row("IDPERSONA") = Persona_BL.IdPersonaOnline(row("destination"))
                End If

                ' The idmessage column is read as the idsucursal used in the existence filter,
                ' parsed with the invariant culture.
                Dim idSucursal As Long = Convert.ToInt64(row("idmessage"), Globalization.CultureInfo.InvariantCulture)

                ' Matches CODIGO_DOCUMENTO cast to INT (0 when not numeric), joined with
                ' NUMERO_SERIE and NUMERO_DOCUMENTO, against IDORDER, with single quotes doubled.
                ' For example, '01', 'F001' and '123' give '1F001123', because the INT cast drops
                ' leading zeros.
                If BandejaColas_BL.ExisteAsincrono("idsucursal=" & idSucursal.ToString(Globalization.CultureInfo.InvariantCulture) & " and CONCAT(CONVERT(INT, CASE WHEN IsNumeric(CONVERT(VARCHAR(12), CODIGO_DOCUMENTO)) = 1 then CONVERT(VARCHAR(12), CODIGO_DOCUMENTO) else 0 End),NUMERO_SERIE,NUMERO_DOCUMENTO) = '" & row("IDORDER").ToString().Replace("'", "''") & "'").Rows.Count > 0 Then
                    BandejaColas_BL.ActualizarMQ(row("secuencial"), "26", "2")
                Else
                        Dim idProceso = 0
                        Dim objDocumentoVentaAsincrono = New DocumentoVentaAsincrono_BE
                        ' "&nbsp;" sequences in the message text become plain spaces before the
                        ' JSON is read.
                        objDocumentoVentaAsincrono = JsonConvert.DeserializeObject(Of DocumentoVentaAsincrono_BE)(row("txt").Replace("&nbsp;", " "))
                        Dim objDocumentoVentaAsincronoBL = New DocumentoVentaAsincrono_BL
                        idProceso = objDocumentoVentaAsincronoBL.NuevoComercialAsincrono(objDocumentoVentaAsincrono)

                        ' The row is marked only after NuevoComercialAsincrono returns. If
                        ' deserializing or saving throws, the row stays unmarked and the error is
                        ' traced.
                        BandejaColas_BL.ActualizarMQ(row("secuencial"), "42", "1")
                End If
                Catch exFila As Exception
                    Trace.TraceError("ProcesarVentas secuencial " & row("secuencial").ToString() & ": " & exFila.ToString())
                End Try

            Next
        Catch ex As Exception
        End Try

        Me.TimerReactivar.Start()
    End Sub

    Private Sub TimerReactivar_Tick(sender As Object, e As EventArgs) Handles TimerReactivar.Tick
        Me.ProcesarVentas()
    End Sub
End Class
