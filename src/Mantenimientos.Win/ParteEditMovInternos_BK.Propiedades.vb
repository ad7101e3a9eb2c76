' Holds the values a caller sets on this movement form before showing it, and starts the form's
' setup when it loads. Most properties pass straight through to a private backing field with no
' validation, while the first six are auto-implemented. The Load handler runs Inicio, so anything
' Inicio needs must be assigned before the form is first shown. Otherwise it still holds its
' type's default: 0, False or Nothing.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Windows.Forms.Control
Imports TelviZo.MyClasesShare
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Mask
Imports Utilitarios.GeneradordeScript
Imports Utilitarios
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Math
Imports Utilitarios.SoporteEnvioMasivo
Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedad"
    ''' <summary>
    ''' IDOT and the five properties after it are auto-implemented, so each holds 0 or Nothing until
    ''' a caller assigns it.
    ''' </summary>
    Public Property IDOT As Integer
    Public Property Padre As Object
    Public Property idalmacen() As Integer
    Public Property origenForm() As Integer
    Public Property idreposicion() As Integer
    ''' <summary>
    ''' The table stays Nothing unless a caller assigns one, so anything that reads its rows must
    ''' handle that case.
    ''' </summary>
    Public Property TBDetReposicion() As DataTable
    Public Property Idmodulo() As String
        Get
            Return _idmodulo
        End Get
        Set(ByVal Value As String)
            _idmodulo = Value
        End Set
    End Property
    Public Property DevolucionEnvases() As Boolean
        Get
            Return _devolucionEnvases
        End Get
        Set(ByVal Value As Boolean)
            _devolucionEnvases = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores whatever Kardex_BE value it receives, including Nothing, without any
    ''' check.
    ''' </summary>
    Public Property Cabecera() As Kardex_BE
        Get
            Return _cabecera
        End Get
        Set(ByVal Value As Kardex_BE)
            _cabecera = Value
        End Set
    End Property
    Public Property Flag_consignacion() As String
        Get
            Return _flag_consignacion
        End Get
        Set(ByVal Value As String)
            _flag_consignacion = Value
        End Set
    End Property
    Public Property FlagCambioCodigo As Boolean
        Get
            Return _flagCambioCodigo
        End Get
        Set(ByVal value As Boolean)
            _flagCambioCodigo = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The properties below sit outside the region but work the same way: a plain get/set over a
    ''' private field, with no range or null checks.
    ''' </summary>
    Public Property IdOrdenDistribucion() As Integer
        Get
            Return _idOrdenDistribucion
        End Get
        Set(ByVal Value As Integer)
            _idOrdenDistribucion = Value
        End Set
    End Property
    Public Property BotonOC As Boolean
        Get
            Return _botonOC
        End Get
        Set(ByVal value As Boolean)
            _botonOC = value
        End Set
    End Property
    Public Property IdRegistro() As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal Value As Integer)
            _IdRegistro = Value
        End Set
    End Property
    Public Property Codigo_Documento As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property
    Public Property IdOrden As Integer
        Get
            Return _IdOrden
        End Get
        Set(ByVal value As Integer)
            _IdOrden = value
        End Set
    End Property
    Public Property IdRequerimiento As Integer
        Get
            Return _IdRequerimiento
        End Get
        Set(ByVal value As Integer)
            _IdRequerimiento = value
        End Set
    End Property
    Public Property Flag_Recepcion As Boolean
        Get
            Return _Flag_Recepcion
        End Get
        Set(value As Boolean)
            _Flag_Recepcion = value
        End Set
    End Property

    ''' <summary>
    ''' Load runs once, when the form is first shown, so values assigned after that are not seen by
    ''' this call to Inicio.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

End Class
