' Sets up and checks a transfer-guide entry form. inicio fills the dates, lookup sources, document
' series, company lists and exchange rate, and then applies defaults for the current credential.
' validar checks the required selections before the data is used. The shared state includes the
' init flag, the TBSeries table behind the series combo, and the IGV rate that Tasa_IGV loads for
' a given year and month.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Imports System.Configuration

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class GuiasPedidos

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' init stays False while the controls are being filled and becomes True once loading ends.
    ''' </summary>
    Public Sub inicio()
        init = False
        Try
            deFechaEmision.EditValue = Now
            deFechaTraslado.EditValue = Now

            ' The person filter follows the value of the person-type radio group.
            busAuxiliar.Filtro = "a.tipo_persona=" & rgTPersona.EditValue
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            busMovimiento.Filtro = "entrada_salida='S'"

            series(ConfigurationManager.AppSettings("idempresa"))

            Dim TBEmpresa As New DataTable
            TBEmpresa = Empresa_BL.Lista_CB("")
            cboEmpresas.Properties.DataSource = TBEmpresa
            cbEmpresa.DataSource = TBEmpresa

            ' personaliza runs last, so its fixed values override the person filter and the empty
            ' selections set above.
            tipoCambio()

            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        ' Set even when loading failed, after the alert above has been shown.
        init = True
    End Sub

    ''' <summary>
    ''' Loads the series for the branch named in the application settings. When at least one series
    ''' exists, the first one is selected and the next document number is proposed as the current
    ''' maximum plus one; for example, a maximum of 120 gives 121.
    ''' </summary>
    Public Sub series(ByVal idempresa As Integer)
        TBSeries = Documento_Serie_BL.Lista_CB("005", "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", idempresa)
        If TBSeries.Rows.Count > 0 Then
            cboSeries.Properties.DataSource = TBSeries
            cboSeries.ItemIndex = 0
            ' This relies on ItemIndex = 0 having already given cboSeries an EditValue.
            txtNumero_documento.EditValue = (Kardex_BL.maximoNroDocumento("005", CInt(cboSeries.EditValue), idempresa)) + 1
        Else
            txtNumero_documento.EditValue = 0
            cboSeries.Properties.DataSource = Nothing
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub personaliza()
        ' Only the MELDERA credential changes anything here; every other credential keeps the
        ' defaults from inicio.
        Select Case General.CredencialSistema
            Case General.eCredencial.MELDERA
                busAuxiliar.Filtro = "a.tipo_persona=1"
                busAuxiliar.Codigo = 17237

                cbAlmacen.EditValue = 1
                busMovimiento.Codigo = 35
        End Select
    End Sub

    ''' <summary>
    ''' If the lookup fails, IGV keeps its previous value and only an alert is shown.
    ''' </summary>
    Public Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when at least one check fails and False when all pass. Each failing check shows
    ''' its own alert and takes focus, so the last failing control ends up focused.
    ''' </summary>
    Public Function validar()
        Dim Validado As Boolean = False

        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe elegir el Almacén.", "", My.Resources.problema)
            cbAlmacen.Focus()
            Validado = True
        End If

        If busMovimiento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe elegir el Movimiento.", "", My.Resources.problema)
            busMovimiento.Focus()
            Validado = True
        End If

        ' The branch is required only while its lookup is enabled, and the person only while its
        ' finder is visible.
        If cboSucursal.Enabled Then
            If cboSucursal.Codigo = Nothing Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe elegir la Sucursal de referencia.", "", My.Resources.problema)
                cboSucursal.Focus()
                Validado = True
            End If
        End If

        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el Tipo de Cambio.", "", My.Resources.problema)
            txtTipoCambio.Focus()
            Validado = True
        End If

        If busAuxiliar.Visible Then
            If busAuxiliar.Codigo = Nothing Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe elegir la Persona.", "", My.Resources.problema)
                busAuxiliar.Focus()
                Validado = True
            End If
        End If

        Return Validado

    End Function

    Public Sub tipoCambio()
        txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
        ' A sale rate of 0 falls back to the commercial rate for the same day.
        If txtTipoCambio.EditValue = 0 Then
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener("02", Now).Tipo_Cambio_Comercial
        End If
    End Sub

    Private Sub busAuxiliar_Actualizado(ByVal Valor As String)
        ' Runs only for a nonzero code. The address comes from the first row of the finder's table
        ' and is chosen by person type 1 or 2; any other type leaves the address unchanged.
        If Val(busAuxiliar.Codigo) <> 0 Then
            cboEstablecimientos.Filtro = "idpersona='" & Replace(busAuxiliar.Codigo, "'", "''") & "'"
            If rgTPersona.EditValue = 1 Then
                txtDireccionEntrega.EditValue = busAuxiliar.Tabla.Rows(0)("direccion_entrega_cliente")
            ElseIf rgTPersona.EditValue = 2 Then
                txtDireccionEntrega.EditValue = busAuxiliar.Tabla.Rows(0)("direccion_entrega_proveedor")
            End If
        End If
    End Sub

End Class
