''' <summary>
''' Groups five small record types as nested classes. The outer class declares no members of its own
''' and only serves as a naming scope, so callers write Mantenimiento_BE.DivisionBE,
''' Mantenimiento_BE.AreaBE and so on. Each nested class is an independent property bag whose
''' getters and setters read and write one private field, with no validation. DivisionBE,
''' GerenciaBE, AreaBE and CargoBE each pair an integer key and a text value with IdAuditoria.
''' ModalidadBE has only its key and its text, and AreaBE adds IdZona.
''' </summary>
Public Class Mantenimiento_BE

    ''' <summary>
    ''' Instances hold no reference to an outer Mantenimiento_BE object; the nesting affects naming
    ''' only.
    ''' </summary>
    Public Class DivisionBE
        Private _idDivision As Integer
        Public Property IdDivision() As Integer
            Get
                Return _idDivision
            End Get
            Set(ByVal Value As Integer)
                _idDivision = Value
            End Set
        End Property

        ''' <summary>
        ''' An unset integer stays 0, so an IdAuditoria of 0 cannot be told apart from one that was
        ''' never assigned.
        ''' </summary>
        Private _idAuditoria As Integer

        Public Property IdAuditoria() As Integer
            Get
                Return _idAuditoria
            End Get
            Set(ByVal Value As Integer)
                _idAuditoria = Value
            End Set
        End Property

        ''' <summary>
        ''' Starts as Nothing, not an empty string, until it is assigned.
        ''' </summary>
        Private _division As String

        Public Property Division() As String
            Get
                Return _division
            End Get
            Set(ByVal Value As String)
                _division = Value
            End Set
        End Property

    End Class

    Public Class GerenciaBE

        Private _idGerencia As Integer
        Public Property IdGerencia() As Integer
            Get
                Return _idGerencia
            End Get
            Set(ByVal Value As Integer)
                _idGerencia = Value
            End Set
        End Property

        Private _idAuditoria As Integer

        Public Property IdAuditoria() As Integer
            Get
                Return _idAuditoria
            End Get
            Set(ByVal Value As Integer)
                _idAuditoria = Value
            End Set
        End Property

        Private _gerencia As String

        Public Property Gerencia() As String
            Get
                Return _gerencia
            End Get
            Set(ByVal Value As String)
                _gerencia = Value
            End Set
        End Property

    End Class

    Public Class AreaBE
        Private _idArea As Integer
        Public Property IdArea() As Integer
            Get
                Return _idArea
            End Get
            Set(ByVal Value As Integer)
                _idArea = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored alongside IdArea with no check that the two belong together.
        ''' </summary>
        Private _idZona As Integer
        Public Property IdZona() As Integer
            Get
                Return _idZona
            End Get
            Set(ByVal Value As Integer)
                _idZona = Value
            End Set
        End Property


        Private _idAuditoria As Integer

        Public Property IdAuditoria() As Integer
            Get
                Return _idAuditoria
            End Get
            Set(ByVal Value As Integer)
                _idAuditoria = Value
            End Set
        End Property

        Private _area As String

        Public Property Area() As String
            Get
                Return _area
            End Get
            Set(ByVal Value As String)
                _area = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same shape as DivisionBE and GerenciaBE but shares no base type with them, so a
    ''' change to one class does not carry over to the others.
    ''' </summary>
    Public Class CargoBE
        Private _idCargo As Integer
        Public Property IdCargo() As Integer
            Get
                Return _idCargo
            End Get
            Set(ByVal Value As Integer)
                _idCargo = Value
            End Set
        End Property

        Private _idAuditoria As Integer

        Public Property IdAuditoria() As Integer
            Get
                Return _idAuditoria
            End Get
            Set(ByVal Value As Integer)
                _idAuditoria = Value
            End Set
        End Property


        Private _cargo As String

        Public Property Cargo() As String
            Get
                Return _cargo
            End Get
            Set(ByVal Value As String)
                _cargo = Value
            End Set
        End Property
    End Class


    Public Class ModalidadBE
        Private _idModalidad As Integer


        Public Property Idmodalidad() As Integer
            Get
                Return _idModalidad
            End Get
            Set(ByVal Value As Integer)
                _idModalidad = Value
            End Set
        End Property

        Private _modalidad As String

        Public Property Modalidad() As String
            Get
                Return _modalidad
            End Get
            Set(ByVal Value As String)
                _modalidad = Value
            End Set
        End Property
    End Class

End Class
