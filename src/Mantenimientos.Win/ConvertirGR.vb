' Lets the user turn an existing kardex entry into a document with code "005" by picking a series,
' number, date and warehouse. On load, inicio fills the series list, proposes the next number and
' shows the entry's stored date and warehouse. Choosing another series recomputes the proposed
' number. On accept, grabar checks the inputs, copies the form values onto the loaded entity,
' rejects a series and number that buscaDocumento already finds, and then calls
' convertirAGuiaRemision.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Public Class ConvertirGR
    Public Property Codigo_documento As String
#Region "declaraciones"
    Private _idkardex As Integer
    Dim BE As New Kardex_BE
    Dim TBSeries As New DataTable
    Dim TBDoc As New DataTable
#End Region

#Region "propiedades"
    Public Property Idkardex() As Integer
        Get
            Return Me._idkardex
        End Get
        Set(ByVal value As Integer)
            Me._idkardex = value
        End Set
    End Property
#End Region

    Public Sub inicio()
        ' With no entry id the form stays empty and BE remains a new entity.
        If Idkardex = 0 Then
            Exit Sub
        End If
        busDocumento.Codigo = "005"
        serie()
        ' grabar reuses this object, so any field it does not overwrite keeps the value loaded
        ' here.
        BE = Kardex_BL.Obtener_Cabecera(Idkardex)

        deFecha.EditValue = BE.Fecha
        cboAlmacen.Codigo = BE.IdAlmacen
    End Sub
    Private Sub EdicionRapidaDocumentosAlmacen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call inicio()
    End Sub
    Public Sub grabar()
        Try
            ' validar returns True when a check failed, so True aborts the save.
            If validar() Then
                Exit Sub
            End If

            BE.IdAlmacen = cboAlmacen.Codigo
            BE.Fecha = deFecha.EditValue
            BE.Numero_Serie = cboSeries.EditValue

            BE.Numero_Documento = txtNumeroDocumento.EditValue
            BE.IdKardex = Idkardex
            BE.Codigo_Documento = "005"
            ' The transfer date is always copied from the document date.
            BE.Fecha_traslado = BE.Fecha
            TBDoc = Kardex_BL.buscaDocumento(BE)

            ' A Nothing result skips the duplicate check; any returned row blocks saving and its
            ' warehouse, date and document are shown.
            If Not IsNothing(TBDoc) Then
                If TBDoc.Rows.Count > 0 Then
                    AlertControl1.Show(Me, "Advertencia", "Documento repetido en : " & vbCrLf & TBDoc.Rows(0).Item("almacen") & vbCrLf & TBDoc.Rows(0).Item("fecha") & vbCrLf & TBDoc.Rows(0).Item("documento"), "", My.Resources.warning)
                    Exit Sub
                End If
            End If

            If Kardex_BL.convertirAGuiaRemision(BE) Then
                AlertControl1.Show(Me, "Éxito", "Se actualizo el documento.", "", My.Resources.accept)
                ' Tag is set only here, so it is 1 only when the conversion succeeded.
                Me.Tag = 1
                Me.Close()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Function validar()
        Dim resultado As Boolean = False
        ' Val of a blank or non-numeric warehouse code gives 0, which is treated as not selected.
        If Val(cboAlmacen.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un almacén.", "", My.Resources.problema)
            resultado = True
        End If
        If txtNumeroDocumento.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un numero de documento.", "", My.Resources.problema)
            resultado = True
        End If
        Return resultado
    End Function
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub btnAceptar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Call grabar()
    End Sub
    Private Sub cboSeries_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboSeries.EditValueChanged
        correlativo()
    End Sub
    Sub correlativo()
        ' The proposed number is the series' highest existing number plus one, for example 57
        ' gives 58.
        txtNumeroDocumento.EditValue = Kardex_BL.maximoNroDocumento("005", (cboSeries.EditValue), 0) + 1
    End Sub
    Sub serie()
        ' Single quotes in the configured branch id are doubled so the value stays inside the
        ' quoted filter literal.
        TBSeries = Documento_Serie_BL.Lista_CB("005", "a.idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)
        If TBSeries.Rows.Count > 0 Then
            cboSeries.Properties.DataSource = TBSeries
            cboSeries.ItemIndex = 0
            txtNumeroDocumento.EditValue = Kardex_BL.maximoNroDocumento("005", (cboSeries.EditValue), 0) + 1
        Else
            cboSeries.Properties.DataSource = Nothing
            ' With no series, the number becomes 0, so validar blocks saving.
            txtNumeroDocumento.EditValue = 0
            AlertControl1.Show(Me, "Denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
        End If

    End Sub

End Class
