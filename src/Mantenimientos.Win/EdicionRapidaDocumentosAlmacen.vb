' Loads the header of one warehouse document by Idkardex, lets the user change its date,
' warehouse, series, number, folio and linked invoice, and saves it back through Kardex_BL.
' Callers must set Idkardex and Codigo_documento before the form loads, because inicio runs on
' Load and uses both. The loaded entity BE stays in a field so grabar overwrites only the edited
' fields. chkReferencia chooses between saving the full header and saving only the linked
' document. chkFolio and chkReferencia clear each other.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration

Public Class EdicionRapidaDocumentosAlmacen

    Public Property idmodulo As Integer

    Dim _codigo_documento As String
    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property


    Dim _idkardex As Integer
    Public Property Idkardex() As Integer
        Get
            Return _idkardex
        End Get
        Set(ByVal value As Integer)
            _idkardex = value
        End Set
    End Property

    ''' <summary>
    ''' Filled by inicio and reused by grabar, so values not on the form, such as idvoucher, go back
    ''' to the update unchanged.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.Kardex_BE

    Dim TBSeries As New DataTable
    Dim TBDoc As New DataTable

    Sub inicio()
        ' With no record id the form stays empty and btnAceptar keeps its designer state.
        If Idkardex = 0 Then
            Exit Sub
        End If

        BE = Kardex_BL.Obtener_Cabecera(Idkardex)

        deFecha.EditValue = BE.Fecha

        cboAlmacen.Codigo = BE.IdAlmacen

        ' The series list is filtered to the branch in the idsucursal setting. It is bound before
        ' cboSeries.EditValue is set so the stored series can match an item in the list.
        TBSeries = Documento_Serie_BL.Lista_CB(Codigo_documento, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
        cboSeries.Properties.DataSource = TBSeries

        cboSeries.EditValue = BE.Numero_Serie
        txtNumeroDocumento.EditValue = BE.Numero_Documento

        txtFolio.EditValue = BE.folio

        ' The linked invoice is stored as "serie-numero", with "0" or empty meaning none. For
        ' example, "F001-123" fills the series box with F001 and the number box with 123. A value
        ' without a dash fills only the series box, and any parts after the second are ignored.
        If Not BE.Numero_Documento_Factura = "0" And Not BE.Numero_Documento_Factura = "" Then
            Dim dataxD() As String = BE.Numero_Documento_Factura.Split("-"c)
            If Not IsNothing(dataxD) And dataxD.Count > 0 Then
                busDocumentoFactura.Codigo = BE.Codigo_Documento_Factura
                If dataxD.Length = 1 Then
                    txtSerieDocumentoFactura.EditValue = IIf(dataxD(0) = "", "", dataxD(0))
                Else
                    txtSerieDocumentoFactura.EditValue = IIf(dataxD(0) = "", "", dataxD(0))
                    txtNumeroDocumentoFactura.EditValue = IIf(dataxD(1) = "", "", dataxD(1))
                End If
            End If
        End If

        ' The lock is checked on load against the loaded date, and again in grabar against the
        ' date being saved.
        If ConfigurationManager.AppSettings("flag_bloqueo_periodo_dia") = "S" Then
            ' validaPeriodo returns True when the date falls in a locked period, and saving is
            ' then disabled.
            Dim strPeriodo As Boolean = Util.validaPeriodo(CDate(deFecha.EditValue))
            If strPeriodo = True Then
                btnAceptar.Enabled = False
                AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            Else
                btnAceptar.Enabled = True
            End If
        Else
            btnAceptar.Enabled = True
        End If

    End Sub

    Private Sub EdicionRapidaDocumentosAlmacen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub grabar()
        Try
            ' validar returns True when a check failed, so a True result stops the save.
            If validar() Then
                Exit Sub
            End If

            If ConfigurationManager.AppSettings("flag_bloqueo_periodo_dia") = "S" Then
                If Util.validaPeriodo(CDate(deFecha.EditValue)) = True Then
                    AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
                    Exit Sub
                End If
            End If

            ' A document that already has an accounting voucher (idvoucher > 0) is refused before
            ' any field is copied into BE.
            If BE.idvoucher > 0 Then
                AlertControl1.Show(Me, "Denegado", "No se deben modificar documentos de almacén con voucher contable.", "", My.Resources.problema)
                Exit Sub
            End If

            BE.IdAlmacen = cboAlmacen.Codigo
            BE.Fecha = deFecha.EditValue
            BE.Numero_Serie = cboSeries.EditValue
            BE.Numero_Documento = txtNumeroDocumento.EditValue
            BE.IdKardex = Idkardex
            BE.folio = txtFolio.EditValue

            BE.Codigo_Documento_Factura = busDocumentoFactura.Codigo
            ' This rebuilds the "serie-numero" form read by inicio. When the series box is empty,
            ' only the number is stored.
            BE.Numero_Documento_Factura = IIf(txtSerieDocumentoFactura.EditValue = "", txtNumeroDocumentoFactura.EditValue, txtSerieDocumentoFactura.Text & "-" & txtNumeroDocumentoFactura.EditValue)

            ' In normal mode the header is checked for duplicates before the full update. The
            ' first matching row is reported and the save stops, except when idmodulo is
            ' Inventarios_Externo, where duplicates are allowed.
            If chkReferencia.EditValue = False Then
                TBDoc = Kardex_BL.buscaDocumento(BE)
                If Not IsNothing(TBDoc) Then
                    If TBDoc.Rows.Count > 0 And idmodulo <> General.eModulo.Inventarios_Externo Then
                        AlertControl1.Show(Me, "Advertencia", "Documento repetido en : " & vbNewLine & TBDoc.Rows(0).Item("almacen") & vbNewLine & TBDoc.Rows(0).Item("fecha") & vbNewLine & TBDoc.Rows(0).Item("documento"), "", My.Resources.warning)
                        Exit Sub
                    End If
                End If
                If Kardex_BL.ActualizaCabecera(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizo el documento.", "", My.Resources.accept)
                    ' Tag = 1 tells the caller that a save succeeded before the form closes.
                    Me.Tag = 1
                    Me.Close()
                End If
            Else
                If Kardex_BL.ActualizaDocumentoReferencia(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizo el documento.", "", My.Resources.accept)
                    Me.Tag = 1
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Both checks always run, so both alerts can appear at once. Val returns 0 for empty or
    ''' non-numeric text, so a blank warehouse or document number fails.
    ''' </summary>
    Function validar()
        Dim Flag_error As Boolean = False

        If Val(cboAlmacen.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un almacén.", "", My.Resources.problema)
            Flag_error = True
        End If

        If Val(txtNumeroDocumento.Text) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un numero de documento.", "", My.Resources.problema)
            Flag_error = True
        End If

        Return Flag_error
    End Function


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        grabar()
    End Sub

    Private Sub chkReferencia_CheckedChanged(sender As Object, e As EventArgs) Handles chkReferencia.CheckedChanged
        ' Reference mode locks the header fields and unlocks only the invoice fields, matching the
        ' narrower ActualizaDocumentoReferencia save. It also unchecks chkFolio.
        If chkReferencia.EditValue = True Then
            deFecha.Enabled = False
            cboAlmacen.Enabled = False
            cboSeries.Enabled = False
            txtNumeroDocumento.Enabled = False
            chkFolio.EditValue = False
            busDocumentoFactura.Enabled = True
            txtSerieDocumentoFactura.Enabled = True
            txtNumeroDocumentoFactura.Enabled = True
        Else
            deFecha.Enabled = True
            cboAlmacen.Enabled = True
            cboSeries.Enabled = True
            txtNumeroDocumento.Enabled = True
            busDocumentoFactura.Enabled = False
            txtSerieDocumentoFactura.Enabled = False
            txtNumeroDocumentoFactura.Enabled = False
        End If

    End Sub

    Private Sub chkFolio_CheckedChanged(sender As Object, e As EventArgs) Handles chkFolio.CheckedChanged
        ' Either state clears txtFolio, so toggling the box discards a loaded folio. Checking it
        ' also unchecks chkReferencia, which returns the form to full-header mode.
        If chkFolio.EditValue = True Then
            txtFolio.EditValue = Nothing
            txtFolio.Enabled = True
            chkReferencia.EditValue = False
        Else
            txtFolio.EditValue = Nothing
            txtFolio.Enabled = False
        End If
    End Sub
End Class
