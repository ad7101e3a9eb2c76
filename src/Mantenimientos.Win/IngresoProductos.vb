' Declares the form-level state of a partial class (entity objects, a DataTable, a counter and
' several string fields) and a constructor that builds the controls.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports Utilitarios
Imports Utilitarios.Validaciones
Imports DevExpress.XtraEditors.Repository

Partial Public Class IngresoProductos

    ''' <summary>
    ''' Each form instance gets its own entity objects, created when the field initializers run.
    ''' </summary>
    Dim BEProd As New Producto_POS_BE
    Dim BEPtoVenta As New Parametro_Punto_Venta_BE
    Dim BE As New Kardex_POS_BE
    ''' <summary>
    ''' tabla starts as Nothing because no DataTable is created here.
    ''' </summary>
    Dim tabla As DataTable
    Dim contador As Integer
    Dim Codigo_Almacen_PtoVta As String
    Dim Nombre_Tienda_PtoVta As String
    Dim Razon_Social_PtoVta As String
    Dim RUC_PtoVta As String
    Dim Direccion_PtoVta As String
    Dim Telefono_PtoVta As String
    Dim Doc_Part_Ing_PtoVta As String
    Dim Codigo_UniMed As String
    Dim Flag_No_Kardex_Prod As String
    Dim Desc_Prod As String

    ''' <summary>
    ''' InitializeComponent creates the form's controls, so it must run before any code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
