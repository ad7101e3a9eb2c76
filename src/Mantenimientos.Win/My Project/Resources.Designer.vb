' Stands in for the designer-generated My.Resources of this project (the original Resources.resx is missing).
' Every image is a blank 16x16 placeholder (My Project/blank.png), kept in Resources.resx as PNG bytes so that
' the build needs no pre-serialized resources. (The ribbon controller images are in the DevExpress stand-in.)
Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Mantenimientos.Win.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Function Imagen(ByVal name As String) As Global.System.Drawing.Bitmap
            Dim bytes As Byte() = CType(ResourceManager.GetObject(name, resourceCulture), Byte())
            Return New Global.System.Drawing.Bitmap(New Global.System.IO.MemoryStream(bytes))
        End Function

        Friend ReadOnly Property _event() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("event")
            End Get
        End Property

        Friend ReadOnly Property _next() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("next")
            End Get
        End Property

        Friend ReadOnly Property accept() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("accept")
            End Get
        End Property

        Friend ReadOnly Property accept1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("accept1")
            End Get
        End Property

        Friend ReadOnly Property accept2() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("accept2")
            End Get
        End Property

        Friend ReadOnly Property accept_page() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("accept_page")
            End Get
        End Property

        Friend ReadOnly Property accept_page1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("accept_page1")
            End Get
        End Property

        Friend ReadOnly Property accept_page2() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("accept_page2")
            End Get
        End Property

        Friend ReadOnly Property add() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("add")
            End Get
        End Property

        Friend ReadOnly Property add1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("add1")
            End Get
        End Property

        Friend ReadOnly Property add3() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("add3")
            End Get
        End Property

        Friend ReadOnly Property add_pages() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("add_pages")
            End Get
        End Property

        Friend ReadOnly Property animacion() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("animacion")
            End Get
        End Property

        Friend ReadOnly Property block1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("block1")
            End Get
        End Property

        Friend ReadOnly Property block2() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("block2")
            End Get
        End Property

        Friend ReadOnly Property book_search() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("book_search")
            End Get
        End Property

        Friend ReadOnly Property chart1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("chart1")
            End Get
        End Property

        Friend ReadOnly Property chart_up() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("chart_up")
            End Get
        End Property

        Friend ReadOnly Property chart_up1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("chart_up1")
            End Get
        End Property

        Friend ReadOnly Property database_lock() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("database_lock")
            End Get
        End Property

        Friend ReadOnly Property delete() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("delete")
            End Get
        End Property

        Friend ReadOnly Property delete1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("delete1")
            End Get
        End Property

        Friend ReadOnly Property delete2() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("delete2")
            End Get
        End Property

        Friend ReadOnly Property dollar_currency_sign() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("dollar_currency_sign")
            End Get
        End Property

        Friend ReadOnly Property download() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("download")
            End Get
        End Property

        Friend ReadOnly Property download1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("download1")
            End Get
        End Property

        Friend ReadOnly Property edit() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("edit")
            End Get
        End Property

        Friend ReadOnly Property excel_24() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("excel_24")
            End Get
        End Property

        Friend ReadOnly Property folder_accept() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("folder_accept")
            End Get
        End Property

        Friend ReadOnly Property folder_accept1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("folder_accept1")
            End Get
        End Property

        Friend ReadOnly Property folder_add() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("folder_add")
            End Get
        End Property

        Friend ReadOnly Property folder_full() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("folder_full")
            End Get
        End Property

        Friend ReadOnly Property folder_full1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("folder_full1")
            End Get
        End Property

        Friend ReadOnly Property folder_search() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("folder_search")
            End Get
        End Property

        Friend ReadOnly Property globe() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("globe")
            End Get
        End Property

        Friend ReadOnly Property Google_Drive_icon() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("Google_Drive_icon")
            End Get
        End Property

        Friend ReadOnly Property green_button() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("green_button")
            End Get
        End Property

        Friend ReadOnly Property insert_to_shopping_cart() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("insert_to_shopping_cart")
            End Get
        End Property

        Friend ReadOnly Property link1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("link1")
            End Get
        End Property

        Friend ReadOnly Property logo_encuesta() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("logo_encuesta")
            End Get
        End Property

        Friend ReadOnly Property Logo_Ticket() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("Logo_Ticket")
            End Get
        End Property

        Friend ReadOnly Property Logotipo_SUNAT_png_11() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("Logotipo_SUNAT_png_11")
            End Get
        End Property

        Friend ReadOnly Property mail() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("mail")
            End Get
        End Property

        Friend ReadOnly Property mobile_phone_down() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("mobile_phone_down")
            End Get
        End Property

        Friend ReadOnly Property money() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("money")
            End Get
        End Property

        Friend ReadOnly Property next1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("next1")
            End Get
        End Property

        Friend ReadOnly Property notebook_edit() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("notebook_edit")
            End Get
        End Property

        Friend ReadOnly Property notebook_search1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("notebook_search1")
            End Get
        End Property

        Friend ReadOnly Property ok() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("ok")
            End Get
        End Property

        Friend ReadOnly Property page_accept() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("page_accept")
            End Get
        End Property

        Friend ReadOnly Property page_accept1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("page_accept1")
            End Get
        End Property

        Friend ReadOnly Property page_delete() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("page_delete")
            End Get
        End Property

        Friend ReadOnly Property page_info() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("page_info")
            End Get
        End Property

        Friend ReadOnly Property page_lock() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("page_lock")
            End Get
        End Property

        Friend ReadOnly Property page_warning() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("page_warning")
            End Get
        End Property

        Friend ReadOnly Property phone_book_edit() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("phone_book_edit")
            End Get
        End Property

        Friend ReadOnly Property portfolio() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("portfolio")
            End Get
        End Property

        Friend ReadOnly Property printer() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("printer")
            End Get
        End Property

        Friend ReadOnly Property printer1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("printer1")
            End Get
        End Property

        Friend ReadOnly Property printer2() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("printer2")
            End Get
        End Property

        Friend ReadOnly Property printer_accept() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("printer_accept")
            End Get
        End Property

        Friend ReadOnly Property problema() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("problema")
            End Get
        End Property

        Friend ReadOnly Property process() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("process")
            End Get
        End Property

        Friend ReadOnly Property puzzle() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("puzzle")
            End Get
        End Property

        Friend ReadOnly Property refresh() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("refresh")
            End Get
        End Property

        Friend ReadOnly Property remove() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("remove")
            End Get
        End Property

        Friend ReadOnly Property remove_from_shopping_cart() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("remove_from_shopping_cart")
            End Get
        End Property

        Friend ReadOnly Property save() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("save")
            End Get
        End Property

        Friend ReadOnly Property search() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("search")
            End Get
        End Property

        Friend ReadOnly Property search_page() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("search_page")
            End Get
        End Property

        Friend ReadOnly Property support() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("support")
            End Get
        End Property

        Friend ReadOnly Property tablet() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("tablet")
            End Get
        End Property

        Friend ReadOnly Property tag_green() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("tag_green")
            End Get
        End Property

        Friend ReadOnly Property trash_can() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("trash_can")
            End Get
        End Property

        Friend ReadOnly Property turquoise_button() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("turquoise_button")
            End Get
        End Property

        Friend ReadOnly Property user() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("user")
            End Get
        End Property

        Friend ReadOnly Property warning() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("warning")
            End Get
        End Property

        Friend ReadOnly Property warning1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("warning1")
            End Get
        End Property

        Friend ReadOnly Property workflow1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("workflow1")
            End Get
        End Property

    End Module

End Namespace
