' Looks up and totals a cash box's closing movements. On load, CargarDatos fills the cash-box
' selector from bank accounts filtered by the company, branch, bank code and account properties,
' preselects the matching box and calls Buscar. Buscar copies the chosen date and box back into
' the properties, locks the bar buttons and starts BackgroundWorker1. That worker runs
' Buscar_Inicio, which loads TBMov and sums it into shared per-currency totals, and its completion
' runs Buscar_Fin. Printing takes the same start/complete path through BackgroundWorker2, and the
' closing handler keeps either worker from being abandoned without a prompt.
Imports System.Configuration
Imports TelviZo.BusinessLogic

Partial Public Class CierreCaja
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Replaced on every search by the rows Listar_Cierre_Caja returns; Buscar_Inicio reads
    ''' codigo_forma_pagoventa, imp_s and imp_d from each row.
    ''' </summary>
    Public Property TBMov As DataTable
    ''' <summary>
    ''' Compared with eModulo values in ValidaUsuario; any other value leaves the bar buttons as
    ''' they were.
    ''' </summary>
    Public Property idmodulo As Integer
    Public Property origenForm As Integer
    Public Property fechaIni As Date
    Public Property fechaFin As Date

    ''' <summary>
    ''' Together with Cuenta_Banco, identifies the cash box: CargarDatos filters and preselects with
    ''' them, and Buscar overwrites both from the selected row, or sets both to empty strings when
    ''' nothing is selected.
    ''' </summary>
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    ''' <summary>
    ''' Used both to filter the cash-box list and as arguments to Listar_Cierre_Caja, so they must
    ''' be set before the form loads.
    ''' </summary>
    Public Property IdEmpresa As String
    Public Property IdSucursal As String
    Public Property IDGRUPODEPOSITO As String
    Public Property CODIGO_ESTADO As String

    ''' <summary>
    ''' The query worker is checked first, so only one prompt appears even if both workers are busy.
    ''' Yes only requests cancellation and lets the form close; No or Cancel sets e.Cancel and keeps
    ''' the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker2.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Impresion?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub


    Private Sub Con_ListaVentas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub


    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub


    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub


    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub


    Private Sub btnBuscar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    Private Sub btnCambioMoneda_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioMoneda.ItemClick
        CambioMoneda()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir_Ticket()
    End Sub

    Private Sub btnAbrirGaveta_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbrirGaveta.ItemClick
        AbrirGaveta()
    End Sub

    Private Sub btnEnviarDatos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick

    End Sub


    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so Buscar_Inicio works only on properties and fields
    ''' and leaves controls to the completion handler.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised on the thread that started the worker, which here is the UI
    ''' thread, so Buscar_Fin may update controls.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Buscar_Fin()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Imprimir_Ticket_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Imprimir_Ticket_Fin()
    End Sub


    ''' <summary>
    ''' Comercial shows only export; POS_Online hides export and shows drawer, currency change and
    ''' search.
    ''' </summary>
    Sub ValidaUsuario()
        Try
            Select Case idmodulo
                Case TelviZo.BusinessEntities.General.eModulo.Comercial
                    btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnAbrirGaveta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnCambioMoneda.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnBuscar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Case TelviZo.BusinessEntities.General.eModulo.POS_Online
                    btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnAbrirGaveta.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnCambioMoneda.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnBuscar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub CargarDatos()

        Dim tempbanco As Boolean = False
        ' Counts rows checked before a match, so after the loop it is zero only when TablaCaja has
        ' no rows or the first row matches.
        Dim I As Integer = 0
        ValidaUsuario()

        Try
            lbEfectivo_S.Text = ConfigurationManager.AppSettings("moneda_mn") + " " + Format((0), "n")
            lbEfectivo_D.Text = ConfigurationManager.AppSettings("moneda_me") + " " + Format(0, "n")

            lbNoEfectivo_S.Text = ConfigurationManager.AppSettings("moneda_mn") + " " + Format(0, "n")
            lbNoEfectivo_D.Text = ConfigurationManager.AppSettings("moneda_me") + " " + Format(0, "n")

            lbTotal_S.Text = "Total " + ConfigurationManager.AppSettings("moneda_mn")
            tc_dia_cierre = ConfigurationManager.AppSettings("tipo_cambio_pos")

            deFechaInicio.EditValue = fechaIni
            deFechaFin.EditValue = fechaIni
            ' Doubling single quotes keeps each value inside its SQL string literal, so a value
            ' like O'Neil becomes O''Neil. The filter also keeps only rows with flag_pos='S'.
            TablaCaja = CuentaBanco_BL.Lista_CB2(tempbanco, "flag_pos='S' and a.idsucursal = '" & Replace(IdSucursal, "'", "''") & "' and a.idempresa='" & Replace(IdEmpresa, "'", "''") & "' and a.codigo_banco='" & Replace(Codigo_Banco, "'", "''") & "' and a.cuenta_banco='" & Replace(Cuenta_Banco, "'", "''") & "' ")
            cbCaja.Properties.DataSource = TablaCaja
            Dim r1 As DataRow
            Dim Igual As Boolean

            ' Looks for the row of the current box and takes its indice as the selection position.
            For Each r1 In TablaCaja.Rows
                Igual = r1("codigo_banco") = Codigo_Banco And r1("cuenta_banco") = Cuenta_Banco
                If Igual = True Then
                    Contador = r1("indice")
                    Exit For
                End If
                I = I + 1
            Next

            If Contador = 0 And I > 0 Then
                cbCaja.ItemIndex = 0
            Else
                cbCaja.ItemIndex = Contador - 1
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        ' Called outside the Try, so the search starts even if loading the boxes failed.
        Buscar()

    End Sub


    Sub Buscar()
        GridControl1.Focus()
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaInicio.EditValue
        Dim r1 As DataRow

        ' An empty selection sends empty bank codes to the query, not the ones passed in.
        If cbCaja.EditValue = Nothing Then
            Codigo_Banco = ""
            Cuenta_Banco = ""
        Else
            For Each r1 In TablaCaja.Rows
                ' Matches on indice, the value the lookup holds as its EditValue.
                If r1("indice") = cbCaja.EditValue Then
                    Codigo_Banco = r1("codigo_banco")
                    Cuenta_Banco = r1("cuenta_banco")
                    Exit For
                End If
            Next
        End If


        ' Search, print and deposit-close stay disabled while the worker runs, because
        ' RunWorkerAsync throws if BackgroundWorker1 is already busy.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnBuscar.Enabled = False
        btnImprimir.Enabled = False
        btnCerrarDeposito.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Every total is reset first, so a repeated search never adds onto the previous results; all
    ''' are summed in both currencies, _S and _D.
    ''' </summary>
    Public Sub Buscar_Inicio()
        Msje_Error = ""
        T_Efec_S = 0
        T_Efec_D = 0
        T_NoEfec_S = 0
        T_NoEfec_D = 0

        T_Fondo_Caja_D = 0
        T_Fondo_Caja_S = 0
        T_Ingreso_Efectivo_D = 0
        T_Ingreso_Efectivo_S = 0
        T_Salida_Efectivo_D = 0
        T_Salida_Efectivo_S = 0
        T_Devolucion_Efectivo_D = 0
        T_Devolucion_Efectivo_S = 0
        T_Cambio_Moneda_D = 0
        T_Cambio_Moneda_S = 0

        'TARJETAS Y OTROS
        T_Tarjetas_D = 0
        T_Tarjetas_S = 0

        'EFECTIVO
        T_Efectivo_D = 0
        T_Efectivo_S = 0

        'OTROS
        T_Otros_D = 0
        T_Otros_S = 0

        Try
            TBMov = ConsultasVentasCaja_BL.Listar_Cierre_Caja(Codigo_Banco, Cuenta_Banco, IdEmpresa, IdSucursal, fechaIni, fechaFin)

            'CALCULO DE TOTALES
            For Each x As DataRow In TBMov.Rows
                ' Codes are compared as strings, so "1" does not match "001". Code 001 and the
                ' special codes 995 to 999 count as cash and every other code counts as non-cash,
                ' so each row lands in exactly one of these two totals.
                If x("codigo_forma_pagoventa") = "001" Or x("codigo_forma_pagoventa") = "999" Or x("codigo_forma_pagoventa") = "998" Or x("codigo_forma_pagoventa") = "997" _
                    Or x("codigo_forma_pagoventa") = "996" Or x("codigo_forma_pagoventa") = "995" Then
                    T_Efec_S = T_Efec_S + x("imp_s")
                    T_Efec_D = T_Efec_D + x("imp_d")
                Else
                    T_NoEfec_S = T_NoEfec_S + x("imp_s")
                    T_NoEfec_D = T_NoEfec_D + x("imp_d")
                End If

                'Efectivo y Tarjeta - Nuevo Grafico
                If x("codigo_forma_pagoventa") = "001" Then
                    T_Efectivo_S = T_Efectivo_S + x("imp_s")
                    T_Efectivo_D = T_Efectivo_D + x("imp_d")
                End If
                ' Card codes. A non-cash code in neither this list nor the next one, such as 014
                ' or 019, still counts in T_NoEfec but in neither T_Tarjetas nor T_Otros.
                If x("codigo_forma_pagoventa") = "002" Or x("codigo_forma_pagoventa") = "003" Or x("codigo_forma_pagoventa") = "005" Or x("codigo_forma_pagoventa") = "007" _
                    Or x("codigo_forma_pagoventa") = "008" Or x("codigo_forma_pagoventa") = "009" Or x("codigo_forma_pagoventa") = "010" Or x("codigo_forma_pagoventa") = "013" _
                    Or x("codigo_forma_pagoventa") = "015" Or x("codigo_forma_pagoventa") = "016" Then
                    T_Tarjetas_S = T_Tarjetas_S + x("imp_s")
                    T_Tarjetas_D = T_Tarjetas_D + x("imp_d")
                End If

                If x("codigo_forma_pagoventa") = "004" Or x("codigo_forma_pagoventa") = "006" Or x("codigo_forma_pagoventa") = "011" Or x("codigo_forma_pagoventa") = "012" _
                    Or x("codigo_forma_pagoventa") = "017" Or x("codigo_forma_pagoventa") = "018" Or x("codigo_forma_pagoventa") = "020" Or x("codigo_forma_pagoventa") = "021" Then
                    T_Otros_S = T_Otros_S + x("imp_s")
                    T_Otros_D = T_Otros_D + x("imp_d")
                End If


                'Condiciones Adicionales
                If x("codigo_forma_pagoventa") = "995" Then
                    T_Fondo_Caja_S = T_Fondo_Caja_S + x("imp_s")
                    T_Fondo_Caja_D = T_Fondo_Caja_D + x("imp_d")
                End If

                If x("codigo_forma_pagoventa") = "996" Then
                    T_Ingreso_Efectivo_S = T_Ingreso_Efectivo_S + x("imp_s")
                    T_Ingreso_Efectivo_D = T_Ingreso_Efectivo_D + x("imp_d")
                End If
                If x("codigo_forma_pagoventa") = "997" Then
                    T_Salida_Efectivo_S = T_Salida_Efectivo_S + x("imp_s")
                    T_Salida_Efectivo_D = T_Salida_Efectivo_D + x("imp_d")
                End If
                If x("codigo_forma_pagoventa") = "998" Then
                    T_Devolucion_Efectivo_S = T_Devolucion_Efectivo_S + x("imp_s")
                    T_Devolucion_Efectivo_D = T_Devolucion_Efectivo_D + x("imp_d")
                End If
                If x("codigo_forma_pagoventa") = "999" Then
                    T_Cambio_Moneda_S = T_Cambio_Moneda_S + x("imp_s")
                    T_Cambio_Moneda_D = T_Cambio_Moneda_D + x("imp_d")
                End If
            Next

        Catch ex As Exception
            ' The error is kept as a message instead of reaching the worker's error result. Totals
            ' summed before the failure keep their partial values.
            Msje_Error = ex.Message
        End Try
    End Sub

End Class
