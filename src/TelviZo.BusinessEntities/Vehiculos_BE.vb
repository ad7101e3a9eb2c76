' Holds one vehicle's data as plain fields behind property wrappers, plus nested classes for its
' specification, purchase, lease, insurance and expiry dates, and for model, type and make lookup
' rows. A Vehiculos_BE creates one instance of each detail class and one expiry list when it is
' constructed, and hands them out by reference, so callers fill them in place. Links to company,
' owner, driver, model, type and make are kept only as Int32 ids, and nothing here loads or checks
' the rows they refer to. No property validates its input. The only logic is the implicit String
' and Int32 conversion in the Idauditoria and Tipo_transmision properties, which compiles only
' because Option Strict is off.
Imports Utilitarios
Imports System.Linq.Expressions

''' <summary>
''' Vehicle record. Each instance creates its own specification, purchase, lease, insurance and
''' expiry objects, so their members can be read without a Nothing check until a setter assigns
''' Nothing.
''' </summary>
Public Class Vehiculos_BE

    ''' <summary>
    ''' Int32 ids that are never set read as 0, the same as an id of 0.
    ''' </summary>
    Private _idvehiculo As Int32

    ''' <summary>
    ''' Whole-number year. It reads 0 until set, and no range is checked, so negative or far-future
    ''' years are stored as given.
    ''' </summary>
    Private _anio As Int32

    ''' <summary>
    ''' Separate from _idempresa_propietario below. Setting one never changes the other, so the
    ''' company a vehicle belongs to and the company that owns it can differ.
    ''' </summary>
    Private _idempresa As Int32

    Private _Idmodelo_vehiculo As Int32

    Private _idtipo_vehiculo As Int32

    Private _idmarca_vehiculo As Int32

    ''' <summary>
    ''' Series, plate and identification texts start as Nothing. No uniqueness, format or casing
    ''' rule is applied, so "abc-123" and "ABC-123" are stored as two different values.
    ''' </summary>
    Private _serie As String

    Private _placa As String

    Private _identificacion As String

    ''' <summary>
    ''' Free text; no set of allowed values is enforced here.
    ''' </summary>
    Private _propio_renta As String

    ''' <summary>
    ''' Owner may be given as a company id, a person id, or both. Nothing here keeps them exclusive,
    ''' and 0 in either field is the same as unset.
    ''' </summary>
    Private _idempresa_propietario As Int32

    Private _idpersona_propietario As Int32

    ''' <summary>
    ''' Driver id is independent of both owner ids, so a vehicle can have a driver who is neither
    ''' owner.
    ''' </summary>
    Private _idconductor As Int32

    ''' <summary>
    ''' Kept as String, so a code with leading zeros keeps them, and no lookup of the code happens
    ''' here.
    ''' </summary>
    Private _codigo_ubigeo As String

    ''' <summary>
    ''' Status code text with no list of allowed values. The model, type and make lookup classes
    ''' below each carry their own Codigo_estado field of the same kind.
    ''' </summary>
    Private _codigo_estado As String

    Private _comentario As String

    ''' <summary>
    ''' Int32 store behind the String Idauditoria property. All conversion happens in that
    ''' property's getter and setter.
    ''' </summary>
    Private _idauditoria As Int32

    ''' <summary>
    ''' These are created with the vehicle. The property setters below can replace them or set them
    ''' to Nothing.
    ''' </summary>
    Private _especificaciones As New EspecidicacionesBE
    Private _compras As New ComprasBE

    ''' <summary>
    ''' The getter returns this same list, so items a caller adds or removes change the vehicle.
    ''' </summary>
    Private _Expiraciones As New List(Of ExpiracionesBE)

    ''' <summary>
    ''' No access modifier is written, so the property is Public, as are Seguro and the nested
    ''' classes' properties declared the same way.
    ''' </summary>
    Property Expiraciones() As List(Of ExpiracionesBE)
        Get
            Return _Expiraciones
        End Get
        Set(ByVal value As List(Of ExpiracionesBE))
            ' Replacing the list drops the vehicle's link to the old one, so later changes to the
            ' old list no longer affect the vehicle. Assigning Nothing makes the getter return
            ' Nothing, and a For Each over it then throws NullReferenceException.
            _Expiraciones = value
        End Set
    End Property
    

    ''' <summary>
    ''' Both objects exist even for a vehicle recorded as owned, holding default values. Nothing
    ''' ties their presence or contents to Propio_renta.
    ''' </summary>
    Private _arrendamiento As New ArrendamientoBE
    Private _seguro As New SeguroBE

    ''' <summary>
    ''' The getter returns the live instance, so v.Seguro.NumeroPoliza = "A1" changes the vehicle
    ''' directly without calling the setter.
    ''' </summary>
    Property Seguro() As SeguroBE
        Get
            Return _seguro
        End Get
        Set(ByVal value As SeguroBE)
            ' Stores the reference as given. Assigning one SeguroBE to two vehicles makes them
            ' share it, and a change through either vehicle shows in both.
            _seguro = value
        End Set
    End Property
    

    Public Property Arrendamiento() As ArrendamientoBE
        Get
            Return _arrendamiento
        End Get
        Set(ByVal value As ArrendamientoBE)
            ' Same reference rule as Seguro. The lease object is shared with whoever passed it in.
            _arrendamiento = value
        End Set
    End Property

    Public Property Compras() As ComprasBE
        Get
            Return _compras
        End Get
        Set(ByVal value As ComprasBE)
            ' Same reference rule as Seguro. The purchase object is shared with whoever passed it
            ' in.
            _compras = value
        End Set
    End Property

    Public Property Especificaciones() As EspecidicacionesBE
        Get
            Return _especificaciones
        End Get
        Set(ByVal value As EspecidicacionesBE)
            ' Same reference rule as Seguro. Setting Nothing makes later reads such as
            ' v.Especificaciones.Motor throw NullReferenceException.
            _especificaciones = value
        End Set
    End Property


    Public Property Placa As String
        Get
            Return _placa
        End Get
        Set(ByVal value As String)
            _placa = value
        End Set
    End Property

    Public Property Idvehiculo() As Int32
        Get
            Return _idvehiculo
        End Get
        Set(ByVal value As Int32)
            _idvehiculo = value
        End Set
    End Property

    ''' <summary>
    ''' Año
    ''' </summary>
    Public Property Anio() As Int32
        Get
            Return _anio
        End Get
        Set(ByVal value As Int32)
            ' Any Int32 is accepted. The field comment on _anio gives the unset and range
            ' behaviour.
            _anio = value
        End Set
    End Property


    Public Property Idempresa() As Int32
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Int32)
            _idempresa = value
        End Set
    End Property


    Public Property Idmodelo_vehiculo() As Int32
        Get
            Return _Idmodelo_vehiculo
        End Get
        Set(ByVal value As Int32)
            _Idmodelo_vehiculo = value
        End Set
    End Property


    Public Property Idtipo_vehiculo() As Int32
        Get
            Return _idtipo_vehiculo
        End Get
        Set(ByVal value As Int32)
            _idtipo_vehiculo = value
        End Set
    End Property


    Public Property Idmarca_vehiculo() As Int32
        Get
            Return _idmarca_vehiculo
        End Get
        Set(ByVal value As Int32)
            _idmarca_vehiculo = value
        End Set
    End Property


    Public Property Serie() As String
        Get
            Return _serie
        End Get
        Set(ByVal value As String)
            _serie = value
        End Set
    End Property


    Public Property Identificacion() As String
        Get
            Return _identificacion
        End Get
        Set(ByVal value As String)
            _identificacion = value
        End Set
    End Property


    Public Property Propio_renta() As String
        Get
            Return _propio_renta
        End Get
        Set(ByVal value As String)
            _propio_renta = value
        End Set
    End Property


    Public Property Idempresa_propietario() As Int32
        Get
            Return _idempresa_propietario
        End Get
        Set(ByVal value As Int32)
            _idempresa_propietario = value
        End Set
    End Property


    Public Property Idpersona_propietario() As Int32
        Get
            Return _idpersona_propietario
        End Get
        Set(ByVal value As Int32)
            _idpersona_propietario = value
        End Set
    End Property


    Public Property Idconductor() As Int32
        Get
            Return _idconductor
        End Get
        Set(ByVal value As Int32)
            _idconductor = value
        End Set
    End Property


    Public Property Codigo_ubigeo() As String
        Get
            Return _codigo_ubigeo
        End Get
        Set(ByVal value As String)
            _codigo_ubigeo = value
        End Set
    End Property


    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property


    Public Property Comentario() As String
        Get
            Return _comentario
        End Get
        Set(ByVal value As String)
            _comentario = value
        End Set
    End Property


    ''' <summary>
    ''' This is a String property over an Int32 field, so every access converts. Setting "42" stores
    ''' 42, and Nothing stores 0. Text that is not a number throws InvalidCastException. Reads give
    ''' back the digits as text.
    ''' </summary>
    Public Property Idauditoria() As String
        Get
            ' Int32 to String always succeeds. An unset field reads "0", and a stored -5 reads
            ' "-5".
            Return _idauditoria
        End Get
        Set(ByVal value As String)
            ' The text is parsed as a number and rounded to the nearest even Int32. "42.5" stores
            ' 42, "43.5" stores 44, and text beyond the Int32 range throws OverflowException
            ' instead of storing anything.
            _idauditoria = value
        End Set
    End Property

    ''' <summary>
    ''' Measurements are kept as free text, so no unit or numeric check is applied.
    ''' </summary>
    Public Class EspecidicacionesBE
        ''' <summary>
        ''' Weights and dimensions are text, so "1500", "1.500" and "1500 kg" are all stored as
        ''' written, and none of them is compared with another.
        ''' </summary>
        Private _pesoBruto As String
        Private _logitud As String
        Private _ancho As String
        Private _altura As String
        Private _distanciaEjes As String
        Private _motor As String
        Private _tamanioMotor As String
        ''' <summary>
        ''' Cylinder count is text as well, so callers that need arithmetic must parse it
        ''' themselves.
        ''' </summary>
        Private _numeroCilindros As String
        ''' <summary>
        ''' Held as Int32 while the Tipo_transmision property is String. Tipo_combustible is Int32
        ''' on both sides.
        ''' </summary>
        Private _tipo_transmision As Int32
        ''' <summary>
        ''' Fuel type reads 0 until set, which cannot be told apart from an explicit 0.
        ''' </summary>
        Private _tipo_combustible As Int32

        Property PesoBruto() As String
            Get
                Return _pesoBruto
            End Get
            Set(ByVal value As String)
                _pesoBruto = value
            End Set
        End Property

        Property DistanciaEjes() As String
            Get
                Return _distanciaEjes
            End Get
            Set(ByVal value As String)
                _distanciaEjes = value
            End Set
        End Property

        Property Altura() As String
            Get
                Return _altura
            End Get
            Set(ByVal value As String)
                _altura = value
            End Set
        End Property
        
        Property Ancho() As String
            Get
                Return _ancho
            End Get
            Set(ByVal value As String)
                _ancho = value
            End Set
        End Property

        Property Longitud() As String
            Get
                Return _logitud
            End Get
            Set(ByVal value As String)
                _logitud = value
            End Set
        End Property

        Property Tipo_combustible() As Int32
            Get
                Return _tipo_combustible
            End Get
            Set(ByVal value As Int32)
                _tipo_combustible = value
            End Set
        End Property

        ''' <summary>
        ''' Setting "3" stores 3. Non-numeric text throws InvalidCastException. Reads come back as
        ''' text.
        ''' </summary>
        Property Tipo_transmision() As String
            Get
                ' Int32 to String always succeeds. An unset transmission type reads "0".
                Return _tipo_transmision
            End Get
            Set(ByVal value As String)
                ' Fractional text rounds to the nearest even value: "2.5" stores 2 and "3.5"
                ' stores 4. Text outside the Int32 range throws OverflowException.
                _tipo_transmision = value
            End Set
        End Property

        Property NumeroCilindros() As String
            Get
                Return _numeroCilindros
            End Get
            Set(ByVal value As String)
                _numeroCilindros = value
            End Set
        End Property

        Property TamanioMotor() As String
            Get
                Return _tamanioMotor
            End Get
            Set(ByVal value As String)
                _tamanioMotor = value
            End Set
        End Property

        Property Motor() As String
            Get
                Return _motor
            End Get
            Set(ByVal value As String)
                _motor = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Purchase data. Dates hold Date.MinValue until set, and mileage and amounts hold 0.
    ''' </summary>
    Public Class ComprasBE
        ''' <summary>
        ''' Date.MinValue here can't be told apart from a purchase date that was really set to that
        ''' value.
        ''' </summary>
        Private _fechaCompra As Date
        Private _idpersonaCompra As Int32
        ''' <summary>
        ''' Decimal allows fractional mileage such as 12345.6. No unit is recorded and no negative
        ''' check is made.
        ''' </summary>
        Private _kilometraje As Decimal
        Private _importe As Decimal

        ''' <summary>
        ''' The warranty limit is kept as both a date and a mileage. Nothing here compares either
        ''' with the purchase values.
        ''' </summary>
        Private _fecha_vencimiento_garantia As Date
        Private _kilometraje_vencimiento_garantia As Decimal

        Private _cometario As String

        ''' <summary>
        ''' Buyer person id. It reads 0 until set and is independent of the owner ids on the
        ''' vehicle.
        ''' </summary>
        Property IdpersonaCompra() As Int32 
            Get
                Return _idpersonaCompra
            End Get
            Set(ByVal value As Int32)
                _idpersonaCompra = value
            End Set
        End Property

        Property FechaCompra() As Date
            Get
                Return _fechaCompra
            End Get
            Set(ByVal value As Date)
                _fechaCompra = value
            End Set
        End Property

        Property Cometario() As String
            Get
                Return _cometario
            End Get
            Set(ByVal value As String)
                _cometario = value
            End Set
        End Property

        Property Kilometraje_vencimiento_garantia() As Decimal
            Get
                Return _kilometraje_vencimiento_garantia
            End Get
            Set(ByVal value As Decimal)
                _kilometraje_vencimiento_garantia = value
            End Set
        End Property

        Property Fecha_vencimiento_garantia() As Date
            Get
                Return _fecha_vencimiento_garantia
            End Get
            Set(ByVal value As Date)
                _fecha_vencimiento_garantia = value
            End Set
        End Property

        Property Importe() As Decimal
            Get
                Return _importe
            End Get
            Set(ByVal value As Decimal)
                _importe = value
            End Set
        End Property

        Property Kilometraje() As Decimal
            Get
                Return _kilometraje
            End Get
            Set(ByVal value As Decimal)
                _kilometraje = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One named expiry date of the vehicle.
    ''' </summary>
    Public Class ExpiracionesBE

        ''' <summary>
        ''' Description is free text. The List that holds these objects allows duplicates, so two
        ''' items with the same description and date can coexist.
        ''' </summary>
        Private _descripcion As String
        ''' <summary>
        ''' Reads Date.MinValue until set. No check compares it with the purchase date or any other
        ''' vehicle date.
        ''' </summary>
        Private _fechaVencimiento As Date

        Property Descripcion() As String
            Get
                Return _descripcion
            End Get
            Set(ByVal value As String)
                _descripcion = value
            End Set
        End Property

        Property FechaVencimiento() As Date
            Get
                Return _fechaVencimiento
            End Get
            Set(ByVal value As Date)
                _fechaVencimiento = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Lease terms. Nothing here checks that FechaFin falls after FechaInicio.
    ''' </summary>
    Public Class ArrendamientoBE

        ''' <summary>
        ''' Lessor or lessee person id. It is separate from the vehicle's owner and driver ids and
        ''' reads 0 until set.
        ''' </summary>
        Private _idpersona As Int32
        Private _fechaInicio As Date
        Private _fechaFin As Date
        ''' <summary>
        ''' Lease amount as Decimal. It reads 0 until set and can be negative, since nothing checks
        ''' it.
        ''' </summary>
        Private _importe As Decimal
        Private _comentario As String

        ''' <summary>
        ''' Reads Date.MinValue until set. This value and FechaFin are stored independently.
        ''' </summary>
        Property FechaInicio() As Date
            Get
                Return _fechaInicio
            End Get
            Set(ByVal value As Date)
                _fechaInicio = value
            End Set
        End Property

        Property FechaFin() As Date
            Get
                Return _fechaFin
            End Get
            Set(ByVal value As Date)
                _fechaFin = value
            End Set
        End Property

        Property Idpersona() As Int32
            Get
                Return _idpersona
            End Get
            Set(ByVal value As Int32)
                _idpersona = value
            End Set
        End Property


        Property Comentario() As String
            Get
                Return _comentario
            End Get
            Set(ByVal value As String)
                _comentario = value
            End Set
        End Property


        ''' <summary>
        ''' Declared in lower case. VB callers may write any casing, but reflection sees the name
        ''' "importe".
        ''' </summary>
        Property importe() As Decimal
            Get
                Return _importe
            End Get
            Set(ByVal value As Decimal)
                _importe = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Insurance policy. NumeroPoliza is text, so leading zeros and letters are kept.
    ''' </summary>
    Public Class SeguroBE
        ''' <summary>
        ''' Person id for the policy. It reads 0 until set and is not compared with any id on the
        ''' vehicle.
        ''' </summary>
        Private _idpersona As Int32
        Private _numeroPoliza As String
        Private _importe As Decimal

        ''' <summary>
        ''' Policy period has the same shape as the lease period and is also unchecked, so an end
        ''' date before the start date is stored as given.
        ''' </summary>
        Private _fechaInicio As Date
        Private _fechaFin As Date

        Private _comentario As String
        Property NumeroPoliza() As String
            Get
                Return _numeroPoliza
            End Get
            Set(ByVal value As String)
                _numeroPoliza = value
            End Set
        End Property

        Property FechaInicio() As Date
            Get
                Return _fechaInicio
            End Get
            Set(ByVal value As Date)
                _fechaInicio = value
            End Set
        End Property

        Property FechaFin() As Date
            Get
                Return _fechaFin
            End Get
            Set(ByVal value As Date)
                _fechaFin = value
            End Set
        End Property

        Property Comentario() As String
            Get
                Return _comentario
            End Get
            Set(ByVal value As String)
                _comentario = value
            End Set
        End Property


        ''' <summary>
        ''' Declared in lower case like ArrendamientoBE.importe, so name-based mapping sees
        ''' "importe" on both classes.
        ''' </summary>
        Property importe() As Decimal
            Get
                Return _importe
            End Get
            Set(ByVal value As Decimal)
                _importe = value
            End Set
        End Property

        ''' <summary>
        ''' Reads 0 until set, like every other Int32 id in this file.
        ''' </summary>
        Property Idpersona() As Int32
            Get
                Return _idpersona
            End Get
            Set(ByVal value As Int32)
                _idpersona = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Model lookup row; it carries both its make id and its type id.
    ''' </summary>
    Public Class ModelosBE
        Private _Idmodelo_vehiculo As Int32
        Private _modelo_vehiculo As String
        Private _idauditoria As Int32
        Private _codigo_estado As String

        ''' <summary>
        ''' A model's make and type ids are stored here but never compared with the vehicle's
        ''' Idmarca_vehiculo and Idtipo_vehiculo. A vehicle can therefore point at a model whose
        ''' make or type differs from its own fields.
        ''' </summary>
        Private _idmarca_vehiculo As Int32
        Private _idtipo_vehiculo As Int32

        Public Property Codigo_estado() As String
            Get
                Return _codigo_estado
            End Get
            Set(ByVal value As String)
                _codigo_estado = value
            End Set
        End Property

        Public Property Idtipo_vehiculo() As Int32
            Get
                Return _idtipo_vehiculo
            End Get
            Set(ByVal value As Int32)
                _idtipo_vehiculo = value
            End Set
        End Property

        Public Property Idmarca_vehiculo() As Int32
            Get
                Return _idmarca_vehiculo
            End Get
            Set(ByVal value As Int32)
                _idmarca_vehiculo = value
            End Set
        End Property


        ''' <summary>
        ''' Matches Vehiculos_BE.Idmodelo_vehiculo by value only. No reference between the objects
        ''' is kept.
        ''' </summary>
        Public Property Idmodelo_vehiculo() As Int32
            Get
                Return _Idmodelo_vehiculo
            End Get
            Set(ByVal value As Int32)
                _Idmodelo_vehiculo = value
            End Set
        End Property


        Public Property Modelo_vehiculo() As String
            Get
                Return _modelo_vehiculo
            End Get
            Set(ByVal value As String)
                _modelo_vehiculo = value
            End Set
        End Property

      
        ''' <summary>
        ''' String over Int32, as in Vehiculos_BE.Idauditoria. Non-numeric text throws when set.
        ''' </summary>
        Public Property Idauditoria() As String
            Get
                ' Int32 to String conversion. An unset audit id reads "0".
                Return _idauditoria
            End Get
            Set(ByVal value As String)
                ' Fractional text rounds to the nearest even Int32, and out-of-range text throws
                ' OverflowException, as in Vehiculos_BE.Idauditoria.
                _idauditoria = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Vehicle type lookup row.
    ''' </summary>
    Public Class TipoBE

        ''' <summary>
        ''' The type id is matched by value with Vehiculos_BE.Idtipo_vehiculo and
        ''' ModelosBE.Idtipo_vehiculo. Nothing here enforces that the ids exist or agree.
        ''' </summary>
        Private _idtipo_vehiculo As Int32
        Private _tipo_vehiculo As String
        Private _idauditoria As Int32
        Private _codigo_estado As String

        Public Property Codigo_estado() As String
            Get
                Return _codigo_estado
            End Get
            Set(ByVal value As String)
                _codigo_estado = value
            End Set
        End Property
        Public Property Idtipo_vehiculo() As Int32
            Get
                Return _idtipo_vehiculo
            End Get
            Set(ByVal value As Int32)
                _idtipo_vehiculo = value
            End Set
        End Property


        ''' <summary>
        ''' Display text for the type, with no length or uniqueness rule.
        ''' </summary>
        Public Property Tipo_vehiculo() As String
            Get
                Return _tipo_vehiculo
            End Get
            Set(ByVal value As String)
                _tipo_vehiculo = value
            End Set
        End Property


        ''' <summary>
        ''' String over Int32. Non-numeric text throws when set, and Nothing stores 0.
        ''' </summary>
        Public Property Idauditoria() As String
            Get
                ' Int32 to String conversion. An unset audit id reads "0".
                Return _idauditoria
            End Get
            Set(ByVal value As String)
                _idauditoria = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Vehicle make lookup row.
    ''' </summary>
    Public Class MarcasBE

        ''' <summary>
        ''' The make id is matched by value with Vehiculos_BE.Idmarca_vehiculo and
        ''' ModelosBE.Idmarca_vehiculo. No link object is held.
        ''' </summary>
        Private _idmarca_vehiculo As Int32
        Private _marca_vehiculo As String
        Private _idauditoria As Int32
        Private _codigo_estado As String

        Public Property Codigo_estado() As String
            Get
                Return _codigo_estado
            End Get
            Set(ByVal value As String)
                _codigo_estado = value
            End Set
        End Property
        Public Property Idmarca_vehiculo() As Int32
            Get
                Return _idmarca_vehiculo
            End Get
            Set(ByVal value As Int32)
                _idmarca_vehiculo = value
            End Set
        End Property


        ''' <summary>
        ''' Display text for the make, with no length or uniqueness rule.
        ''' </summary>
        Public Property Marca_vehiculo() As String
            Get
                Return _marca_vehiculo
            End Get
            Set(ByVal value As String)
                _marca_vehiculo = value
            End Set
        End Property


        ''' <summary>
        ''' String over Int32. Non-numeric text throws when set, and Nothing stores 0.
        ''' </summary>
        Public Property Idauditoria() As String
            Get
                ' Int32 to String conversion. An unset audit id reads "0", and a stored 7 reads
                ' "7".
                Return _idauditoria
            End Get
            Set(ByVal value As String)
                ' "7.5" rounds to 8 and "6.5" to 6, to the nearest even value. Text outside the
                ' Int32 range throws OverflowException before the field changes.
                _idauditoria = value
            End Set
        End Property
    End Class

End Class
