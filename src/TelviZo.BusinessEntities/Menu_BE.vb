''' <summary>
''' Menu entry record. Codigo_Estado is an Integer here, while the product and template records use
''' a String, so values cannot be copied across directly.
''' </summary>
Public Class Menu_BE
    ''' <summary>
    ''' IdMenu and IdPadre are independent Integers. The setters do not check that IdPadre names an
    ''' existing IdMenu or differs from IdMenu, so any tree built from these records must guard
    ''' against self-references and loops itself.
    ''' </summary>
    Private _IdMenu As Integer
    Private _Menu As String
    ''' <summary>
    ''' IdPadre defaults to 0 when never assigned.
    ''' </summary>
    Private _IdPadre As Integer
    ''' <summary>
    ''' Formulario is stored as given and stays Nothing until set. Nothing here checks that it names
    ''' anything that exists.
    ''' </summary>
    Private _Formulario As String
    ''' <summary>
    ''' Orden defaults to 0, and the class does not stop two entries under one IdPadre from sharing
    ''' a value. Sorting by it alone leaves ties in whatever order the sort keeps them.
    ''' </summary>
    Private _Orden As Integer
    Private _Codigo_Estado As Integer
    ''' <summary>
    ''' These enum fields default to 0 even when the enum defines no member with value 0. An unset
    ''' entry may therefore hold an unnamed value.
    ''' </summary>
    Private _IdPrograma As General.ePrograma
    ''' <summary>
    ''' The setters accept any value cast to the enum type, for example CType(99,
    ''' General.eProyecto), with no Enum.IsDefined check.
    ''' </summary>
    Private _IdProyecto As General.eProyecto
    Private _IdModulo As General.eModulo
    ''' <summary>
    ''' Both flags are Strings that stay Nothing until set, and the class puts no limit on which
    ''' text they may hold.
    ''' </summary>
    Private _Flag_Menu As String
    Private _Flag_Operativo As String
    ''' <summary>
    ''' IdAuditoria is a plain Integer that nothing here fills in; it reads 0 unless a caller sets
    ''' it.
    ''' </summary>
    Private _IdAuditoria As Integer

    Public Property IdMenu() As Integer
        Get
            Return _IdMenu
        End Get
        Set(ByVal value As Integer)
            _IdMenu = value
        End Set
    End Property

    Public Property Menu() As String
        Get
            Return _Menu
        End Get
        Set(ByVal value As String)
            _Menu = value
        End Set
    End Property

    Public Property IdPadre() As Integer
        Get
            Return _IdPadre
        End Get
        Set(ByVal value As Integer)
            _IdPadre = value
        End Set
    End Property

    Public Property Formulario() As String
        Get
            Return _Formulario
        End Get
        Set(ByVal value As String)
            _Formulario = value
        End Set
    End Property

    Public Property Orden() As Integer
        Get
            Return _Orden
        End Get
        Set(ByVal value As Integer)
            _Orden = value
        End Set
    End Property

    Public Property Codigo_Estado() As Integer
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As Integer)
            _Codigo_Estado = value
        End Set
    End Property

    Public Property IdPrograma() As General.ePrograma
        Get
            Return _IdPrograma
        End Get
        Set(ByVal value As General.ePrograma)
            _IdPrograma = value
        End Set
    End Property

    Public Property IdProyecto() As General.eProyecto
        Get
            Return _IdProyecto
        End Get
        Set(ByVal value As General.eProyecto)
            _IdProyecto = value
        End Set
    End Property

    Public Property IdModulo() As General.eModulo
        Get
            Return _IdModulo
        End Get
        Set(ByVal value As General.eModulo)
            _IdModulo = value
        End Set
    End Property
    
    Public Property Flag_Menu() As String
        Get
            Return _Flag_Menu
        End Get
        Set(ByVal value As String)
            _Flag_Menu = value
        End Set
    End Property


    Public Property Flag_Operativo() As String
        Get
            Return _Flag_Operativo
        End Get
        Set(ByVal value As String)
            _Flag_Operativo = value
        End Set
    End Property
    
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property
    
End Class
