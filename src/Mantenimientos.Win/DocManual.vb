' Dialog that collects the series, number, date and reason of a manual sales document and hands
' them back to the caller through its public properties and its Tag. On load it sets the date to
' the current time, asks the business layer for a series and its next number, and uses the
' flag_touch_panel app setting to choose between the touch-panel boxes and the standard ones.
' Grabar runs its checks in order: closed period, reason, confirmation, empty number, duplicate,
' then date range. If all pass it stores the results and sets Tag to "1"; Salir sets Tag to "0".
' Codigo_Documento must be set before the form loads, because loading queries by it.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class DocManual

#Region "Declaracion de Variables"

#Region "Entidades"
    ''' <summary>
    ''' Each business-layer lookup replaces this object, so it only ever holds the result of the
    ''' most recent call.
    ''' </summary>
    Dim BE As New Documento_Caja_BE
#End Region

#Region "DataTabla"
    Dim TBSeries As New DataTable
    Dim TBMotivos As New DataTable
#End Region

#End Region


#Region "Propiedades"

    ''' <summary>
    ''' Codigo_Documento is an input; the other properties are outputs that are filled only when
    ''' Grabar succeeds.
    ''' </summary>
    Public Property Numero_documento As Integer
    Public Property Numero_serie As Integer
    Public Property Codigo_Documento As String
    Public Property Documento As String
    Public Property Fecha As Date
    Public Property IdMotivo_Manual As Integer
    Public Property Descripcion_Motivo As String

#End Region

#Region "Eventos del Formulario"

    Private Sub Tran_VentaRapida_Documento_C_Load(sender As Object, e As EventArgs) Handles Me.Load
        CargarDatos()

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub cboMotivo_EditValueChanged(sender As Object, e As EventArgs) Handles cboMotivo.EditValueChanged
        DescripcionOtros()
    End Sub

#End Region

#Region "Metodos Generales"

    Sub CargarDatos()

        Try

            ' 215 is the compact height with the description field hidden; DescripcionOtros
            ' switches between this and 272.
            Me.Height = 215

            deFecha.EditValue = Now
            ' The series returned here seeds the series box in either mode.
            BE = Documento_Caja_BL.ObtenerCBSerie("S", _Codigo_Documento)

            cargarMotivos()

            If CBool(ConfigurationManager.AppSettings.Item("flag_touch_panel")) = True Then

                txtSerie_TouchPanel.Visible = True
                txtNumero_TouchPanel.Visible = True

                txtSerie.Visible = False
                txtNumero.Visible = False

                txtSerie_TouchPanel.EditValue = BE.Numero_Serie

                ' Looks up the next document number for the series just shown.
                BE = Documento_Caja_BL.ObtenerCBNro(CInt(txtSerie_TouchPanel.EditValue), "S", _Codigo_Documento)

                txtNumero_TouchPanel.EditValue = BE.Numero_Documento

            Else

                txtSerie.Visible = True
                txtNumero.Visible = True

                txtSerie_TouchPanel.Visible = False
                txtNumero_TouchPanel.Visible = False

                txtSerie.EditValue = BE.Numero_Serie

                BE = Documento_Caja_BL.ObtenerCBNro(CInt(txtSerie.EditValue), "S", _Codigo_Documento)

                ' In standard mode the suggested number comes from the first row of this table,
                ' e.g. numero_actual 41 gives 42. With no rows, the combo and number are left
                ' unset.
                TBSeries = SeriesDocumento_BL.listaSeriesPorDocumento(Codigo_Documento)

                If TBSeries.Rows.Count > 0 Then

                    cboSeries.Properties.DataSource = TBSeries
                    cboSeries.ItemIndex = 0

                    txtNumero.EditValue = TBSeries.Rows(0).Item("numero_actual") + 1

                End If

            End If
            deFecha.Focus()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


    Public Sub Grabar()

        Try

            txtSerie.Focus()
            Dim año As Integer = CDate(deFecha.EditValue).Year
            Dim _Fecha_Validar As Date = deFecha.EditValue

            ' The closed-period check uses the year and month of the chosen date and the ledger
            ' code from configuration; a result of "S" blocks saving.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(año, _Fecha_Validar.Month, ConfigurationManager.AppSettings.Item("codigo_libro_venta")) = "S" Then

                AlertControl1.Show(Me, "Denegado", "El Periodo se encuentra cerrado, coordine con el área contable.", "", My.Resources.problema)

                Exit Sub

            End If

            If cboMotivo.EditValue = Nothing Then

                AlertControl1.Show(Me, "Error", "Debe seleccionar motivo", "error", My.Resources.problema)
                cboMotivo.Focus()
                Exit Sub

            End If

            ' Removing spaces makes a blank description count as empty. It is required only for
            ' reason 7, which is also the reason that makes the box visible.
            If txtDescManual.Text.Replace(" ", "") = "" And cboMotivo.EditValue = 7 Then

                AlertControl1.Show(Me, "Error", "Debe Ingresar una descripción", "error", My.Resources.problema)
                txtDescManual.Focus()
                Exit Sub

            End If

            ' Both Using blocks dispose the font and the dialog once the answer has been read; the
            ' date is shown in large red bold so the user checks it.
            Using fuente As New Font("Arial", 16, FontStyle.Bold)
            Using f As New Mensaje_Confirmacion
            f.Titulo = "Confirmar"
            f.Mensaje = "¿Esta seguro que es la Fecha del Documento Manual : " & deFecha.Text & "?"

            f.lbMensaje.Font = fuente
            f.lbMensaje.ForeColor = Color.Red

            f.ShowDialog()

            ' Saving is cancelled only when the dialog returns Tag "1" and Respuesta is False; any
            ' other Tag lets saving continue.
            If f.Tag = "1" Then

                If f.Respuesta = False Then

                    Exit Sub

                End If

            End If
            End Using
            End Using

            If CBool(ConfigurationManager.AppSettings.Item("flag_touch_panel")) = True Then

                If txtNumero_TouchPanel.EditValue = 0 Then

                    AlertControl1.Show(Me, "Error", "Ingrese el Nº de Documento", "error", My.Resources.problema)
                    txtNumero_TouchPanel.Focus()
                    Exit Sub

                End If

                Numero_serie = txtSerie_TouchPanel.EditValue
                Numero_documento = txtNumero_TouchPanel.EditValue

                ' The series is padded to 3 digits and the number to 7, so series 5 and number 123
                ' become "005-0000123".
                _Documento = txtSerie_TouchPanel.EditValue.ToString("000") & "-" & txtNumero_TouchPanel.EditValue.ToString("0000000")

                BE = Documento_Caja_BL.ObtenerCabecera_Documento(_Documento, _Codigo_Documento, "S", "")

                ' A header that was found carries a date; an empty date means the number is still
                ' free.
                If Not BE.Fecha = Nothing Then

                    AlertControl1.Show(Me, "Error", "El Nº de Doc. Manual ya fue registrado el " & BE.Fecha, "error", My.Resources.problema)

                    txtNumero_TouchPanel.Focus()

                    Exit Sub

                End If

            Else

                If txtNumero.EditValue = 0 Then

                    AlertControl1.Show(Me, "Error", "Ingrese el Nº de Documento", "error", My.Resources.problema)

                    txtNumero.Focus()

                    Exit Sub

                End If

                ' Here Numero_serie and Numero_documento are filled from this branch's controls. The
                ' series comes from cboSeries, not txtSerie.
                Numero_serie = cboSeries.EditValue
                Numero_documento = txtNumero.EditValue
                _Documento = Format(Numero_serie, "000") & "-" & txtNumero.Text

                ' "SIN DATOS" means no match; any other return value is the earlier registration
                ' date, which is shown to the user.
                Dim documento_a_comprobar As String = Documento_Caja_BL.Comprobar_Documento(CStr(Numero_serie), CStr(Numero_documento), _Codigo_Documento)

                If documento_a_comprobar <> "SIN DATOS" Then

                    AlertControl1.Show(Me, "Error", "El Nº de Doc. Manual ya fue registrado el " & documento_a_comprobar, "error", My.Resources.problema)
                    Exit Sub

                End If

            End If

            _Fecha = deFecha.EditValue

            ' Dates outside the current year are rejected, with one exception: a December date
            ' from last year is accepted while today is in January.
            If Not Year(_Fecha) = Year(Now) Then
                If Month(_Fecha) = 12 And Month(Now) = 1 And Year(_Fecha) + 1 = Year(Now) Then
                Else
                    AlertControl1.Show(Me, "Denegado", "No puede registrar documentos de otros años.", "", My.Resources.problema)
                    Exit Sub
                End If
            End If
            ' Compares full date-time values, so any moment later than now is refused.
            If _Fecha > Now Then

                AlertControl1.Show(Me, "Denegado", "No puede registrar 'documentos futuros'", "", My.Resources.problema)

                Exit Sub

            End If

            ' Rebuilds the document string in the same format used by the duplicate check.
            If CBool(ConfigurationManager.AppSettings.Item("flag_touch_panel")) = True Then

                _Documento = txtSerie_TouchPanel.EditValue.ToString("000") & "-" & txtNumero_TouchPanel.EditValue.ToString("0000000")

            Else

                _Documento = Format(Numero_serie, "000") & "-" & txtNumero.Text

            End If

            IdMotivo_Manual = cboMotivo.EditValue
            Descripcion_Motivo = txtDescManual.EditValue

            ' Tag "1" tells the caller that the output properties are valid.
            Me.Tag = "1"

            Me.Close()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub cargarMotivos()
        TBMotivos = DocumentoVenta_BL.Listar_Motivo(0)
        cboMotivo.Properties.DataSource = TBMotivos

    End Sub

    ''' <summary>
    ''' Tag "0" tells the caller the dialog was abandoned and the properties should be ignored.
    ''' </summary>
    Public Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reason 7 expands the form and shows the description field that Grabar then requires; any
    ''' other reason hides it again.
    ''' </summary>
    Sub DescripcionOtros()

        If cboMotivo.EditValue = 7 Then
            Me.Height = 272
            txtDescManual.Visible = True
            lblDescManual.Visible = True
        Else
            Me.Height = 215
            txtDescManual.Visible = False
            lblDescManual.Visible = False
        End If
    End Sub

#End Region

End Class
