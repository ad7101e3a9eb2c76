' Util: the screens' shared helpers (audit window, confirmations, locked periods, report
' launch from a stored template, entity filling, RUC lookup, test mail). The class itself is
' missing from the project; it is written here from its callers (a class of shared members, so that
' its names do not reach the whole namespace as a module's would: LiberarMemoria.Liberar must still find
' the Utilitarios module).
Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public NotInheritable Class Util

    ''' <summary>Shows the audit trail of a record (Ver_Auditoria) as a dialog.</summary>
    Public Shared Sub Auditoria(ByVal IdAuditoria As Object)
        Dim frm As New Ver_Auditoria
        frm.Id_Registro = CInt(IdAuditoria)
        frm.ShowDialog()
    End Sub

    ''' <summary>Asks a Yes/No question; True when the user answers Yes.</summary>
    Public Shared Function confirmacion(ByVal Titulo As String, ByVal Mensaje As String) As Boolean
        Return MessageBox.Show(Mensaje, Titulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
    End Function

    ''' <summary>Asks before leaving an edit screen; True when the user confirms.</summary>
    Public Shared Function SalirFormulario() As Boolean
        Return confirmacion("Pregunta", "¿Esta seguro de salir?")
    End Function

    ''' <summary>
    ''' True when the month of Fecha is closed for the warehouse book (setting codigo_libro_almacen)
    ''' in the accounting period closures.
    ''' </summary>
    Public Shared Function validaPeriodo(ByVal Fecha As Object) As Boolean
        Dim f As Date = CDate(Fecha)
        Return Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(f.Year, f.Month, ConfigurationManager.AppSettings("codigo_libro_almacen")) = "S"
    End Function

    ''' <summary>
    ''' As validaPeriodo; with flag_bloqueo_periodo_dia = "S" any day before today is locked too.
    ''' </summary>
    Public Shared Function validaPeriodoDia(ByVal Fecha As Object) As Boolean
        Dim f As Date = CDate(Fecha)
        If ConfigurationManager.AppSettings("flag_bloqueo_periodo_dia") = "S" AndAlso f.Date < Date.Today Then Return True
        Return validaPeriodo(f)
    End Function

    Public Shared Sub LiberarMemoria()
        Global.Utilitarios.LiberarMemoria.Liberar()
    End Sub

    ''' <summary>
    ''' Copies the first row of Tabla onto the entity's writable properties of the same name
    ''' (case ignored); DBNull columns are left as they are.
    ''' </summary>
    Public Shared Sub llenaEntidad(ByVal Entidad As Object, ByVal Tabla As DataTable)
        If Tabla Is Nothing OrElse Tabla.Rows.Count = 0 Then Exit Sub
        Dim fila As DataRow = Tabla.Rows(0)
        For Each p As PropertyInfo In Entidad.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If Not p.CanWrite OrElse p.GetIndexParameters().Length > 0 OrElse Not Tabla.Columns.Contains(p.Name) Then Continue For
            Dim valor As Object = fila(p.Name)
            If IsDBNull(valor) Then Continue For
            Dim tipo As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
            If tipo IsNot GetType(Object) AndAlso Not tipo.IsInstanceOfType(valor) Then
                valor = Convert.ChangeType(valor, tipo)
            End If
            p.SetValue(Entidad, valor, Nothing)
        Next
    End Sub

    ''' <summary>Copies every readable and writable property of Origen onto Destino and returns Destino.</summary>
    Public Shared Function clonaEntidad(ByVal Origen As Object, ByVal Destino As Object) As Object
        For Each p As PropertyInfo In Origen.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If p.CanRead AndAlso p.CanWrite AndAlso p.GetIndexParameters().Length = 0 Then
                p.SetValue(Destino, p.GetValue(Origen, Nothing), Nothing)
            End If
        Next
        Return Destino
    End Function

    ''' <summary>
    ''' Prints Datos with the report layout stored as template IdPlantilla (or with the layout file
    ''' Archivo when one is given and exists), filling the report parameters named in Parametros;
    ''' without Datos the report reads its own connection.
    ''' Returns "" when the preview was shown, otherwise the reason it was not.
    ''' </summary>
    Public Shared Function launchReport(ByVal Parametros As Hashtable, ByVal Datos As DataTable, ByVal IdPlantilla As Integer, ByVal NombreTabla As String,
                                 ByVal Reporte As DevExpress.XtraReports.UI.XtraReport, ByVal Archivo As String) As String
        If Not String.IsNullOrEmpty(Archivo) AndAlso File.Exists(Archivo) Then
            Reporte.LoadLayout(Archivo)
        Else
            Dim Plantilla As String = Plantilla_BL.traerPlantilla(IdPlantilla, "S")
            If String.IsNullOrEmpty(Plantilla) Then
                Return "Debe crear un plantilla para este documento antes de la impresión, no puede continuar."
            End If
            Dim rutatemp As String = Path.GetTempFileName() & "_repx"
            File.WriteAllText(rutatemp, Plantilla)
            Reporte.LoadLayout(rutatemp)
        End If
        If Datos IsNot Nothing Then
            ' The layouts bind to NombreTabla of a data set, as the typed data sets they were made with.
            Dim ds As New DataSet()
            Dim tabla As DataTable = Datos.Copy()
            tabla.TableName = NombreTabla
            ds.Tables.Add(tabla)
            Reporte.DataSource = ds
            Reporte.DataMember = NombreTabla
        End If
        If Parametros IsNot Nothing Then
            For Each k As DictionaryEntry In Parametros
                Dim p = Reporte.Parameters(CStr(k.Key))
                If p IsNot Nothing Then p.Value = k.Value
            Next
        End If
        Reporte.RequestParameters = False
        Reporte.ShowPreview()
        Return ""
    End Function

    ''' <summary>Opens the screen as a child of the main window (or on its own when there is none).</summary>
    Public Shared Sub launchRibbon(ByVal Padre As Form, ByVal Formulario As Form)
        If Padre IsNot Nothing Then Formulario.MdiParent = Padre
        Formulario.Show()
    End Sub

    ''' <summary>
    ''' Looks a RUC up in the taxpayer query service named by the setting url_consulta_ruc (the RUC
    ''' is appended to it) and returns its JSON fields (razon_social, nombres, direccion ...).
    ''' Throws when the service is not configured or does not answer.
    ''' </summary>
    Public Shared Function buscarRucSunat(ByVal Ruc As Object) As Hashtable
        Dim url As String = ConfigurationManager.AppSettings("url_consulta_ruc")
        If String.IsNullOrEmpty(url) Then Throw New InvalidOperationException("Consulta RUC no configurada (url_consulta_ruc).")
        Dim texto As String
        Using cliente As New System.Net.WebClient()
            cliente.Encoding = System.Text.Encoding.UTF8
            texto = cliente.DownloadString(url & Uri.EscapeDataString(CStr(Ruc)))
        End Using
        Dim resultado As New Hashtable
        For Each par In Newtonsoft.Json.Linq.JObject.Parse(texto).Properties()
            resultado(par.Name) = If(par.Value.Type = Newtonsoft.Json.Linq.JTokenType.Null, "", par.Value.ToString())
        Next
        Return resultado
    End Function

    ''' <summary>Sends a test mail with the given SMTP settings; returns the outcome as text.</summary>
    Public Shared Function mensajePrueba(ByVal Servidor As Object, ByVal Puerto As Object, ByVal Usuario As Object, ByVal Clave As Object,
                                  ByVal Ssl As Object, ByVal Destino As Object) As String
        Try
            Using cliente As New System.Net.Mail.SmtpClient(CStr(Servidor), CInt(Puerto))
                cliente.EnableSsl = (CStr(Ssl) = "S" OrElse CStr(Ssl) = "True")
                cliente.Credentials = New System.Net.NetworkCredential(CStr(Usuario), CStr(Clave))
                cliente.Send(CStr(Usuario), CStr(Destino), "Mensaje de prueba", "Mensaje de prueba enviado desde el sistema.")
            End Using
            Return "Mensaje enviado a " & CStr(Destino)
        Catch ex As Exception
            Return "No se envio el mensaje: " & ex.Message
        End Try
    End Function

End Class
