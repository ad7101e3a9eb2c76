''' <summary>
''' Purchasing settings. Flags are plain strings with no allowed values enforced here, and unset
''' flags read as Nothing.
''' </summary>
Public Class ParametrosCompras_BE
    ''' <summary>
    ''' Three view-detail flags, one each for SC, OC and AP; each is stored on its own and reads
    ''' Nothing until set.
    ''' </summary>
    Private _flag_verDetalleSC As String
    Private _flag_verDetalleOC As String
    Private _flag_verDetalleAP As String

    ''' <summary>
    ''' Account, project and partida flags come in SC and OC pairs; setting the SC flag never
    ''' changes its OC twin, or the reverse.
    ''' </summary>
    Private _flag_cuentaContableSC As String
    Private _flag_cuentaContableOC As String
    Private _flag_proyectoSC As String
    Private _flag_proyectoOC As String
    Private _flag_partidaOC As String
    Private _flag_partidaSC As String

    ''' <summary>
    ''' The approval company and manager ids read as 0 until set.
    ''' </summary>
    Private _idempresa_aprobacion As Integer
    Private _idgestor As Integer
    ''' <summary>
    ''' The manager route is free text kept next to Idgestor; nothing here ties the two together.
    ''' </summary>
    Private _ruta_gestor As String

    ''' <summary>
    ''' Auto-properties. Unset day counts and ids read as 0, and the unset flag reads as Nothing.
    ''' </summary>
    Public Property dias_vencimiento_local As Integer
    ''' <summary>
    ''' Local and foreign due-day counts accept any integer, including negatives; nothing here
    ''' checks them.
    ''' </summary>
    Public Property dias_vencimiento_exterior As Integer
    Public Property flag_atiende_oc_completo As String
    ''' <summary>
    ''' Backing field for Flag_requiere_ccproveedor. It is declared among the auto-properties, but
    ''' the property itself sits at the end of the class.
    ''' </summary>
    Private _flag_requiere_ccproveedor As String
    ''' <summary>
    ''' Costing type and shipment type are integer ids; a value of 0 may mean unset, since nothing
    ''' here assigns a default.
    ''' </summary>
    Public Property idTipo_Costeo_importacion As Integer
    Public Property idtipo_embarque As Integer
    ''' <summary>
    ''' Partida flags are stored exactly as given, with no trimming or case change.
    ''' </summary>
    Public Property Flag_partidaOC() As String
        Get
            Return _flag_partidaOC
        End Get
        Set(ByVal Value As String)
            _flag_partidaOC = Value
        End Set
    End Property

    Public Property Flag_partidaSC() As String
        Get
            Return _flag_partidaSC
        End Get
        Set(ByVal Value As String)
            _flag_partidaSC = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored exactly as given. No path check or normalization happens here.
    ''' </summary>
    Public Property Ruta_gestor() As String
        Get
            Return _ruta_gestor
        End Get
        Set(ByVal Value As String)
            _ruta_gestor = Value
        End Set
    End Property

    ''' <summary>
    ''' Manager id, independent of Idempresa_aprobacion below.
    ''' </summary>
    Public Property Idgestor() As Integer
        Get
            Return _idgestor
        End Get
        Set(ByVal Value As Integer)
            _idgestor = Value
        End Set
    End Property

    ''' <summary>
    ''' The approval company id is stored as given, with no check that it is positive.
    ''' </summary>
    Public Property Idempresa_aprobacion() As Integer
        Get
            Return _idempresa_aprobacion
        End Get
        Set(ByVal Value As Integer)
            _idempresa_aprobacion = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through as the SC property below; OC and SC values are kept apart.
    ''' </summary>
    Public Property Flag_cuentaContableOC() As String
        Get
            Return _flag_cuentaContableOC
        End Get
        Set(ByVal Value As String)
            _flag_cuentaContableOC = Value
        End Set
    End Property

    Public Property Flag_cuentaContableSC() As String
        Get
            Return _flag_cuentaContableSC
        End Get
        Set(ByVal Value As String)
            _flag_cuentaContableSC = Value
        End Set
    End Property

    ''' <summary>
    ''' Project flags, like the account flags, have no default other than Nothing.
    ''' </summary>
    Public Property Flag_proyectoOC() As String
        Get
            Return _flag_proyectoOC
        End Get
        Set(ByVal Value As String)
            _flag_proyectoOC = Value
        End Set
    End Property

    Public Property Flag_proyectoSC() As String
        Get
            Return _flag_proyectoSC
        End Get
        Set(ByVal Value As String)
            _flag_proyectoSC = Value
        End Set
    End Property

    ''' <summary>
    ''' Each verDetalle flag has its own property, and the three share no storage.
    ''' </summary>
    Public Property Flag_verDetalleOC() As String
        Get
            Return _flag_verDetalleOC
        End Get
        Set(ByVal Value As String)
            _flag_verDetalleOC = Value
        End Set
    End Property

    Public Property Flag_verDetalleSC() As String
        Get
            Return _flag_verDetalleSC
        End Get
        Set(ByVal Value As String)
            _flag_verDetalleSC = Value
        End Set
    End Property

    Public Property Flag_verDetalleAP() As String
        Get
            Return _flag_verDetalleAP
        End Get
        Set(ByVal Value As String)
            _flag_verDetalleAP = Value
        End Set
    End Property


    ''' <summary>
    ''' Only reader and writer of _flag_requiere_ccproveedor, which stays Nothing until this setter
    ''' runs.
    ''' </summary>
    Public Property Flag_requiere_ccproveedor() As String
        Get
            Return _flag_requiere_ccproveedor
        End Get
        Set(ByVal Value As String)
            _flag_requiere_ccproveedor = Value
        End Set
    End Property
End Class
