' Loads, validates and totals the header of a purchase document reception screen. Inicio fills the
' lookups, then either sets defaults for a new document or copies the stored header into the
' controls. In both cases it then loads the detail rows into TB, binds the grid and calls
' Actualizar_Labels. Adding a line through the dialog appends a row to TB and reruns
' Actualizar_Labels, so the total fields always follow the detail. Validar_Cabecera checks the
' required header fields and reports only the first one that is missing.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
' Inicio, Validar_Cabecera and Actualizar_Labels that this screen calls.
Partial Public Class Tran_Documento_Recepcion_Compra_Edit

    Public Sub Inicio()
        Try
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            cbIGV.Properties.DataSource = Parametro_BL.Lista_CB_Tasa_IGV()
            cbFormaPago.Properties.DataSource = FormaPagoBL.listarTodos()
            ' The project fields appear only when the setting is exactly "S". Validar_Cabecera
            ' demands a project only while its lookup is visible.
            lbProyecto.Visible = ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S"
            busProyecto.Visible = lbProyecto.Visible
            ' An id of zero is treated as a new document; any other id loads the stored header.
            If _Id_Registro = 0 Then
                cbMoneda.EditValue = "01"
                deFechaEmision.EditValue = Now
                deFechaRecepcion.EditValue = Now
                deFechaVencimiento.EditValue = Now
                ' A new document takes the day's selling rate and the month's IGV, as the fee receipt's editor does.
                txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                Tasa_IGV(Now.Year, Now.Month)
                Me.Text = " Recepcion del Documento de Compra"
            Else
                BE = Documento_Recepcion_BL.Obtener_Cabecera(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                IdProvision = BE.IdProvision
                If BE.IdProyecto > 0 Then busProyecto.Codigo = BE.IdProyecto
                busProveedor.Codigo = BE.IdPersona
                busDocumento.Codigo = BE.Codigo_Documento
                ' "F001-123" gives series "F001" and number "123". A value without a hyphen goes
                ' whole into the number. With two hyphens, only the first two parts are used.
                Dim partes As String() = BE.Documento.Split("-"c)
                If partes.Length > 1 Then
                    txtSerieDocumento.EditValue = partes(0)
                    txtNumeroDocumento.EditValue = partes(1)
                Else
                    txtNumeroDocumento.EditValue = BE.Documento
                End If
                deFechaEmision.EditValue = BE.Fecha_Emision
                deFechaVencimiento.EditValue = BE.Fecha_Vencimiento
                deFechaRecepcion.EditValue = BE.Fecha_Recepcion
                txtGlosa.EditValue = BE.Glosa
                cbMoneda.EditValue = BE.Codigo_Moneda
                cbFormaPago.EditValue = BE.Codigo_ForPag
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                cbIGV.EditValue = BE.Porcentaje_IGV
                chDetraccion.EditValue = BE.Tiene_Detraccion
                cbDetraccion.EditValue = BE.Codigo_Detraccion
                txtPorcDetraccion.EditValue = BE.Porcentaje_Detraccion
                chFondoGarantia.EditValue = BE.Flag_Fondo_Garantia
                txtPorcFondoGarantia.EditValue = BE.Porcentaje_Fondo_Garantia
                chCalculoManual.EditValue = BE.Calculo_Manual
                Me.Text = " Recepcion del Documento de Compra (# " & _Id_Registro & ")"
                If BE.Flag_Anulado = "S" Then Me.Text &= " - Anulado"
                If BE.Flag_Procesado = "S" Then Me.Text &= " - Procesado"
                If BE.Flag_Rechazado = "S" Then Me.Text &= " - Rechazado"
                ' Save is disabled for annulled, processed or cancelled documents. Rejected is not
                ' in this test, so a rejected document keeps Save enabled.
                If BE.Flag_Anulado = "S" Or BE.Flag_Procesado = "S" Or BE.Flag_Cancelado = "S" Then btnGrabar.Enabled = False
                ' Received from a payment schedule (306), a scheduled document still open is processed or rejected here.
                If _Codigo_Programacion > 0 And BE.Flag_Programado = "S" And BE.Flag_Anulado <> "S" And BE.Flag_Procesado <> "S" And BE.Flag_Cancelado <> "S" And BE.Flag_Rechazado <> "S" Then
                    ' Each button is shown according to the user's access to that action on
                    ' scheduled documents.
                    btnProcesar.Visible = UsuarioBL.EsAccesible(ePrograma.Documento_Recepcion_Programado, eTipoAcceso.Procesar)
                    btnRechazar.Visible = UsuarioBL.EsAccesible(ePrograma.Documento_Recepcion_Programado, eTipoAcceso.Rechazar)
                End If
            End If
            ' The detail is loaded in both branches, with id 0 for a new document, so TB is set
            ' before Actualizar_Labels reads it.
            TB = Documento_Recepcion_BL.Listar_Todos_Detalles(_Id_Registro)
            GridControl1.DataSource = TB
            Actualizar_Labels()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Agregar [F1]: the line typed in the purchase line dialog (Tran_Documento_Recepcion_Compra_No_Registrado, at the document's
    ''' IGV and year) joins the detail.</summary>
    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        Dim f As New Tran_Documento_Recepcion_Compra_No_Registrado With {.BE = New Documento_Recepcion_BE.DetalleBE, .IGV = Val(CStr(cbIGV.EditValue)),
            .Anio = CDate(deFechaEmision.EditValue).Year, .Glosa = CStr(txtGlosa.EditValue)}
        f.ShowDialog()
        ' The dialog signals acceptance with a Tag of "1". Any other value, including closing it,
        ' adds nothing.
        If CStr(f.Tag) <> "1" Then Return
        Dim r = TB.NewRow()
        ' The count is read before Add, so with 3 rows the new line gets sequence 4.
        r("secuencia") = TB.Rows.Count + 1 : r("dh") = f.BE.DH : r("glosa") = f.BE.Glosa : r("partida") = f.BE.Partida : r("partida_nombre") = f.BE.Partida_Nombre
        r("centro_costo") = f.BE.Centro_Costo : r("tipo_calculo") = f.BE.Tipo_Calculo : r("flag_detraccion") = f.BE.Flag_Detraccion : r("cantidad") = f.BE.Cantidad
        r("pu") = f.BE.PU : r("importe") = f.BE.Importe : r("no_afecto") = f.BE.No_Afecto : r("impuesto") = f.BE.Impuesto : r("total") = f.BE.Total
        TB.Rows.Add(r)
        Actualizar_Labels()
    End Sub

    Public Function Validar_Cabecera() As Boolean
        ' The checks run in a fixed order. The first missing field is reported and focused, and
        ' the later ones are not checked.
        If busProveedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proveedor", "error", My.Resources.problema)
            busProveedor.Focus()
            Return False
        ElseIf cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Moneda", "error", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        ElseIf busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Documento", "error", My.Resources.problema)
            busDocumento.Focus()
            Return False
        ElseIf busProyecto.Visible = True And (busProyecto.Codigo = Nothing Or busProyecto.Codigo = 0) Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proyecto", "error", My.Resources.problema)
            busProyecto.Focus()
            Return False
        ElseIf CStr(txtGlosa.EditValue) = "" Then
            AlertControl1.Show(Me, "Error", "Falta ingresar la glosa", "error", My.Resources.problema)
            txtGlosa.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Totals of the detail: value, exempt part, tax and total are the sums of the lines; the
    ''' deduction and guarantee fund are their percentages of the total, and the net to pay is
    ''' what is left. With manual calculation the typed totals stay.
    ''' </summary>
    Public Sub Actualizar_Labels()
        ' The fields are reset first so that repeated calls do not add onto earlier sums.
        Afecto = 0 : Inafecto = 0 : Impuesto = 0
        Dim Total As Decimal = 0
        For Each row As DataRow In TB.Rows
            ' Val of ToString turns a null cell into 0 instead of throwing.
            Afecto += Val(row("importe").ToString)
            Inafecto += Val(row("no_afecto").ToString)
            ' These columns are checked before use. If a column is absent, its sum stays zero.
            If TB.Columns.Contains("impuesto") Then Impuesto += Val(row("impuesto").ToString)
            If TB.Columns.Contains("total") Then Total += Val(row("total").ToString)
        Next
        If CStr(chCalculoManual.EditValue) <> "S" Then
            txtValorVenta.EditValue = Math.Round(Afecto, 2)
            txtInafecto.EditValue = Math.Round(Inafecto, 2)
            txtImpuesto.EditValue = Math.Round(Impuesto, 2)
            ' If the line totals add up to zero, the total is built from the parts: 100 + 0 + 18
            ' gives 118.
            txtTotal.EditValue = Math.Round(IIf(Total = 0, Afecto + Inafecto + Impuesto, Total), 2)
        End If
        ' The total is read back from the field, so under manual calculation the typed total
        ' drives the deductions.
        Dim totalDoc As Decimal = Val(CStr(txtTotal.EditValue))
        ' The deduction is rounded to whole units. For example, 1185 at 12% is 142.2, which gives
        ' 142.
        txtDetraccion.EditValue = IIf(CStr(chDetraccion.EditValue) = "S", Math.Round(totalDoc * Val(CStr(txtPorcDetraccion.EditValue)) / 100, 0), 0)
        ' The guarantee fund keeps two decimals. For example, 1180 at 5% gives 59.00.
        Fondo_Garantia = IIf(CStr(chFondoGarantia.EditValue) = "S", Math.Round(totalDoc * Val(CStr(txtPorcFondoGarantia.EditValue)) / 100, 2), 0)
        txtFondoGarantia.EditValue = Fondo_Garantia
        ' For example, 1180 - 118 - 59 gives a net to pay of 1003.
        txtNetoPagar.EditValue = totalDoc - Val(CStr(txtDetraccion.EditValue)) - Fondo_Garantia
    End Sub

End Class
