' Handles the toolbar, search and letter-pad events of the quick retail sale form, and recomputes
' the sale totals it displays. The vendor and customer toggles and the letter pad prepare the
' shared search control busGeneral. Its Actualizado event copies the chosen record into form
' fields through Bus_Vendedor or Bus_Cliente, and each of these paths ends with
' Validar_Panel_Producto(False, 0). Actualizar_Labels walks the item rows in Tabla, applies the
' discount and exchange rate, and extracts tax from the tax-inclusive amount. It writes shared
' total fields that other code reads, with behaviour driven by AppSettings keys.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration

Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' The getters and setters only read and write backing fields declared elsewhere in the class,
    ''' with no checks.
    ''' </summary>
    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property

    Public Property Codigo_Movimiento_Caja() As Integer
        Get
            Return _Codigo_Movimiento_Caja
        End Get
        Set(ByVal value As Integer)
            _Codigo_Movimiento_Caja = value
        End Set
    End Property

    ''' <summary>
    ''' Cambiar_FPV and Grabar_Cambio are only stored here; nothing in this code reads them.
    ''' </summary>
    Public Property Cambiar_FPV() As Boolean
        Get
            Return _Cambiar_FPV
        End Get
        Set(ByVal value As Boolean)
            _Cambiar_FPV = value
        End Set
    End Property

    Public Property Grabar_Cambio() As Boolean
        Get
            Return _Grabar_Cambio
        End Get
        Set(ByVal value As Boolean)
            _Grabar_Cambio = value
        End Set
    End Property

    'Descripcion:ZONA DE EVENTOS   

#Region "    Zona de Eventos"

    ''' <summary>
    ''' All form setup is delegated to Inicio when the form loads.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' This handler runs only when the toggle becomes checked, and unchecking does nothing. The
    ''' mode number passed is 2 here, 3 for the customer toggle, and 0 whenever a search or the
    ''' letter pad finishes.
    ''' </summary>
    Private Sub btnVendedor_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVendedor.CheckedChanged
        If btnVendedor.Checked Then
            Validar_Panel_Producto(True, CType(2, Integer))

        End If
    End Sub

    Private Sub btnCliente_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCliente.CheckedChanged
        If btnCliente.Checked Then
            Validar_Panel_Producto(True, CType(3, Integer))
        End If
    End Sub

    ''' <summary>
    ''' An empty Codigo means nothing was chosen, so no fields are copied, but the panel is still
    ''' reset below. Each filter is set after the result has arrived, so it applies to whatever
    ''' busGeneral searches next.
    ''' </summary>
    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        If busGeneral.Codigo <> "" Then
            If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Vendedor Or busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Vendedor_por_Letra Then
                busGeneral.Filtro = ""
                Bus_Vendedor()

            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Cliente Or busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Clientes_por_Letra Then
                busGeneral.Filtro = "a.tipo_persona=1"
                Bus_Cliente()
            End If
        End If
        ' This runs whether or not a record was selected, so every search event returns the panel
        ' to mode 0.
        Validar_Panel_Producto(False, CType(0, Integer))
    End Sub

    ''' <summary>
    ''' The letters typed on the pad become the search text and the popup opens. Customer lookups
    ''' allow adding and editing, while vendor lookups allow neither. If neither toggle is checked,
    ''' nothing happens and the pad stays visible.
    ''' </summary>
    Private Sub UcLetras_OK(ByVal Valor As String) Handles UcLetras.OK
        If btnCliente.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Clientes_por_Letra
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = True
            busGeneral.Editar = True
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        ElseIf btnVendedor.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Vendedor_por_Letra
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = False
            busGeneral.Editar = False
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Cancelling only hides the pad and resets the panel; busGeneral is left untouched.
    ''' </summary>
    Private Sub UcLetras_Salir(ByVal Valor As String) Handles UcLetras.Salir
        UcLetras.Visible = False

        Validar_Panel_Producto(False, CType(0, Integer))


    End Sub

    ''' <summary>
    ''' Saving always goes through the payment step in Forma_Pago_Venta.
    ''' </summary>
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Forma_Pago_Venta()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A reprint of Documento_Back happens only when Flag_DocManual_Back is not "S".
    ''' </summary>
    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        If Flag_DocManual_Back <> "S" Then
            Ticket(Documento_Back)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Every accumulator is reset first, so the method can be rerun after any change to the rows or
    ''' the discount without double counting.
    ''' </summary>
    Sub Actualizar_Labels()
        Try
            S_Total = 0
            D_Total = 0
            Impuesto = 0
            Dcto = 0
            Dcto_inafecto = 0
            Total = 0
            T_Afecto = 0
            T_Inafecto = 0
            IGV_Adelantado = 0
            Imp_Adelantado = 0
            Dim R As DataRow

            ' Every row adds importe_total to both S_Total and T_Afecto, and rows flagged "S" also
            ' add it to T_Inafecto. For rows of 100 (normal) and 50 (flagged), S_Total = 150,
            ' T_Afecto = 150 and T_Inafecto = 50.
            For Each R In Tabla.Rows
                S_Total = S_Total + R.Item("importe_total")
                T_Afecto = T_Afecto + R.Item("importe_total")
                If R.Item("flag_inafecto") = "S" Then
                    T_Inafecto = T_Inafecto + R.Item("importe_total")
                End If

            Next

            ' With the setting "S", the discount is the txtDscto percentage of the gross, rounded
            ' to whole units: 10% of 150 is 15, and of 50 is 5. Math.Round defaults to banker's
            ' rounding, so 12.5 becomes 12. Otherwise the amounts already stored on BE are used.
            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                Dcto = Math.Round(((txtDscto.EditValue / 100) * S_Total))
                Dcto_inafecto = Math.Round(((txtDscto.EditValue / 100) * T_Inafecto))
            Else
                Dcto = BE.Importe_Descuento
                Dcto_inafecto = BE.Importe_InAfecto
            End If

            ' For credit-note document codes the discount is forced negative, so the subtraction
            ' below raises the total: a discount of 15 on 150 gives 165.
            If BE.Codigo_Documento = ConfigurationManager.AppSettings.Item("doc_notacredito") Or BE.Codigo_Documento = ConfigurationManager.AppSettings.Item("doc_ticket_notacredito") Then
                Dcto = Math.Abs(Dcto) * -1
            End If
            S_Total = S_Total - Dcto

            T_Inafecto = T_Inafecto - Dcto_inafecto

            ' A zero exchange rate yields a foreign total of 0 instead of dividing by zero; with
            ' S_Total 135 and a rate of 3.5, D_Total is about 38.57.
            If Tipo_Cambio_Back = 0 Then
                D_Total = 0
            Else
                D_Total = S_Total / Tipo_Cambio_Back
            End If


            ' For currency "01" the totals are shown unchanged. For "02" both labels and both
            ' totals are multiplied by tipo_cambio_pos, so the tax below works on the converted
            ' figures; Val returns 0 for a non-numeric setting, which zeroes them.
            If BE.Codigo_Moneda = "01" Then
                lbSoles.Text = ConfigurationManager.AppSettings.Item("moneda_mn") & " " & Format(S_Total, "n")
                lbDolares.Text = ConfigurationManager.AppSettings.Item("moneda_me") & " " & Format(D_Total, "n")
            ElseIf BE.Codigo_Moneda = "02" Then
                lbSoles.Text = ConfigurationManager.AppSettings.Item("moneda_mn") & " " & Format((S_Total) * (Val(ConfigurationManager.AppSettings.Item("tipo_cambio_pos"))), "n")
                lbDolares.Text = ConfigurationManager.AppSettings.Item("moneda_me") & " " & Format((D_Total) * (Val(ConfigurationManager.AppSettings.Item("tipo_cambio_pos"))), "n")
                S_Total = Format((S_Total) * (Val(ConfigurationManager.AppSettings.Item("tipo_cambio_pos"))), "n")
                D_Total = Format((D_Total) * (Val(ConfigurationManager.AppSettings.Item("tipo_cambio_pos"))), "n")
            End If

            ' Tax is recomputed only when at least one payment row exists; otherwise Impuesto
            ' stays 0 and Total equals S_Total. The gift-card and other branches compute the same
            ' values.
            If Tabla_FPV.Rows.Count > 0 Then
                Dim dr() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='" & ConfigurationManager.AppSettings.Item("codigo_gift_card_pos") & "'")

                If dr.Length > 0 Then
                    IGV_Adelantado = 0
                    If ConfigurationManager.AppSettings.Item("redondea_igv_pos") = "S" Then
                        ' Tax is taken out of a tax-inclusive amount: with igv 18 and S_Total 118,
                        ' the result is 118 - 118/1.18 = 18.
                        Impuesto = Math.Round(S_Total - (S_Total / (1 + (CDbl(ConfigurationManager.AppSettings.Item("igv")) / 100))))
                    Else
                        Impuesto = S_Total - (S_Total / (1 + (CDbl(ConfigurationManager.AppSettings.Item("igv")) / 100)))
                    End If
                Else
                    IGV_Adelantado = 0
                    If ConfigurationManager.AppSettings.Item("redondea_igv_pos") = "S" Then
                        Impuesto = Math.Round(S_Total - (S_Total / (1 + (CDbl(ConfigurationManager.AppSettings.Item("igv")) / 100))))
                    Else
                        Impuesto = S_Total - (S_Total / (1 + (CDbl(ConfigurationManager.AppSettings.Item("igv")) / 100)))
                    End If
                End If
            End If

            ' Total is the amount before tax; continuing the example, 118 - 18 = 100.
            Total = S_Total - Impuesto

        Catch ex As Exception
            ' Any exception, such as a DBNull row value or a non-numeric igv, stops the update
            ' partway and shows only this alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    ''' <summary>
    ''' T_Afecto and T_Inafecto are rebuilt from the per-row total_afecto and total_inafecto
    ''' columns. Actualizar_Labels also writes these two fields, so whichever method runs last
    ''' decides their values.
    ''' </summary>
    Sub Carcular_Afecto_InAfecto()
        Dim r As DataRow
        Dim afectoConDescuento As Decimal
        T_Afecto = 0
        T_Inafecto = 0

        For Each r In Tabla.Rows
            afectoConDescuento = 0
            ' The discount is applied per row and the tax is then stripped: a total_afecto of 118
            ' at 10% gives 106.2, and 106.2 / 1.18 = 90. Each row is rounded separately when
            ' rounding is on. The inafecto part is never discounted.
            afectoConDescuento = r.Item("total_afecto") - ((txtDscto.EditValue / 100) * (r.Item("total_afecto")))
            If ConfigurationManager.AppSettings.Item("redondea_igv_pos") = "S" Then
                T_Afecto = T_Afecto + Math.Round((afectoConDescuento) / (1 + (CDbl(ConfigurationManager.AppSettings.Item("igv")) / 100)))
            Else
                T_Afecto = T_Afecto + ((afectoConDescuento) / (1 + (CDbl(ConfigurationManager.AppSettings.Item("igv")) / 100)))
            End If

            T_Inafecto = T_Inafecto + r.Item("total_inafecto")

        Next


    End Sub

    ''' <summary>
    ''' The product record is loaded by code into VGridControl1, then an image is chosen. The
    ''' product folder's &lt;code&gt;.JPG comes first, then the generic folder's
    ''' &lt;generic&gt;.JPG, then the logo file. A folder setting of "" or "\" counts as unset, and
    ''' paths are plain concatenations, so a folder setting needs its trailing separator.
    ''' </summary>
    Sub Datos_Producto(ByVal Codigo_Producto As String, ByVal Codigo_Generico As String)
        Try
            Dim anterior As System.Drawing.Image = peFoto.Image
            VGridControl1.DataSource = Producto_BL.Listar_Todos(Codigo_Producto, Definiciones.eTipoBusqueda.Codigo, 0, 0, "", False, "", False, False, Nothing)

            ' When the product folder is unset, none of the branches loads an image, even if the
            ' generic or logo settings are present.
            If ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then
                If ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                    If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    Else
                    End If
                Else
                End If
            Else
                If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_productos_pos") & Codigo_Producto & ".JPG") Then
                    peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_productos_pos") & Codigo_Producto & ".JPG")
                Else
                    If ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                        If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                        Else
                            If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                                peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            Else
                            End If

                        End If

                    Else
                        If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG") Then
                            peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                        Else
                            If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                            Else
                                If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                                    peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                                Else
                                End If

                            End If

                        End If
                    End If

                End If

            End If

            ' Image.FromFile keeps its file open until disposal, so the old picture is disposed
            ' only when a new one actually replaced it. If no candidate file existed, the old
            ' picture is kept.
            If anterior IsNot Nothing AndAlso anterior IsNot peFoto.Image Then anterior.Dispose()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' The chosen vendor's code and name are stored, and the name becomes the ribbon group caption.
    ''' </summary>
    Sub Bus_Vendedor()
        Vend_Codigo = busGeneral.Codigo
        Vend_Desc = busGeneral.Descripcion
        RibbonPageGroup3.Text = Vend_Desc
        Validar_Panel_Producto(False, CType(0, Integer))

    End Sub

    ''' <summary>
    ''' Rows(0) needs the search table to hold at least one row, and this method has no exception
    ''' handler of its own.
    ''' </summary>
    Sub Bus_Cliente()
        Aux_Codigo = busGeneral.Codigo
        Aux_Desc = busGeneral.Tabla.Rows(0).Item("persona")
        Aux_Identidad = busGeneral.Tabla.Rows(0).Item("numero_identidad")
        Aux_Tipo_Identidad = busGeneral.Tabla.Rows(0).Item("tipo_identidad")
        DockPanel2.Text = Aux_Desc
        ' The greeting is considered only when the flag is "S" and cumpleanio is non-empty. The
        ' value is compared as "dd/MM", so "05/03" matches 5 March.
        If (ConfigurationManager.AppSettings.Item("flag_saludo_onomastico_pos") = "S" And busGeneral.Tabla.Rows(0).Item("cumpleanio") <> "") Then
            If busGeneral.Tabla.Rows(0).Item("cumpleanio") = Now.Day.ToString("00") & "/" & Now.Month.ToString("00") Then
                Dim FormOnomastico As New Onomastico()
                FormOnomastico.Cumpleanio = busGeneral.Tabla.Rows(0).Item("cumpleanio")
                FormOnomastico.ShowDialog()
            ElseIf Now.Date > CDate(busGeneral.Tabla.Rows(0).Item("cumpleanio") & "/2000").AddYears(Now.Year - 2000).Date Then
                If (Math.Abs(DateDiff(DateInterval.Day, Now, CDate(busGeneral.Tabla.Rows(0).Item("cumpleanio") & "/2000").AddYears(Now.Year - 2000)))) <= (ConfigurationManager.AppSettings("dias_despues_onomastico_pos")) Then
                    Dim FormOnomastico As New Onomastico()
                    FormOnomastico.Cumpleanio = busGeneral.Tabla.Rows(0).Item("cumpleanio")
                    FormOnomastico.ShowDialog()
                End If
            Else
                ' An upcoming birthday this year is checked against
                ' dias_antes_onomastico_pos.
                If (Math.Abs(DateDiff(DateInterval.Day, CDate(busGeneral.Tabla.Rows(0).Item("cumpleanio") & "/2000").AddYears(Now.Year - 2000), Now))) <= (ConfigurationManager.AppSettings("dias_antes_onomastico_pos")) Then
                    Dim FormOnomastico As New Onomastico()
                    FormOnomastico.Cumpleanio = busGeneral.Tabla.Rows(0).Item("cumpleanio")
                    FormOnomastico.ShowDialog()
                End If
            End If
        End If

        ' The panel is reset whether or not a greeting was shown.
        Validar_Panel_Producto(False, CType(0, Integer))
    End Sub

End Class
