' Collects the header of a warehouse guide in a form that the caller configures through its
' properties before showing it. On load, four lookups are filled from business-logic lists. The
' movement and addressee are preselected from the incoming properties, and the series and next
' number are proposed for the warehouse. Choosing an addressee fills the delivery address. Aceptar
' validates the entries, copies the control values back into the same properties, looks up the
' inverse movement in the bound movement table, and closes with Tag "1". So the caller must read
' the properties only after checking Tag.
Imports TelviZo.BusinessLogic

''' <summary>Asks for the header of a warehouse guide (document Codigo_documento of warehouse Idalmacen): date, series and
''' number (proposed from the series of the warehouse's branch), movement (and its inverse), addressee (a person of Tipo_persona; Codigo_auxiliar
''' preselects one), delivery address, carrier, destination warehouse and note. Tag "1" when accepted; the caller reads
''' the properties.</summary>
Public Class CabeceraGuias

    Public Property Idalmacen As Integer
    Public Property Idmovimiento As Integer
    Public Property Idmovimiento_inverso As Integer
    Public Property Codigo_documento As String
    Public Property Tipo_persona As Integer
    Public Property Codigo_auxiliar As Integer
    Public Property Idpersona As Integer
    Public Property Nombre As String
    Public Property Direccion_entrega As String
    Public Property Fecha_emision As Date
    Public Property Numero_serie As Integer
    Public Property Numero_documemto As Integer
    Public Property Idtransportista As Integer
    Public Property Idalmacen_destino As Integer
    Public Property Glosa As String

    ''' <summary>
    ''' Binds a lookup to a table and shows only the display column, with no header and empty text
    ''' when nothing is chosen. Columns.Clear runs first, so repeated calls never stack columns.
    ''' </summary>
    Private Shared Sub Preparar(ByVal cbo As DevExpress.XtraEditors.LookUpEdit, ByVal Tabla As DataTable, ByVal Texto As String, ByVal Valor As String)
        cbo.Properties.DataSource = Tabla
        cbo.Properties.DisplayMember = Texto
        cbo.Properties.ValueMember = Valor
        cbo.Properties.ShowHeader = False
        cbo.Properties.NullText = ""
        cbo.Properties.Columns.Clear()
        cbo.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(Texto, ""))
    End Sub

    Private Sub CabeceraGuias_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Tag starts at "0", so closing through Salir or the window box, or after a load error,
        ' reports the dialog as not accepted.
        Me.Tag = "0"
        dteFecha.EditValue = Now.Date
        txtDireccion.Properties.MaxLength = 250
        txtGlosa.Properties.MaxLength = 500
        Try
            Preparar(cboMovimiento, Almacen_Movimiento_BL.Lista_CB(""), "movimiento_almacen", "idmovimiento")
            ' The movement is preselected only after the lookup is bound, and only for a positive
            ' id passed in by the caller.
            If Idmovimiento > 0 Then cboMovimiento.EditValue = Idmovimiento
            Preparar(cboPersona, Persona_BL.Listar_Todos(Tipo_persona, ""), "persona", "idpersona")
            Preparar(cboTransportista, Transportista_BL.traerTransportistas(), "transportista", "codigo_transportista")
            Preparar(cboAlmacenDestino, Almacen_BL.Lista_CB(False, "", 0), "almacen", "idalmacen")
            ' Codigo_auxiliar is used only when the caller left Idpersona at 0. For example,
            ' Idpersona 0 with Codigo_auxiliar 15 preselects person 15. Setting EditValue raises
            ' cboPersona_EditValueChanged, which proposes that person's address.
            If Idpersona = 0 Then Idpersona = Codigo_auxiliar
            If Idpersona > 0 Then cboPersona.EditValue = Idpersona
            ' A null Codigo_documento is sent as an empty string. The fields are filled only for a
            ' non-null result with a positive series. The number proposed is NumeroActual + 1, so
            ' 120 gives 121. Otherwise both stay blank and the user must type them.
            Dim serie = Documento_Serie_BL.traerSerieElectronica(If(Codigo_documento, ""), Idalmacen, 0)
            If serie IsNot Nothing AndAlso serie.NumeroSerie > 0 Then
                txtSerie.EditValue = serie.NumeroSerie
                txtNumero.EditValue = serie.NumeroActual + 1
            End If
        Catch ex As Exception
            ' Lists bound before the failure stay usable, and the form remains open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>The addressee's delivery address (else address) is proposed when one is chosen.</summary>
    Private Sub cboPersona_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPersona.EditValueChanged
        ' A null, empty or zero selection does nothing. Appending "" turns a DBNull address into
        ' an empty string. A blank delivery address after trimming falls back to direccion. If
        ' several rows match, the last one wins.
        Dim tb = TryCast(cboPersona.Properties.DataSource, DataTable)
        If tb Is Nothing OrElse Val(cboPersona.EditValue) = 0 Then Exit Sub
        For Each r As DataRow In tb.Select("idpersona = " & CInt(Val(cboPersona.EditValue)))
            txtDireccion.EditValue = If(CStr(r("direccion_entrega") & "").Trim() <> "", r("direccion_entrega"), r("direccion"))
        Next
    End Sub

    Public Sub Aceptar()
        ' The checks run in order. The first failure alerts and returns, leaving Tag at "0" and
        ' the properties untouched.
        If Not IsDate(dteFecha.EditValue) OrElse Val(txtNumero.EditValue) <= 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Fecha y el Numero del documento.", "", My.Resources.problema)
            Exit Sub
        End If
        If Val(cboMovimiento.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar el Movimiento.", "", My.Resources.problema)
            Exit Sub
        End If
        If Val(cboPersona.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar el Destinatario.", "", My.Resources.problema)
            Exit Sub
        End If
        Idmovimiento = CInt(Val(cboMovimiento.EditValue))
        Idmovimiento_inverso = 0
        ' Idmovimiento_inverso stays 0 when no row matches or the column is null, because Val("")
        ' is 0.
        For Each r As DataRow In CType(cboMovimiento.Properties.DataSource, DataTable).Select("idmovimiento = " & Idmovimiento)
            Idmovimiento_inverso = CInt(Val(r("idmovimiento_inverso") & ""))
        Next
        Fecha_emision = CDate(dteFecha.EditValue)
        Numero_serie = CInt(Val(txtSerie.EditValue))
        Numero_documemto = CInt(Val(txtNumero.EditValue))
        Idpersona = CInt(Val(cboPersona.EditValue))
        Nombre = cboPersona.Text
        Direccion_entrega = CStr(If(txtDireccion.EditValue, "")).Trim()
        ' Carrier and destination are optional, and an empty selection becomes 0 through Val.
        Idtransportista = CInt(Val(cboTransportista.EditValue))
        Idalmacen_destino = CInt(Val(cboAlmacenDestino.EditValue))
        Glosa = CStr(If(txtGlosa.EditValue, "")).Trim()
        ' Tag is set before Close, so a caller reading it after ShowDialog sees "1".
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Aceptar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
