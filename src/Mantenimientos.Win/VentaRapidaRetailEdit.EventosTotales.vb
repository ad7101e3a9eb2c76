' Handles the retail quick-sale form's button, search and grid events, and recomputes its totals.
' The seller and customer ribbon toggles open the panel through Validar_Panel_Producto. The letter
' pad UcLetras passes typed text to the busGeneral search popup, and the chosen record is applied
' through Bus_Vendedor or Bus_Cliente before the panel is reset. Actualizar_Labels and
' Carcular_Afecto_InAfecto both read the lines in Tabla, the txtDscto percentage and the igv
' setting, and both overwrite the shared fields T_Afecto and T_Inafecto, so the split left behind
' is whichever ran last. Selecting a grid row loads that product's details and picture through
' Datos_Producto.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports System.Configuration
Imports TelviZo.BusinessEntities.General
Imports Reportes.Logica
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General.Controles
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports Utilitarios.Win32
Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Backing fields for the public properties below; in this file only those accessors read or
    ''' write them.
    ''' </summary>
    Private _Codigo_Movimiento_Caja As Integer
    Private _Cambiar_FPV As Boolean
    Private _Grabar_Cambio As Boolean
    Private _codigo_documento As String
    Public Property Codigo_documento As String
        Get
            Return _codigo_documento
        End Get
        Set(value As String)
            _codigo_documento = value
        End Set
    End Property
    Public Property Codigo_Movimiento_Caja As Integer
        Get
            Return _Codigo_Movimiento_Caja
        End Get
        Set(value As Integer)
            _Codigo_Movimiento_Caja = value
        End Set
    End Property
    Public Property Cambiar_FPV As Boolean
        Get
            Return _Cambiar_FPV
        End Get
        Set(value As Boolean)
            _Cambiar_FPV = value
        End Set
    End Property
    Public Property Grabar_Cambio As Boolean
        Get
            Return _Grabar_Cambio
        End Get
        Set(value As Boolean)
            _Grabar_Cambio = value
        End Set
    End Property
    ''' <summary>
    ''' All form setup is delegated to Inicio.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    ''' <summary>
    ''' Only a change to checked acts; unchecking leaves the panel as it is. Seller mode passes 2
    ''' here and customer mode below passes 3.
    ''' </summary>
    Private Sub btnVendedor_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnVendedor.CheckedChanged
        If btnVendedor.Checked = True Then
            Validar_Panel_Producto(True, 2)
        End If

    End Sub
    Private Sub btnCliente_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnCliente.CheckedChanged
        If btnCliente.Checked = True Then
            Validar_Panel_Producto(True, 3)
        End If
    End Sub
    ''' <summary>
    ''' Runs when the search returns a record. An empty Codigo means nothing was chosen, so only the
    ''' panel reset at the end runs. On the seller path Bus_Vendedor has already reset the panel
    ''' once, so the final call repeats it. The customer filter "a.tipo_persona=1" is set before
    ''' Bus_Cliente runs.
    ''' </summary>
    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        If busGeneral.Codigo <> "" Then
            If busGeneral.TipoBusqueda = eBusqueda_Nuevo.Vendedor_Retail Or busGeneral.TipoBusqueda = eBusqueda_Nuevo.Vendedor Then
                busGeneral.Filtro = ""
                Bus_Vendedor()
            ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cliente_Retail Or busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cliente Then
                busGeneral.Filtro = "a.tipo_persona=1"
                Bus_Cliente()
            End If
        End If
        Validar_Panel_Producto(False, 0)
    End Sub
    ''' <summary>
    ''' Reads the focused row rather than the selection set, so with several rows selected the
    ''' details follow whichever row holds focus.
    ''' </summary>
    Private Sub GridView2_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        Datos_Producto(GridView2.GetFocusedRowCellValue("codigo_producto"), GridView2.GetFocusedRowCellValue("codigo_generico"))
    End Sub
    ''' <summary>
    ''' Sends text typed on UcLetras to a busGeneral search. Customer searches allow adding and
    ''' editing records from the popup; seller searches allow neither. The filter is cleared here
    ''' and set again in busGeneral_Actualizado after a customer is picked. If neither toggle is
    ''' checked, nothing happens and UcLetras stays visible.
    ''' </summary>
    Private Sub UcLetras_OK(ByVal Valor As String) Handles UcLetras.OK
        If btnCliente.Checked = True Then
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cliente
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = True
            busGeneral.Editar = True
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        ElseIf btnVendedor.Checked = True Then
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Vendedor
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = False
            busGeneral.Editar = False
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Cancelling the pad hides it and returns the panel to the same (False, 0) state used after a
    ''' finished search.
    ''' </summary>
    Private Sub UcLetras_Salir(ByVal Valor As String) Handles UcLetras.Salir
        UcLetras.Visible = False
        Validar_Panel_Producto(False, 0)
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick

        Forma_Pago_Venta()


    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reprints the last document through Ticket(Documento_Back) unless Flag_DocManual_Back is "S";
    ''' any other value, including an empty one, prints.
    ''' </summary>
    Private Sub btnImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImprimir.ItemClick
        If Not Flag_DocManual_Back = "S" Then
            Ticket(Documento_Back)
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the sale totals from Tabla and writes them to the currency labels. Every
    ''' accumulator is zeroed first because they are shared fields that would otherwise add to the
    ''' previous run.
    ''' </summary>
    Public Sub Actualizar_Labels()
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
            For Each Dr As DataRow In Tabla.Rows
                S_Total = S_Total + Dr("importe_total")
                ' T_Afecto receives every line's importe_total, including exempt lines, while
                ' T_Inafecto receives only lines flagged "S".
                T_Afecto = T_Afecto + Dr("importe_total")
                If Dr("flag_inafecto") = "S" Then
                    T_Inafecto = T_Inafecto + Dr("importe_total")
                End If
            Next
            ' With rounding on, the discount is the txtDscto percentage of the gross, rounded to a
            ' whole unit by Math.Round's default round-half-to-even rule: 10% of 125 is 12.5,
            ' which becomes 12. Otherwise the amounts already held on BE are used.
            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                Dcto = System.Math.Round((txtDscto.EditValue / 100) * S_Total)
                Dcto_inafecto = System.Math.Round((txtDscto.EditValue / 100) * T_Inafecto)
            Else
                Dcto = BE.Importe_Descuento
                Dcto_inafecto = BE.Importe_InAfecto
            End If
            ' For either credit-note document code the discount is made negative, so the
            ' subtraction below raises S_Total by that amount: a gross of 200 with Dcto 20 gives
            ' 220.
            If BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_notacredito") Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                Dcto = Math.Abs(Dcto) * -1
            End If
            S_Total = S_Total - Dcto
            T_Inafecto = T_Inafecto - Dcto_inafecto
            ' A zero exchange rate yields a zero foreign total instead of dividing by zero.
            If Tipo_Cambio_Back = 0 Then
                D_Total = 0
            Else
                D_Total = S_Total / Tipo_Cambio_Back
            End If
            ' Currency "01" shows the totals as computed, and "02" multiplies both by
            ' tipo_cambio_pos before showing them. Any other code leaves the labels unchanged.
            If BE.Codigo_Moneda = "01" Then
                lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") & " " & Format(S_Total, "n")
                lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") & " " & Format(D_Total, "n")
            ElseIf BE.Codigo_Moneda = "02" Then
                lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") & " " & Format(CDbl(S_Total) * Val(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
                lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") & " " & Format(CDbl(D_Total) * Val(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
                ' Assigning from Format(..., "n") rounds the stored totals to the culture's
                ' default number of decimals and converts the text back implicitly, so the tax
                ' step below works on the rounded values.
                S_Total = Format(CDbl(S_Total) * Val(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
                D_Total = Format(CDbl(D_Total) * Val(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
            End If
            ' Tax is extracted only when Tabla_FPV has payment rows. With none, Impuesto stays 0
            ' and Total equals S_Total. Gift-card and other payments use the same formula: with
            ' igv 18 and S_Total 118, 118 / 1.18 = 100, so Impuesto is 18 and Total is 100.
            If Tabla_FPV.Rows.Count > 0 Then
                Dim Dr_GiftCard() As DataRow
                Dr_GiftCard = Tabla_FPV.Select("codigo_forma_pagoventa='" & ConfigurationManager.AppSettings("codigo_gift_card_pos") & "'")
                If Dr_GiftCard.Length > 0 Then
                    IGV_Adelantado = 0
                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        Impuesto = Math.Round(S_Total - (S_Total / (1 + (CDbl(ConfigurationManager.AppSettings("igv")) / 100))))
                    Else
                        Impuesto = S_Total - (S_Total / (1 + (CDbl(ConfigurationManager.AppSettings("igv")) / 100)))
                    End If
                Else
                    IGV_Adelantado = 0
                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        Impuesto = Math.Round(S_Total - (S_Total / (1 + (CDbl(ConfigurationManager.AppSettings("igv")) / 100))))
                    Else
                        Impuesto = S_Total - (S_Total / (1 + (CDbl(ConfigurationManager.AppSettings("igv")) / 100)))
                    End If
                End If
            End If
            Total = S_Total - Impuesto
        Catch ex As Exception
            ' On any error the alert is shown and the fields keep whatever values they had
            ' reached.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Splits Tabla into the taxable base without IGV and the exempt amount. For each line, the
    ''' txtDscto percentage is taken off total_afecto and then IGV is removed: with 10% and 118,
    ''' 106.2 / 1.18 = 90. With rounding on, each line is rounded before summing, so the result can
    ''' differ from rounding the sum. total_inafecto is summed without any discount.
    ''' </summary>
    Public Sub Carcular_Afecto_InAfecto()
        T_Afecto = 0
        T_Inafecto = 0
        For Each Dr As DataRow In Tabla.Rows
            Dim afectoConDescuento As Decimal = 0
            afectoConDescuento = Dr("total_afecto") - ((txtDscto.EditValue / 100) * Dr("total_afecto"))
            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                T_Afecto = T_Afecto + (System.Math.Round(afectoConDescuento / (1 + (CDbl(ConfigurationManager.AppSettings("igv")) / 100))))
            Else
                T_Afecto = T_Afecto + (afectoConDescuento / (1 + (CDbl(ConfigurationManager.AppSettings("igv")) / 100)))
            End If
            T_Inafecto = T_Inafecto + Dr("total_inafecto")
        Next
    End Sub
    ''' <summary>
    ''' Shows the product record in VGridControl1 and a picture in peFoto. The picture is the first
    ''' existing file among these: ruta_productos_pos plus the product code plus ".JPG", then
    ''' ruta_imagenes_genericos_pos plus the generic code plus ".JPG", then the
    ''' ruta_logocomercial_pos file.
    ''' </summary>
    Public Sub Datos_Producto(ByVal Codigo_Producto As String, ByVal Codigo_Generico As String)
        Try
            ' The previous image is kept so it can be disposed once replaced, since Image.FromFile
            ' keeps its file open until the image is disposed.
            Dim anterior As System.Drawing.Image = peFoto.Image
            VGridControl1.DataSource = Producto_BL.Listar_Todos(Codigo_Producto, eTipoBusqueda.Codigo, 0, 0, "", False, "", False, False, Nothing)
            ' Cleared first so that a product without a picture does not keep showing the previous
            ' one.
            peFoto.Image = Nothing

            ' A folder setting that is empty or just "\" is treated as not configured, and that
            ' step of the chain is skipped.
            If ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then
                If ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                    If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    Else
                        ' When no candidate file exists, peFoto shows no image.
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
            ' Disposal is skipped when the same object is still displayed, which would otherwise
            ' leave peFoto holding a disposed image.
            If anterior IsNot Nothing AndAlso anterior IsNot peFoto.Image Then anterior.Dispose()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the seller chosen in busGeneral. CInt throws on a non-numeric code, and the error
    ''' reaches the caller because there is no handler here. The description is also shown as the
    ''' RibbonPageGroup3 caption.
    ''' </summary>
    Public Sub Bus_Vendedor()
        Vend_Codigo = CInt(busGeneral.Codigo)
        Vend_Desc = busGeneral.Descripcion
        RibbonPageGroup3.Text = Vend_Desc
        Validar_Panel_Producto(False, 0)
    End Sub
End Class
