' Connects the form's ribbon toggles, search control, letter pad and product grid to the sale's
' line table Tabla. It also recomputes that table's amounts into totals the form's methods share
' (S_Total, D_Total, T_Afecto, T_Inafecto, IGV_Adelantado, Impuesto, Total). Editing the amount or
' the currency rewrites the unit price of the advance product row. Actualizar then recomputes that
' one row, and Actualizar_Labels re-sums every row and refreshes the labels. Actualizar has to run
' before Actualizar_Labels, because the sums read the importe_total that the row update writes.
Imports TelviZo.BusinessEntities
Imports System.Math
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars.Ribbon
Imports System.Configuration.ConfigurationManager

Partial Public Class Tran_GiftCard_DetalleDoc_prueba
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cargar_Datos()
    End Sub

    ''' <summary>
    ''' Only switching the toggle on has an effect; unchecking leaves the panel as it is. The vendor
    ''' toggle passes 2, and the client toggle passes 3 in the same call.
    ''' </summary>
    Private Sub btnVendedor_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVendedor.CheckedChanged
        If btnVendedor.Checked = True Then
            Validar_Panel_Producto(True, 2)
        Else
        End If
    End Sub

    Private Sub btnCliente_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCliente.CheckedChanged
        If btnCliente.Checked = True Then
            Validar_Panel_Producto(True, 3)
        End If
    End Sub

    ''' <summary>
    ''' An empty Codigo skips every lookup, but the panel is closed with
    ''' Validar_Panel_Producto(False, 0) either way. Only the ProductosKardex, VendedorGeneral and
    ''' ClienteGeneral search types are dispatched; any other type just closes the panel.
    ''' </summary>
    Private Sub busGeneral_Actualizado(Valor As String) Handles busGeneral.Actualizado
        If busGeneral.Codigo <> "" Then
            If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ProductosKardex Then
                Bus_Producto()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.VendedorGeneral Then
                Bus_Vendedor()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ClienteGeneral Then
                Bus_Cliente()
            End If
        End If
        Validar_Panel_Producto(False, 0)
    End Sub

    ''' <summary>
    ''' Although it fires on selection changes, it reads the focused row, so the details and photo
    ''' follow the focused row and not the whole set of selected rows.
    ''' </summary>
    Private Sub GridView2_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        Datos_Producto(GridView2.GetFocusedRowCellValue("codigo_producto"), GridView2.GetFocusedRowCellValue("codigo_generico"))
    End Sub

    ''' <summary>
    ''' Passes the text typed on the letter pad to the search popup and clears any previous filter.
    ''' Customer searches allow adding and editing records, while vendor searches allow neither. If
    ''' neither toggle is checked, nothing happens and the pad stays visible.
    ''' </summary>
    Private Sub UcLetras_OK(Valor As String) Handles UcLetras.OK
        If btnCliente.Checked = True Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Clientes
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = True
            busGeneral.Editar = True
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        ElseIf btnVendedor.Checked = True Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Vendedores
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = False
            busGeneral.Editar = False
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Cancelling the pad hides it and closes the panel without searching.
    ''' </summary>
    Private Sub UcLetras_Salir(Valor As String) Handles UcLetras.Salir
        UcLetras.Visible = False
        Validar_Panel_Producto(False, 0)
    End Sub

    ''' <summary>
    ''' The save button runs Cobrar directly; this handler does no checks of its own.
    ''' </summary>
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Cobrar()
    End Sub

    Private Sub txtImporteTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtImporteTotal.EditValueChanged
        ' The OldEditValue comparison skips the whole recalculation when the editor raises a
        ' change without a different value.
        If Me.txtImporteTotal.EditValue <> Me.txtImporteTotal.OldEditValue Then
            For Each Fila As DataRow In Me.Tabla.Rows
                ' Only rows whose code matches codigo_adelanto_pos take the typed amount as their
                ' unit price.
                If Fila.Item("codigo_producto") = AppSettings("codigo_adelanto_pos") Then
                    ' Currency "02" multiplies the amount by tipo_cambio_pos, so 100 at a rate of
                    ' 3.5 becomes a unit price of 350. Any other currency code stores the amount
                    ' unchanged.
                    If Me.cbMoneda.EditValue = "02" Then
                        Fila.Item("precio_unitario") = Me.txtImporteTotal.EditValue * AppSettings("tipo_cambio_pos")
                    Else
                        Fila.Item("precio_unitario") = Me.txtImporteTotal.EditValue
                    End If
                End If
            Next
            ' AcceptChanges commits the new prices, so the rows go back to Unchanged before the
            ' advance row is recomputed and the totals re-summed.
            Tabla.AcceptChanges()
            Actualizar(AppSettings("codigo_adelanto_pos"))
            Actualizar_Labels()
        End If
    End Sub

    ''' <summary>
    ''' Does the same repricing as the amount editor but without the OldEditValue check, so every
    ''' currency change reprices the advance row even when the amount is the same.
    ''' </summary>
    Private Sub cbMoneda_EditValueChanged(sender As Object, e As EventArgs) Handles cbMoneda.EditValueChanged
        For Each Fila As DataRow In Me.Tabla.Rows
            If Fila.Item("codigo_producto") = AppSettings("codigo_adelanto_pos") Then
                If Me.cbMoneda.EditValue = "02" Then
                    Fila.Item("precio_unitario") = Me.txtImporteTotal.EditValue * AppSettings("tipo_cambio_pos")
                Else
                    Fila.Item("precio_unitario") = Me.txtImporteTotal.EditValue
                End If
            End If
        Next
        Tabla.AcceptChanges()
        Actualizar(AppSettings("codigo_adelanto_pos"))
        Actualizar_Labels()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Recomputes only the first row whose codigo_producto equals the argument and then stops, so a
    ''' second row with the same code keeps its old amounts. With quantity 3, price 20 and no
    ''' discount, the amount is 60. That 60 ends up in total_inafecto and importe_total, and
    ''' importe_subtotal is reset to 0. A stock_fecha of 10 leaves stock at 7.
    ''' </summary>
    Public Sub Actualizar(ByVal codigo_producto As String)
        For Each Fila As DataRow In Tabla.Rows
            If Fila.Item("codigo_producto") = codigo_producto Then
                If AppSettings("redondea_igv_pos") = "S" Then
                    ' Rounds to whole units with Math.Round, which rounds halves to even: quantity
                    ' 2, price 10.25 and 10% discount give 2 * (10.25 - 1.025) = 18.45, stored as
                    ' 18. The unrounded branch below applies the same discount without rounding.
                    Fila.Item("importe_subtotal") = Math.Round((Fila.Item("cantidad") * (Fila.Item("precio_unitario") - ((Fila.Item("porc_descuento") / 100) * Fila.Item("precio_unitario")))))
                Else
                    Fila.Item("importe_subtotal") = Fila.Item("cantidad") * (Fila.Item("precio_unitario") - ((Fila.Item("porc_descuento") / 100) * Fila.Item("precio_unitario")))
                End If
                ' The row is marked non-taxed just before the test, so its whole amount moves to
                ' total_inafecto with zero tax and zero total_afecto.
                Fila.Item("flag_inafecto") = "S"
                If Fila.Item("flag_inafecto") = "S" Then
                    Fila.Item("importe_impuesto") = 0.0
                    Fila.Item("total_afecto") = 0.0
                    Fila.Item("total_inafecto") = Fila.Item("importe_subtotal")
                    Fila.Item("importe_subtotal") = 0
                Else
                    If AppSettings("redondea_igv_pos") = "S" Then
                        Fila.Item("importe_impuesto") = Math.Round(Fila.Item("importe_subtotal") - (Fila.Item("importe_subtotal") / ((1 + (AppSettings("igv")) / 100))))
                    Else
                        Fila.Item("importe_impuesto") = Fila.Item("importe_subtotal") - (Fila.Item("importe_subtotal") / ((1 + (AppSettings("igv")) / 100)))
                    End If
                    Dim Reafecto As Decimal = (Fila.Item("importe_subtotal") - (0.0 * Fila.Item("importe_subtotal")))
                    If AppSettings("redondea_igv_pos") = "S" Then
                        Fila.Item("total_afecto") = Math.Round(Reafecto / ((1 + (AppSettings("igv")) / 100)))
                    Else
                        Fila.Item("total_afecto") = Reafecto / ((1 + (AppSettings("igv")) / 100))
                    End If
                    Fila.Item("total_inafecto") = 0.0
                End If
                Fila.Item("importe_total") = Fila.Item("total_inafecto")
                Fila.Item("stock") = Fila.Item("stock_fecha") - Fila.Item("cantidad")
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Zeroes the shared totals before summing every row, so repeated calls don't accumulate.
    ''' </summary>
    Public Sub Actualizar_Labels()
        S_Total = 0
        D_Total = 0
        Impuesto = 0
        Dcto = 0
        Total = 0
        T_Afecto = 0
        T_Inafecto = 0
        IGV_Adelantado = 0
        Imp_Adelantado = 0
        For Each Fila As DataRow In Tabla.Rows
            S_Total += Fila.Item("importe_total")
            T_Afecto += Fila.Item("total_afecto")
            T_Inafecto += Fila.Item("total_inafecto")
        Next
        If AppSettings("redondea_igv_pos") = "S" Then
            ' Dcto is zero times the subtotal, so the discount is always 0 and S_Total passes
            ' through unchanged.
            Dcto = Math.Round(0.0 * S_Total)
        Else
            Dcto = (0.0 * S_Total)
        End If
        'Descuento Se Aplica al Final de Todo.
        S_Total = S_Total - Dcto
        ' The dollar label divides by tipo_cambio_pos, so S_Total 350 at a rate of 3.5 shows 100.
        ' Both labels are written before the gift card tax below is worked out, so they show
        ' S_Total and not Total.
        D_Total = S_Total / AppSettings("tipo_cambio_pos") 'Dolares
        'Soles
        lbSoles.Text = AppSettings("moneda_mn") & " " & Format(S_Total, "n")

        'Dolares
        lbDolares.Text = AppSettings("moneda_me") & " " & Format(D_Total, "n")

        'Impuesto -- Por Facturar con Gift Card
        If Tabla_FPV.Rows.Count > 0 Then
            ' Finds the payment rows whose method is the gift card code in codigo_gift_card_pos.
            ' When Tabla_FPV has no rows at all, IGV_Adelantado and Impuesto keep the zero set at
            ' the top.
            Dim Filas() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='" & AppSettings("codigo_gift_card_pos") & "'")

            If Filas.Length > 0 Then
                ' With flag_gift_card_no_bv_ft_pos set to S, no advance tax is computed and
                ' Imp_Adelantado stays 0.
                If AppSettings("flag_gift_card_no_bv_ft_pos") = "S" Then
                    IGV_Adelantado = 0.0
                    If AppSettings("redondea_igv_pos") = "S" Then
                        Impuesto = 0.0
                    Else
                        Impuesto = 0.0
                    End If
                Else
                    Imp_Adelantado = 0.0
                    Dim Exc As Decimal = 0.0
                    Dim Nnf As Decimal = 0.0
                    For Each Fila As DataRow In Filas
                        ' Adds up importe_total of every gift card payment row, so a payment split
                        ' over several cards counts as one amount.
                        Imp_Adelantado += Fila.Item("importe_total")
                    Next

                    Exc = (S_Total - Imp_Adelantado)
                    ' Nnf is the tax contained in a tax-inclusive amount: with S_Total 118 and igv
                    ' 18, 118 / 1.18 = 100, so Nnf is 18. Impuesto is 0 in both branches, so
                    ' IGV_Adelantado equals Nnf whether Exc is positive or not. It is rounded to a
                    ' whole unit when redondea_igv_pos is S.
                    Nnf = (S_Total - (S_Total / (1 + (AppSettings("igv")) / 100)))
                    If AppSettings("redondea_igv_pos") = "S" Then
                        If Exc > 0 Then
                            Impuesto = 0.0
                            IGV_Adelantado = Math.Round(Nnf - Impuesto)
                        Else
                            Impuesto = 0.0
                            IGV_Adelantado = Math.Round(Nnf)
                        End If
                    Else
                        If Exc > 0 Then
                            Impuesto = 0.0
                            IGV_Adelantado = Nnf - Impuesto
                        Else
                            Impuesto = 0.0
                            IGV_Adelantado = Nnf
                        End If
                    End If
                End If
            Else
                IGV_Adelantado = 0.0
                If AppSettings("redondea_igv_pos") = "S" Then
                    Impuesto = 0.0
                Else
                    Impuesto = 0.0
                End If
            End If
        End If
        'Total
        Total = S_Total - Impuesto
    End Sub

    ''' <summary>
    ''' Rebuilds T_Afecto and T_Inafecto from the rows, overwriting the values Actualizar_Labels
    ''' summed. Non-taxed rows add only their total_inafecto. Other rows also add importe_subtotal
    ''' with the tax taken out, so 118 at igv 18 adds 100. That value is rounded per row when
    ''' redondea_igv_pos is S, so the total is a sum of already rounded amounts.
    ''' </summary>
    Public Sub Carcular_Afecto_InAfecto()
        T_Afecto = 0.0
        T_Inafecto = 0.0
        Dim Sub_Importe As Decimal = 0.0
        For Each Fila As DataRow In Tabla.Rows
            If Fila.Item("flag_inafecto") = "S" Then
                T_Afecto += 0.0
                T_Inafecto += Fila.Item("total_inafecto")
            Else
                Sub_Importe = 0.0
                Sub_Importe = Fila.Item("importe_subtotal") - (0.0 * Fila.Item("importe_subtotal"))
                If AppSettings("redondea_igv_pos") = "S" Then
                    T_Afecto += Math.Round(Sub_Importe / ((1 + (AppSettings("igv")) / 100)))
                Else
                    T_Afecto += Sub_Importe / ((1 + (AppSettings("igv")) / 100))
                End If

                T_Inafecto += Fila.Item("total_inafecto")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Binds the detail grid to the product listing filtered by this code, then looks for a photo
    ''' in a fixed order. It tries the image named after the product code under ruta_productos_pos,
    ''' then the image named after the generic code under ruta_imagenes_genericos_pos, then the file
    ''' named by ruta_logocomercial_pos. A folder setting that is empty or a lone backslash counts
    ''' as unset; for the logo only an empty setting does. If no file exists, the previous photo
    ''' stays on screen.
    ''' </summary>
    Public Sub Datos_Producto(ByVal Codigo_Producto As String, ByVal Codigo_Generico As String)
        Try
            Me.VGridControl1.DataSource = Producto_POS_BL.Listar_Todos("", TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Codigo, "", "", 0, 0, Codigo_Producto, "")
            If Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then
                If Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                    If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    Else
                        Dim Archivo As Boolean = My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                        If Archivo = True Then
                            Mostrar_Foto(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                        Else
                        End If
                    End If
                Else
                    Dim Archivo As Boolean = My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                    If Archivo = True Then
                        Mostrar_Foto(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                    Else
                        If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                        Else
                            Dim Archivo1 As Boolean = My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            If Archivo1 = True Then
                                Mostrar_Foto(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            Else
                            End If
                        End If
                    End If
                End If
            Else
                ' Paths are joined by plain concatenation, so the folder setting must end with a
                ' separator: D:\img\ and code P01 give D:\img\P01.JPG.
                Dim Archivo As Boolean = My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") & Codigo_Producto & ".JPG")
                If Archivo = True Then
                    Mostrar_Foto(Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") & Codigo_Producto & ".JPG")
                Else
                    If Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                        If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                        Else
                            Dim Archivo1 As Boolean = My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            If Archivo1 = True Then
                                Mostrar_Foto(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                            Else
                            End If
                        End If
                    Else
                        Dim Archivo1 As Boolean = My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                        If Archivo1 = True Then
                            Mostrar_Foto(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                        Else
                            If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                            Else
                                Dim Archivo2 As Boolean = My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                                If Archivo2 = True Then
                                    Mostrar_Foto(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                                Else
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' A failure in the listing or in loading an image is shown as an alert with the
            ' exception message and does not reach the selection handler.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The old image is disposed only after the new one is in place. Image.FromFile keeps its file
    ''' locked while the Image lives, so the dispose releases the previous file as well as its
    ''' memory.
    ''' </summary>
    Private Sub Mostrar_Foto(ByVal Ruta As String)
        Dim Anterior As Image = Me.peFoto.Image
        Me.peFoto.Image = Image.FromFile(Ruta)
        If Anterior IsNot Nothing Then Anterior.Dispose()
    End Sub

    Public Sub Bus_Vendedor()
        ' CType throws if the search returns a code that isn't numeric, and then the vendor fields
        ' keep their old values.
        Vend_Codigo = CType(busGeneral.Codigo, Integer)
        Vend_Desc = busGeneral.Descripcion
        ' The chosen vendor's description becomes the caption of RibbonPageGroup3 before the
        ' search panel is closed.
        RibbonPageGroup3.Text = Vend_Desc
        Validar_Panel_Producto(False, 0)
    End Sub

End Class
