' A modal picker that finds a sales document (invoice, receipt, credit note or ticket) held at the
' central site and returns it to the caller. The caller sets Codigo_Documento, and optionally
' cobranza and FlagDocManual, before showing the form. Load sets the caption and starts a
' background worker that loads the selectable series. The worker's completion handler binds the
' series and shows the right number editor. Aceptar looks up the typed series and number, while
' Buscar opens a search form over a connection built from the central site record. On success,
' series, number, code and transaction id are copied into the public properties and Tag is set to
' "1"; cancelling sets it to "0".
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class FacturaBoletaNotaCreditoRemoto
    ''' <summary>
    ''' Holds the header returned by the last lookup in Aceptar; its fields are copied into the
    ''' properties only when the lookup succeeds.
    ''' </summary>
    Dim BE As New DocumentoVenta_BE
    Dim BE_Sede As New Sede_Central_BE
    ''' <summary>
    ''' Filled on the worker thread by CargarDatos_Inicio and read on the UI thread by
    ''' CargarDatos_Fin, which treats Nothing as a lost connection.
    ''' </summary>
    Dim TB_Serie As DataTable

    ''' <summary>
    ''' Parts of the central site connection; only Con_SC is used outside Validar_SedeCentral, and
    ''' it is handed to the search forms.
    ''' </summary>
    Dim Server_SC As String
    Dim DB_SC As String
    Dim Usuario_SC As String
    Dim PWD_SC As String
    Dim Con_SC As String

#Region "Propiedades"
    Private _idtransaccion As Integer
    Public Property idtransaccion() As Integer
        Get
            Return _idtransaccion
        End Get
        Set(ByVal value As Integer)
            _idtransaccion = value
        End Set
    End Property
    Private _tipo_doc_ref As String
    Public Property tipo_doc_ref() As String
        Get
            Return _tipo_doc_ref
        End Get
        Set(ByVal value As String)
            _tipo_doc_ref = value
        End Set
    End Property
    ''' <summary>
    ''' When "S", CargarDatos_Inicio chooses the series source by the credit-note codes; otherwise
    ''' it chooses by the boleta and factura ticket codes.
    ''' </summary>
    Private _cobranza As String
    Public Property cobranza() As String
        Get
            Return _cobranza
        End Get
        Set(ByVal value As String)
            _cobranza = value
        End Set
    End Property
    Private _Codigo_Documento As String
    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal Value As String)
            _Codigo_Documento = Value
        End Set
    End Property
    ''' <summary>
    ''' Read by Aceptar's keyboard path: Nothing or "N" selects the 024/025/026 code pairs, and any
    ''' other value selects the 001/002/003 pairs.
    ''' </summary>
    Private _FlagDocManual As String
    Public Property FlagDocManual() As String
        Get
            Return _FlagDocManual
        End Get
        Set(ByVal Value As String)
            _FlagDocManual = Value
        End Set
    End Property
    Private _Numero_Serie As Integer
    Public Property Numero_Serie() As Integer
        Get
            Return _Numero_Serie
        End Get
        Set(ByVal Value As Integer)
            _Numero_Serie = Value
        End Set
    End Property
    Private _Numero_Documento As Integer
    Public Property Numero_Documento() As Integer
        Get
            Return _Numero_Documento
        End Get
        Set(ByVal Value As Integer)
            _Numero_Documento = Value
        End Set
    End Property
#End Region
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub
    Private Sub Tran_VentaRapida_NC_D1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub
    ''' <summary>
    ''' Shown can fire before the worker has bound the series table, so CargarDatos_Fin sets
    ''' ItemIndex to 0 again after binding.
    ''' </summary>
    Private Sub Tran_VentaRapida_NotaCredito_B_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        cbSerie.ItemIndex = 0
    End Sub
    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        ' The connection string is rebuilt on every search, so it always reflects the current
        ' central site record.
        Validar_SedeCentral()
        ' Only "003" opens the credit-note search; every other code, including "069", uses the
        ' invoice and receipt search.
        If Codigo_Documento = "003" Then
            Buscar_NC()
        Else
            Buscar_FT_BV()
        End If
    End Sub
    ''' <summary>
    ''' Runs on a pool thread and only fills TB_Serie; all control updates wait for
    ''' RunWorkerCompleted on the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        CargarDatos_Fin()
    End Sub
    Sub Validar_SedeCentral()
        Server_SC = ""
        DB_SC = ""
        Usuario_SC = ""
        PWD_SC = ""

        ' Each stored value passes through Definiciones.ClaveMostrar before it is joined into the
        ' connection string.
        BE_Sede = Sede_Central_BL.Obtener
        Server_SC = Definiciones.ClaveMostrar(BE_Sede.Server)
        DB_SC = Definiciones.ClaveMostrar(BE_Sede.DB)
        Usuario_SC = Definiciones.ClaveMostrar(BE_Sede.Usuario)
        PWD_SC = Definiciones.ClaveMostrar(BE_Sede.PWD)
        Con_SC = "Data Source=" & Server_SC & ";Initial Catalog=" & DB_SC & ";User Id=" & Usuario_SC & ";Password=" & PWD_SC & ";"
    End Sub
    Sub CargarDatos()

        ' The fixed codes are tested before the configured ticket codes, so a ticket setting equal
        ' to one of them gets the fixed caption; an unmatched code leaves the caption unchanged.
        If _Codigo_Documento = "003" Then
            lbReferencia.Caption = "Nota de Credito - Remoto"
            Me.Text = "Nota de Credito - Remoto"
        ElseIf _Codigo_Documento = "001" Then
            lbReferencia.Caption = "Factura - Remoto"
            Me.Text = "Factura - Remoto"
        ElseIf _Codigo_Documento = "002" Then
            lbReferencia.Caption = "Boleta de Venta - Remoto"
            Me.Text = "Boleta de Venta - Remoto"
        ElseIf _Codigo_Documento = "067" Then
            lbReferencia.Caption = "Comprobante Factura - Remoto"
            Me.Text = "Comprobante Factura - Remoto"
        ElseIf _Codigo_Documento = "068" Then
            lbReferencia.Caption = "Comprobante Boleta - Remoto"
            Me.Text = "Comprobante Boleta - Remoto"
        ElseIf _Codigo_Documento = "069" Then
            lbReferencia.Caption = "Comprobante Nota de Crédito - Remoto"
            Me.Text = "Comrpobante Nota de Crédito - Remoto"
        ElseIf Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Then
            lbReferencia.Caption = "Ticket Boleta - Remoto"
            Me.Text = "Ticket Boleta - Remoto"
        ElseIf Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
            lbReferencia.Caption = "Ticket Factura - Remoto"
            Me.Text = "Ticket Factura - Remoto"
        End If
        txtNumero.EditValue = ""

        ' The series load runs in the background, so Load returns before cbSerie has a data
        ' source.
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Sub CargarDatos_Inicio()
        ' Every branch excludes series of the local branch taken from the idsucursal setting, and
        ' a null idsucursal counts as 0. The flag_pos='S' source serves the ticket and comprobante
        ' codes; all other codes use Documento_Serie_BL.Lista_CB.
        If cobranza = "S" Then
            If Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_notacredito") Or Codigo_Documento = "069" Then
                TB_Serie = CuentaBanco_BL.series(Codigo_Documento, "flag_pos='S'  and isnull(idsucursal,0)<>'" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'")
            Else
                TB_Serie = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "isnull(a.idsucursal,0)<>'" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            End If
        Else

            If Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Or Codigo_Documento = "068" Or Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Or Codigo_Documento = "067" Then
                TB_Serie = CuentaBanco_BL.series(Codigo_Documento, "flag_pos='S'  and isnull(idsucursal,0)<>'" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'")
            Else
                TB_Serie = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "isnull(a.idsucursal,0)<>'" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            End If
        End If
    End Sub
    Sub CargarDatos_Fin()
        ' A missing table is reported as a lost connection and the form closes through Salir with
        ' Tag "0".
        If TB_Serie Is Nothing Then
            AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central", "error", My.Resources.problema)
            Salir()
        Else
            ' Adds the comprobante series of the same family, excluding a fixed set of branches
            ' and the local one. For example, code "025" lists its own series plus those of "068".
            ' Other codes leave T_NC empty, so the merge adds nothing.
            Dim T_NC As New DataTable
            If Codigo_Documento = "025" Or Codigo_Documento = "068" Then
                T_NC = Documento_Serie_BL.Lista_CB("068", "a.idsucursal not in ( 1, 23, 27, 48 ) and a.idsucursal<>'" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            ElseIf Codigo_Documento = "024" Or Codigo_Documento = "067" Then
                T_NC = Documento_Serie_BL.Lista_CB("067", "a.idsucursal not in ( 1, 23, 27, 48 ) and a.idsucursal<>'" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            ElseIf Codigo_Documento = "026" Or Codigo_Documento = "069" Then
                T_NC = Documento_Serie_BL.Lista_CB("069", "a.idsucursal not in ( 1, 23, 27, 48 ) and a.idsucursal<>'" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            End If

            ' DataTable.Merge appends T_NC's rows to TB_Serie, so the combo lists both families
            ' together.
            TB_Serie.Merge(T_NC)
            cbSerie.Properties.DataSource = TB_Serie
            cbSerie.ItemIndex = 0
        End If

        ' Aceptar reads the same setting to decide which editor holds the number, so the two must
        ' agree.
        If CBool(System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            txtNumero_TouchPanel.Visible = True
            txtNumero.Visible = False
            txtNumero_TouchPanel.EditValue = 0
            txtNumero_TouchPanel.Focus()
        Else
            txtNumero.Visible = True
            txtNumero_TouchPanel.Visible = False
            txtNumero.EditValue = 0
            txtNumero.Focus()
        End If
    End Sub
    Sub Aceptar()
        If CBool(System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel")) Then
            ' A missing series or a zero number is rejected before any query runs.
            If cbSerie.EditValue = Nothing Or txtNumero_TouchPanel.EditValue = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese el Nº de Documento", "error", My.Resources.problema)
                cbSerie.Focus()
                Return
            End If
            Try
                ' The touch path looks up the code unchanged and only excludes state '05'; any
                ' exception is shown as a lost connection.
                BE = DocumentoVenta_BL.ObtenerCabecera_Documento(_Codigo_Documento, txtNumero_TouchPanel.EditValue, cbSerie.EditValue, "CODIGO_ESTADO<>'05'")
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central, vuelva a intentarlo", "error", My.Resources.problema)
                Return
            End Try
            ' A returned header with Numero_Documento 0 means no document matched.
            If BE.Numero_Documento = 0 Then
                AlertControl1.Show(Me, "Error", "El Nº de Documento no existe", "error", My.Resources.problema)
                txtNumero_TouchPanel.Focus()
                Return
            End If
            ' For "003", the document must still have a positive balance; for example, Saldo 0 is
            ' rejected.
            If _Codigo_Documento = "003" Then
                If BE.Saldo <= 0 Then
                    AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                    txtNumero_TouchPanel.Focus()
                    Return
                End If
            End If

        Else
            If cbSerie.EditValue = Nothing Or txtNumero.EditValue = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese el Nº de Documento", "error", My.Resources.problema)
                cbSerie.Focus()
                Return
            End If

            ' Saved because _Codigo_Documento is temporarily overwritten with a two-code string
            ' below.
            Dim Codigo_Original As String = _Codigo_Documento
            Try
                ' The code becomes a pair joined by ','. For example, "068" with FlagDocManual "N"
                ' gives "025','068", and any code outside the first two pairs falls to the third
                ' pair.
                If IsNothing(FlagDocManual) Or FlagDocManual = "N" Then
                    If _Codigo_Documento = "026" Or Codigo_Documento = "069" Then
                        _Codigo_Documento = "026', '069"
                    ElseIf _Codigo_Documento = "025" Or _Codigo_Documento = "068" Then
                        _Codigo_Documento = "025','068"
                    Else
                        _Codigo_Documento = "024','067"
                    End If
                Else
                    If _Codigo_Documento = "003" Or Codigo_Documento = "069" Then
                        _Codigo_Documento = "003', '069"
                    ElseIf _Codigo_Documento = "002" Or _Codigo_Documento = "068" Then
                        _Codigo_Documento = "002','068"
                    Else
                        _Codigo_Documento = "001','067"
                    End If
                End If
                ' Credit-note pairs also require TIPO_NOTACREDITO = 1, which the not-found message
                ' describes as a garment exchange ("Cambio de Prenda").
                If Codigo_Documento = "003', '069" Or Codigo_Documento = "026', '069" Then
                    BE = DocumentoVenta_BL.ObtenerCabecera_Documento(_Codigo_Documento, txtNumero.EditValue, cbSerie.EditValue, "CODIGO_ESTADO<>'05' AND TIPO_NOTACREDITO = 1 ")
                Else
                    BE = DocumentoVenta_BL.ObtenerCabecera_Documento(_Codigo_Documento, txtNumero.EditValue, cbSerie.EditValue, "CODIGO_ESTADO<>'05' ")
                End If

                ' Takes the code of the document actually found, so the caller learns which member
                ' of the pair matched.
                _Codigo_Documento = BE.Codigo_Documento
            Catch ex As Exception
                ' Restores the code on failure so that a retry builds the pair from the original
                ' code again.
                _Codigo_Documento = Codigo_Original
                AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central, vuelva a intentarlo", "error", My.Resources.problema)
                Return
            End Try
            If BE.Numero_Documento = 0 Then
                _Codigo_Documento = Codigo_Original
                AlertControl1.Show(Me, "Error", "El Nº de Documento no existe o no es por Cambio de Prenda", "error", My.Resources.problema)
                txtNumero.Focus()
                Return
            End If
            ' This check uses the found document's code, so it applies only when the match was
            ' "003".
            If _Codigo_Documento = "003" Then
                If BE.Saldo <= 0 Then
                    AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                    txtNumero.Focus()
                    Return
                End If
            End If

        End If

        ' Both paths converge here. The caller reads these properties after seeing Tag "1".
        _Numero_Serie = BE.Numero_Serie
        _Numero_Documento = BE.Numero_Documento
        idtransaccion = BE.Idtransaccion
        tipo_doc_ref = BE.tipo_doc
        Me.Tag = "1"
        Me.Close()
    End Sub
    Sub Salir()
        ' Tag "0" tells the caller that nothing was chosen.
        Me.Tag = "0"
        Me.Close()
    End Sub
    Sub Buscar_NC()
        ' Searches credit notes over the central connection. On Tag "1", it copies series, number,
        ' code and manual flag, then closes with success without going through Aceptar.
        Dim frm As New NotaCreditoRemoto
        frm.Con = Con_SC
        frm.ShowDialog()
        If frm.Tag = "1" Then
            _Numero_Serie = frm.Numero_Serie
            _Numero_Documento = frm.Numero_Documento
            _Codigo_Documento = frm.Codigo_Documento
            _FlagDocManual = frm.FlagDocManual
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub
    Sub Buscar_FT_BV()
        ' Receives the current code and also returns idtransaccion; on Tag "1", this form closes
        ' with success.
        Dim frm As New FacturaBoletaRemoto
        frm.Con = Con_SC
        frm.Codigo_Documento = Codigo_Documento
        frm.ShowDialog()
        If frm.Tag = "1" Then
            _Numero_Serie = frm.Numero_Serie
            _Numero_Documento = frm.Numero_Documento
            _Codigo_Documento = frm.Codigo_Documento
            _FlagDocManual = frm.FlagDocManual
            idtransaccion = frm.idtransaccion
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub
End Class
