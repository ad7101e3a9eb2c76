' This partial form class handles three point-of-sale actions: showing a chosen product with its
' picture, opening a discount authorization dialog for the current seller, and applying the seller
' picked in a search control. Bus_Vendedor sets the shared Vend_Codigo and Vend_Desc fields that
' Descuento later passes to the dialog. The table that Descuento gets back, TBAnalizadoHD, decides
' whether discounts are entered per line or through the global controls. Datos_Producto rebinds
' the details grid and picks an image from configured folders, falling back in a fixed order.
Imports SPM.Utils.Reportes
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Common
Imports TelviZo.SharedEntities.Enums
Imports TelviZo.BusinessEntities.DynamicReports
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessLogic
Imports TelviZo.SharedEntities.Converters
Imports TelviZo.SharedEntities.Extensions
Imports Google.Apis.Drive.v3.Data
Imports System.Configuration
Imports Configuration = System.Configuration
Imports System.Drawing
Imports System.Drawing.Image
Imports System.Threading.Thread
Imports System.Resources
Imports SPM_Process
Imports TelviZo.BusinessLogic.SPM_BL
Imports TelviZo.BusinessEntities.PrintingReports
Imports Reportes.Win

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Datos_Producto(ByVal Codigo_Producto As String, ByVal Codigo_Generico As String)
        Try
            ' The old picture is kept so it can be disposed after being replaced, because
            ' Image.FromFile keeps its file open until the image is disposed.
            Dim anterior As System.Drawing.Image = peFoto.Image
            VGridControl1.DataSource = Producto_POS_BL.Listar_Todos("", Definiciones.eTipoBusqueda.None, "", "", 0, 0, Codigo_Producto, "")

            ' The picture is cleared first, so when no file is found the box stays empty instead
            ' of showing the previous product.
            peFoto.Image = Nothing

            ' The image is looked up in this order: the product file, then the generic file, then
            ' the logo. A folder setting that is empty or just "\" is skipped, and a missing key
            ' compares equal to "" in VB. Paths are joined by plain concatenation, so a folder
            ' must end in a separator. For example, "C:\img\" with code "A1" gives
            ' "C:\img\A1.JPG".
            If Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then

                If Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then

                    ' An empty logo setting leaves the picture blank.
                    If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                    ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) = True Then
                        peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    Else
                    End If
                ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") + Codigo_Generico + ".JPG") = True Then
                    peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") + Codigo_Generico + ".JPG")
                ElseIf Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) = True Then
                    peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                Else
                End If

            ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") + Codigo_Producto + ".JPG") = True Then
                peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") + Codigo_Producto + ".JPG")
            ElseIf Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "" Or Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") = "\" Then

                If Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) = True Then
                    peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                Else
                End If
            ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") + Codigo_Generico + ".JPG") = True Then
                peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_imagenes_genericos_pos") + Codigo_Generico + ".JPG")
            ElseIf Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
            ElseIf My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) = True Then
                peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
            Else
            End If

            ' The old image is disposed only when it is not the one now shown, which frees its
            ' file handle.
            If anterior IsNot Nothing AndAlso anterior IsNot peFoto.Image Then anterior.Dispose()
        Catch ex As Exception

            ' Any failure, in the data lookup or the image load, is shown as an alert with the
            ' exception message and is not rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    Public Sub Descuento()
        ' The dialog opens only when the sale already has product rows.
        If Tabla.Rows.Count > 0 Then
            Dim dia As New AutorizaDescuento
            dia.TBAnalizadoHD.Clear()
            dia.IdVendedor = Vend_Codigo
            dia.NombreVendedor = Vend_Desc
            dia.PromocionesManualesActivas = PromocionesActivas
            dia.ShowDialog()
            ' The result table is taken before Dispose, so the form keeps the dialog's result.
            TBAnalizadoHD = dia.TBAnalizadoHD
            dia.Dispose()
            ' When lines were authorized, the percent column becomes editable. Global discounts,
            ' agreements and promotions are reset to "0", 0 and the first option, and then locked
            ' so they cannot combine with it. Otherwise they get the same reset but stay enabled,
            ' and the column is locked.
            If TBAnalizadoHD.Rows.Count > 0 Then
                colPorcentajeDescuento1.OptionsColumn.AllowEdit = True
                cbDescuentosGlobales.EditValue = "0"
                cbConvenios.EditValue = 0
                RadioGroupPromociones.SelectedIndex = 0
                cbConvenios.Enabled = False
                cbDescuentosGlobales.Enabled = False
                RadioGroupPromociones.Enabled = False
            Else
                colPorcentajeDescuento1.OptionsColumn.AllowEdit = False
                cbDescuentosGlobales.EditValue = "0"
                cbConvenios.EditValue = 0
                RadioGroupPromociones.SelectedIndex = 0
                cbConvenios.Enabled = True
                cbDescuentosGlobales.Enabled = True
                RadioGroupPromociones.Enabled = True
            End If
        Else
            AlertControl1.Show(Me, "Ingresar Productos", "Debe Ingresar al menos un Producto", "", My.Resources.Resources.warning)
        End If


    End Sub
    Public Sub Bus_Vendedor()

        ' The search control's code must be numeric text, because CInt raises an exception
        ' otherwise and nothing here catches it.
        Vend_Codigo = CInt(busGeneral.Codigo)
        Vend_Desc = busGeneral.Descripcion
        RibbonPageGroup3.Text = Vend_Desc

        Validar_Panel_Producto(False, 0)

        ' A seller code of 0 hides the discount button, so Descuento cannot be reached from it
        ' without a seller.
        If Vend_Codigo = 0 Then
            btnPorcDescuento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            btnPorcDescuento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

    End Sub

End Class
