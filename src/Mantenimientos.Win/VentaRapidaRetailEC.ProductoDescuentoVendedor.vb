' Code for the quick-sale form that shows a product's data and picture, runs the salesperson's
' discount authorization and records the chosen salesperson. Bus_Vendedor copies the salesperson
' from busGeneral into Vend_Codigo and Vend_Desc and shows the discount button only for a non-zero
' code. Descuento then passes those values and PromocionesActivas to the AutorizaDescuento dialog.
' The table the dialog returns decides whether the form uses per-line percentages or the global
' discount, agreement and promotion controls. Datos_Producto fills VGridControl1 for one product
' and picks its picture through a chain of configured folders.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Datos_Producto(Codigo_Producto As String, Codigo_Generico As String)
        Try
            ' The current picture is kept so it can be disposed once a new one has replaced it.
            Dim anterior As System.Drawing.Image = peFoto.Image
            ' The query is filtered only by this product code, with every other search argument
            ' empty or Nothing.
            VGridControl1.DataSource = Producto_POS_BL.Listar_Todos("", Definiciones.eTipoBusqueda.Nada, "", "", Nothing, Nothing, Codigo_Producto, "")
            ' Clearing first means peFoto stays empty when no configured file exists.
            peFoto.Image = Nothing
            ' Image lookup order is product photo, then generic photo, then store logo. A folder
            ' setting that is empty or just "\" counts as unset and skips that step.
            If Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then
                If Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                    ' With no logo path configured, or the logo file missing, peFoto shows
                    ' no image.
                    If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) = True Then
                        peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    End If
                ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG") = True Then
                    peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                Else
                    If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) = True Then
                        peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    End If
                End If
            ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") & Codigo_Producto & ".JPG") = True Then
                peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") & Codigo_Producto & ".JPG")
            Else
                ' A missing product photo falls back to the same generic-then-logo chain used when
                ' the product folder is unset.
                If Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then
                    If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) = True Then
                        peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    End If
                ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG") = True Then
                    peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") & Codigo_Generico & ".JPG")
                Else
                    If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) = True Then
                        peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    End If
                End If
            End If
            ' Image.FromFile keeps its file open until the image is disposed, so the replaced
            ' picture is released here, but not when it is still the one shown.
            If anterior IsNot Nothing AndAlso anterior IsNot peFoto.Image Then anterior.Dispose()
        Catch ex As Exception
            ' Any failure, such as an unreadable image file, ends in this alert instead of
            ' reaching the caller.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Descuento()
        ' The authorization dialog opens only when at least one product line has been entered.
        If Tabla.Rows.Count > 0 Then
            Dim f = New AutorizaDescuento
            ' The dialog starts with an empty result table.
            f.TBAnalizadoHD.Clear()


            ' These values come from Bus_Vendedor, which must have run first.
            f.IdVendedor = Vend_Codigo
            f.NombreVendedor = Vend_Desc
            f.PromocionesManualesActivas = PromocionesActivas
            f.ShowDialog()
            ' The dialog's result table replaces the form's own table, so its row count decides
            ' the mode below.
            TBAnalizadoHD = f.TBAnalizadoHD
            ' The dialog is disposed only after the form has taken its result table.
            f.Dispose()
            ' Authorized rows unlock per-line percentage editing. Global discount, agreement and
            ' promotion are reset and disabled, so only the authorized discount applies.
            If TBAnalizadoHD.Rows.Count > 0 Then
                colPorcentajeDescuento1.OptionsColumn.AllowEdit = True
                cbDescuentosGlobales.EditValue = "0"
                cbConvenios.EditValue = 0
                RadioGroupPromociones.SelectedIndex = 0
                cbConvenios.Enabled = False
                cbDescuentosGlobales.Enabled = False
                RadioGroupPromociones.Enabled = False
            Else
                ' Without authorized rows the per-line column is locked again and the global
                ' controls are re-enabled. As in the other branch, they are still reset to zero
                ' and the first promotion option.
                colPorcentajeDescuento1.OptionsColumn.AllowEdit = False
                cbDescuentosGlobales.EditValue = "0"
                cbConvenios.EditValue = 0
                RadioGroupPromociones.SelectedIndex = 0
                cbConvenios.Enabled = True
                cbDescuentosGlobales.Enabled = True
                RadioGroupPromociones.Enabled = True
            End If
        Else
            AlertControl1.Show(Me, "Ingresar Productos", "Debe Ingresar al menos un Producto", "", My.Resources.warning)
        End If
    End Sub
    Sub Bus_Vendedor()
        ' The salesperson picked in busGeneral becomes the current one for later discount
        ' authorizations.
        Vend_Codigo = busGeneral.Codigo
        Vend_Desc = busGeneral.Descripcion
        ' The ribbon group caption shows the chosen salesperson's name.
        RibbonPageGroup3.Text = Vend_Desc

        Validar_Panel_Producto(False, Nothing)

        ' Code 0 means no salesperson is chosen. The discount button is hidden then, because the
        ' dialog is opened for that salesperson.
        If Vend_Codigo <> 0 Then
            btnPorcDescuento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            btnPorcDescuento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub
End Class
