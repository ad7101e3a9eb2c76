' Persona_BE is a plain data container for one person or business record: scalar columns, plus
' lists of child records whose row types are nested inside it. Apart from the DNI conversion in
' personas_horarios, no member has logic. Setters store what they are given without validation,
' and getters return the stored value or reference. Nothing runs at construction, so strings,
' Image and lists start as Nothing, numbers as 0, Date as Date.MinValue and Char as ChrW(0).
' Callers fill the parent and its child lists and read them back. The only ordering rule is that a
' list property must be assigned before anything is added to it. System.Drawing is imported only
' for the Image type of TrabajadorBE.Foto.
Imports System.Drawing

''' <summary>
''' The class mixes auto-implemented properties, properties with explicit private backing fields,
''' and bare public fields. Code that copies or maps members by reflection over properties, such as
''' Type.GetProperties or WinForms data binding, sees the first two kinds but not the public fields
''' declared near the end of the region.
''' </summary>
Public Class Persona_BE

#Region "Personas"

    ''' <summary>
    ''' Integer with no Nullable wrapper, so a record never assigned a cost centre reads back 0.
    ''' That is the same as an explicit 0. Use fecha_nac's Nullable pattern if "absent" must be told
    ''' apart from zero.
    ''' </summary>
    Public Property centro_costo As Integer

    Public Property departamento As String

    Public Property distrito As String

    Public Property ciudad As String

    ''' <summary>
    ''' This is one of many flag members in this file. Each is a plain String, and no setter limits
    ''' it to a fixed set of codes, so the accepted values are whatever the calling layers write and
    ''' compare against.
    ''' </summary>
    Public Property flag_mailing As String

    Public Property Sexo As String

    Public Property flag_fecha_nac As String

    ''' <summary>
    ''' fecha_nac is the only date in Persona_BE that can be empty. HasValue is False until a date
    ''' is assigned, whereas the Date-typed members in the nested classes fall back to Date.MinValue
    ''' (1/1/0001) instead.
    ''' </summary>
    Public Property fecha_nac As Nullable(Of DateTime)

    ''' <summary>
    ''' The three ubigeo codes are separate Integers, each defaulting to 0. Nothing in the class
    ''' derives one from another or from the Ubigeo text at the end of this group, so a caller
    ''' changing one must keep the others consistent itself.
    ''' </summary>
    Public Property Codigo_ubigeo_ciudad As Integer

    Public Property Codigo_ubigeo_distrito As Integer

    Public Property Codigo_ubigeo_pais As Integer

    ''' <summary>
    ''' Cumpleanio, Cumpleanio_dia and Cumpleanio_mes are stored apart from fecha_nac and no code
    ''' here derives them from it. Setting fecha_nac to a date leaves all three as Nothing until a
    ''' caller fills them.
    ''' </summary>
    Public Property Cumpleanio As String

    Public Property Cumpleanio_dia As String

    Public Property Cumpleanio_mes As String

    Public Property Flag_frecuencia As String

    Public Property Idcalificacion As Integer

    ''' <summary>
    ''' Free text, kept independently of the Integer codes above and of the
    ''' codigo_ubigeo_Departamento field further down.
    ''' </summary>
    Public Property Ubigeo As String
    ''' <summary>
    ''' From here on most properties use a private field plus a pass-through Get and Set. Their
    ''' behaviour is the same as an auto-property. Code inside the class can touch the field
    ''' directly, bypassing the property, though nothing in this file does so.
    ''' </summary>
    Private _IdPersona As Integer

    ''' <summary>
    ''' Child row classes below (clienteVendedoresBE, ClienteCanalVenta, RsBE, personas_horarios,
    ''' the MarcaBE and LocalBE types) each carry their own IdPersona. LocalesBE carries IDPERSONA
    ''' as String. Nothing here copies this value into them, so a caller attaching children must set
    ''' their key to match.
    ''' </summary>
    Public Property IdPersona() As Integer
        Get
            Return _IdPersona
        End Get
        Set(ByVal value As Integer)
            _IdPersona = value
        End Set
    End Property

    ''' <summary>
    ''' Minicodigo is an unconstrained String. Empty, Nothing and duplicates across records are all
    ''' accepted.
    ''' </summary>
    Private _minicodigo As String

    Public Property Minicodigo() As String
        Get
            Return _minicodigo
        End Get
        Set(ByVal value As String)
            _minicodigo = value
        End Set
    End Property

    Private _Persona As String

    Public Property Persona() As String
        Get
            Return _Persona
        End Get
        Set(ByVal value As String)
            _Persona = value
        End Set
    End Property

    Private _Abreviado As String


    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal value As String)
            _Abreviado = value
        End Set
    End Property

    Private _Apellido_Paterno As String

    Public Property Apellido_Paterno() As String
        Get
            Return _Apellido_Paterno
        End Get
        Set(ByVal value As String)
            _Apellido_Paterno = value
        End Set
    End Property

    Private _Apellido_Materno As String

    Public Property Apellido_Materno() As String
        Get
            Return _Apellido_Materno
        End Get
        Set(ByVal value As String)
            _Apellido_Materno = value
        End Set
    End Property

    Private _Nombres As String

    Public Property Nombres() As String
        Get
            Return _Nombres
        End Get
        Set(ByVal value As String)
            _Nombres = value
        End Set
    End Property

    ''' <summary>
    ''' Flag_PNatural and Flag_Cliente_Proveedor are independent Strings. No member switches which
    ''' other properties or lists apply based on them, so callers decide which groups to fill.
    ''' </summary>
    Private _Flag_PNatural As String

    Public Property Flag_PNatural() As String
        Get
            Return _Flag_PNatural
        End Get
        Set(ByVal value As String)
            _Flag_PNatural = value
        End Set
    End Property

    Private _flag_cliente_proveedor As String

    Public Property Flag_Cliente_Proveedor() As String
        Get
            Return _flag_cliente_proveedor
        End Get
        Set(ByVal value As String)
            _flag_cliente_proveedor = value
        End Set
    End Property


    ''' <summary>
    ''' The backing field name matches the property here. RsBE also has an IdLead property, but it
    ''' is backed by a field called _Id_Order, which matters to anyone searching or mapping by field
    ''' name.
    ''' </summary>
    Private _Id_Lead As String

    Public Property IdLead() As String
        Get
            Return _Id_Lead
        End Get
        Set(ByVal value As String)
            _Id_Lead = value
        End Set
    End Property

    Private _Tipo_Identidad As String

    Public Property Tipo_Identidad() As String
        Get
            Return _Tipo_Identidad
        End Get
        Set(ByVal value As String)
            _Tipo_Identidad = value
        End Set
    End Property

    ''' <summary>
    ''' Numero_Identidad is kept as String, so leading zeros and letters survive unchanged. Contrast
    ''' personas_horarios.DNI, which exposes an Integer and cannot keep a leading zero.
    ''' </summary>
    Private _Numero_Identidad As String

    Public Property Numero_Identidad() As String
        Get
            Return _Numero_Identidad
        End Get
        Set(ByVal value As String)
            _Numero_Identidad = value
        End Set
    End Property

    ''' <summary>
    ''' Direccion_entrega and Direccion are separate Strings. ProveedorBE also has its own
    ''' Direccion_Entrega, and nothing here keeps the three in sync.
    ''' </summary>
    Private _direccion_entrega As String

    Public Property Direccion_entrega() As String
        Get
            Return _direccion_entrega
        End Get
        Set(ByVal value As String)
            _direccion_entrega = value
        End Set
    End Property

    Private _Direccion As String

    Public Property Direccion() As String
        Get
            Return _Direccion
        End Get
        Set(ByVal value As String)
            _Direccion = value
        End Set
    End Property

    ''' <summary>
    ''' Telefono, Telefono2 and Movil hold any text with no format check. ContactoBE has a parallel
    ''' set that is not derived from these.
    ''' </summary>
    Private _Telefono As String

    Public Property Telefono() As String
        Get
            Return _Telefono
        End Get
        Set(ByVal value As String)
            _Telefono = value
        End Set
    End Property


    Private _Telefono2 As String

    Public Property Telefono2() As String
        Get
            Return _Telefono2
        End Get
        Set(ByVal value As String)
            _Telefono2 = value
        End Set
    End Property

    Private _Movil As String

    Public Property Movil() As String
        Get
            Return _Movil
        End Get
        Set(ByVal value As String)
            _Movil = value
        End Set
    End Property

    Private _Contacto As String

    Public Property Contacto() As String
        Get
            Return _Contacto
        End Get
        Set(ByVal value As String)
            _Contacto = value
        End Set
    End Property

    Private _Flag_Extranjero As String

    Public Property Flag_Extranjero() As String
        Get
            Return _Flag_Extranjero
        End Get
        Set(ByVal value As String)
            _Flag_Extranjero = value
        End Set
    End Property

    ''' <summary>
    ''' Codigo_Pais is a separate Integer from Codigo_ubigeo_pais. Both default to 0, and neither is
    ''' filled from the other or from Flag_Extranjero.
    ''' </summary>
    Private _Codigo_Pais As Integer

    Public Property Codigo_Pais() As Integer
        Get
            Return _Codigo_Pais
        End Get
        Set(ByVal value As Integer)
            _Codigo_Pais = value
        End Set
    End Property

    Private _Referencia As String

    Public Property Referencia() As String
        Get
            Return _Referencia
        End Get
        Set(ByVal value As String)
            _Referencia = value
        End Set
    End Property

    Private _Pagina_WEB As String

    Public Property Pagina_WEB() As String
        Get
            Return _Pagina_WEB
        End Get
        Set(ByVal value As String)
            _Pagina_WEB = value
        End Set
    End Property

    ''' <summary>
    ''' EMail1 and EMail2 are independent Strings with no format check. An empty string and Nothing
    ''' are both kept as given.
    ''' </summary>
    Private _EMail1 As String

    Public Property EMail1() As String
        Get
            Return _EMail1
        End Get
        Set(ByVal value As String)
            _EMail1 = value
        End Set
    End Property


    Private _EMail2 As String

    Public Property EMail2() As String
        Get
            Return _EMail2
        End Get
        Set(ByVal value As String)
            _EMail2 = value
        End Set
    End Property


    Private _Flag_Multiple As String

    Public Property Flag_Multiple() As String
        Get
            Return _Flag_Multiple
        End Get
        Set(ByVal value As String)
            _Flag_Multiple = value
        End Set
    End Property

    Private _Flag_Enviado As String

    Public Property Flag_Enviado() As String
        Get
            Return _Flag_Enviado
        End Get
        Set(ByVal value As String)
            _Flag_Enviado = value
        End Set
    End Property

    Private _Codigo_Estado As String

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property


    ''' <summary>
    ''' IdAuditoria is typed Integer here and in ContactoBE, TrabajadorBE and RsCampaniaBE, but
    ''' String in CuentaBancoBE. Copying it across needs a conversion, for example CStr(15) gives
    ''' "15".
    ''' </summary>
    Private _IdAuditoria As Integer

    ''' <summary>
    ''' Numero de identificacion de quien actualizó la fila
    ''' </summary>
    ''' <value>Identifidor entero</value>
    ''' <returns>Identifidor entero</returns>
    ''' <remarks></remarks>
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property

    Private _Nombre_Comercial As String

    Public Property Nombre_Comercial() As String
        Get
            Return _Nombre_Comercial
        End Get
        Set(ByVal value As String)
            _Nombre_Comercial = value
        End Set
    End Property

    ''' <summary>
    ''' Every list property in Persona_BE starts as Nothing. A call such as Proveedores.Add(x)
    ''' before a List has been assigned throws NullReferenceException. The getter returns the stored
    ''' list object itself, not a copy, so adding through it changes this entity directly.
    ''' </summary>
    Private _Proveedores As List(Of ProveedorBE)

    Public Property Proveedores() As List(Of ProveedorBE)
        Get
            Return _Proveedores
        End Get
        Set(ByVal value As List(Of ProveedorBE))
            _Proveedores = value
        End Set
    End Property

    ''' <summary>
    ''' PersonasRs holds RsBE rows, which carry their own names, identity number and IdPersona
    ''' separate from the parent's.
    ''' </summary>
    Private _PersonasRs As List(Of RsBE)

    Public Property PersonasRs() As List(Of RsBE)
        Get
            Return _PersonasRs
        End Get
        Set(ByVal value As List(Of RsBE))
            _PersonasRs = value
        End Set
    End Property

    ''' <summary>
    ''' Locales is typed List(Of LocalesBE), the all-String location row. It is not LocalBE, which
    ''' has Integer IdPersona and IdLocal and is a different type.
    ''' </summary>
    Private _Locales As List(Of LocalesBE)

    Public Property Locales() As List(Of LocalesBE)
        Get
            Return _Locales
        End Get
        Set(ByVal value As List(Of LocalesBE))
            _Locales = value
        End Set
    End Property

    ''' <summary>
    ''' Afiliados, Legales and Contactos are independent lists. The same person data, such as
    ''' Contacto or Telefono, can appear on the parent and on child rows with no link between them.
    ''' </summary>
    Private _Afiliados As List(Of AfiliadoBE)

    Public Property Afiliados() As List(Of AfiliadoBE)
        Get
            Return _Afiliados
        End Get
        Set(ByVal value As List(Of AfiliadoBE))
            _Afiliados = value
        End Set
    End Property

    Private _Legales As List(Of LegalBE)

    Public Property Legales() As List(Of LegalBE)
        Get
            Return _Legales
        End Get
        Set(ByVal value As List(Of LegalBE))
            _Legales = value
        End Set
    End Property

    Private _Contactos As List(Of ContactoBE)

    Public Property Contactos() As List(Of ContactoBE)
        Get
            Return _Contactos
        End Get
        Set(ByVal value As List(Of ContactoBE))
            _Contactos = value
        End Set
    End Property

    ''' <summary>
    ''' CuentasBancos holds one CuentaBancoBE per account. ProveedorBE.cuenta_banco is a separate
    ''' single String that is not derived from this list.
    ''' </summary>
    Private _CuentasBancos As List(Of CuentaBancoBE)

    Public Property CuentasBancos() As List(Of CuentaBancoBE)
        Get
            Return _CuentasBancos
        End Get
        Set(ByVal value As List(Of CuentaBancoBE))
            _CuentasBancos = value
        End Set
    End Property

    ''' <summary>
    ''' Codigo_forpag is a free String code, with no lookup or check in this class.
    ''' </summary>
    Private _codigo_forpag As String

    Public Property Codigo_forpag() As String
        Get
            Return _codigo_forpag
        End Get
        Set(ByVal value As String)
            _codigo_forpag = value
        End Set
    End Property

    ''' <summary>
    ''' Each clienteVendedoresBE pairs an IdPersona with an IdVendedor. Nothing prevents the same
    ''' pair appearing twice in the list.
    ''' </summary>
    Private _clienteVendedores As List(Of clienteVendedoresBE)

    Public Property ClienteVendedores() As List(Of clienteVendedoresBE)
        Get
            Return _clienteVendedores
        End Get
        Set(ByVal value As List(Of clienteVendedoresBE))
            _clienteVendedores = value
        End Set
    End Property

    ''' <summary>
    ''' Idsucursal here is Integer, the same type as TrabajadorBE.Sucursal, which is backed by its
    ''' own _idSucursal field; the two values are not linked.
    ''' </summary>
    Private _idsucursal As Integer


    Public Property Idsucursal() As Integer
        Get
            Return _idsucursal
        End Get
        Set(ByVal value As Integer)
            _idsucursal = value
        End Set
    End Property

    ''' <summary>
    ''' CanalVenta rows pair a channel with list and price ids, and also carry an IdPersona of their
    ''' own.
    ''' </summary>
    Private _canalVenta As List(Of ClienteCanalVenta)

    Public Property CanalVenta() As List(Of ClienteCanalVenta)
        Get
            Return _canalVenta
        End Get
        Set(ByVal value As List(Of ClienteCanalVenta))
            _canalVenta = value
        End Set
    End Property

    ''' <summary>
    ''' These are public fields, not properties, so reflection over properties and property-based
    ''' data binding do not see them. Switching any of them to a property changes how such code
    ''' treats it.
    ''' </summary>
    Public observacion As String
    Public idzona As String
    Public idarea As String
    Public idmodulo As String
    ''' <summary>
    ''' codigo_ubigeo_Departamento is an Integer code, while departamento above is a String, and
    ''' neither is filled from the other.
    ''' </summary>
    Public codigo_ubigeo_Departamento As Integer
    ''' <summary>
    ''' IDAGENCIA is Integer on the parent, while LocalesBE.IDAGENCIA and idzona are Strings. Moving
    ''' values between them needs a conversion, for example CStr(7) gives "7".
    ''' </summary>
    Public IDAGENCIA As Integer

#End Region

#Region "Clases"
    ''' <summary>
    ''' ProveedorBE has no key back to its parent. It is tied to a person only by sitting in that
    ''' person's Proveedores list.
    ''' </summary>
    Public Class ProveedorBE
        Private _Direccion_Entrega As String

        Public Property Direccion_Entrega() As String
            Get
                Return _Direccion_Entrega
            End Get
            Set(ByVal value As String)
                _Direccion_Entrega = value
            End Set
        End Property

        ''' <summary>
        ''' Flag_Agente_Retencion, Flag_Buen_Contribuyente and Flag_Taller are independent String
        ''' flags. Nothing here checks combinations of them.
        ''' </summary>
        Private _Flag_Agente_Retencion As String

        Public Property Flag_Agente_Retencion() As String
            Get
                Return _Flag_Agente_Retencion
            End Get
            Set(ByVal value As String)
                _Flag_Agente_Retencion = value
            End Set
        End Property


        Private _Flag_Buen_Contribuyente As String

        Public Property Flag_Buen_Contribuyente() As String
            Get
                Return _Flag_Buen_Contribuyente
            End Get
            Set(ByVal value As String)
                _Flag_Buen_Contribuyente = value
            End Set
        End Property

        Private _Flag_Taller As String


        Public Property Flag_Taller() As String
            Get
                Return _Flag_Taller
            End Get
            Set(ByVal value As String)
                _Flag_Taller = value
            End Set
        End Property

        Private _cuenta_banco As String

        Public Property cuenta_banco() As String
            Get
                Return _cuenta_banco
            End Get
            Set(ByVal value As String)
                _cuenta_banco = value
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Fecha_Inscripcion is a non-nullable Date, so an unset date reads as Date.MinValue rather
    ''' than Nothing. Callers that must show "no date" have to test for that value.
    ''' </summary>
    Public Class AfiliadoBE
        Private _Fecha_Inscripcion As Date

        Public Property Fecha_Inscripcion() As Date
            Get
                Return _Fecha_Inscripcion
            End Get
            Set(ByVal value As Date)
                _Fecha_Inscripcion = value
            End Set
        End Property

        Private _Contacto As String

        Public Property Contacto() As String
            Get
                Return _Contacto
            End Get
            Set(ByVal value As String)
                _Contacto = value
            End Set
        End Property

        Private _Obs As String

        Public Property Obs() As String
            Get
                Return _Obs
            End Get
            Set(ByVal value As String)
                _Obs = value
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Each LegalBE holds its own identity type and number. These are not checked against the
    ''' parent's Tipo_Identidad or Numero_Identidad.
    ''' </summary>
    Public Class LegalBE
        Private _Representante_Legal As String

        Public Property Representante_Legal() As String
            Get
                Return _Representante_Legal
            End Get
            Set(ByVal value As String)
                _Representante_Legal = value
            End Set
        End Property

        Private _Tipo_Identidad As String

        Public Property Tipo_Identidad() As String
            Get
                Return _Tipo_Identidad
            End Get
            Set(ByVal value As String)
                _Tipo_Identidad = value
            End Set
        End Property

        Private _Numero_Identidad As String

        Public Property Numero_Identidad() As String
            Get
                Return _Numero_Identidad
            End Get
            Set(ByVal value As String)
                _Numero_Identidad = value
            End Set
        End Property

        Private _Telefono As String

        Public Property Telefono() As String
            Get
                Return _Telefono
            End Get
            Set(ByVal value As String)
                _Telefono = value
            End Set
        End Property

        Private _Movil As String

        Public Property Movil() As String
            Get
                Return _Movil
            End Get
            Set(ByVal value As String)
                _Movil = value
            End Set
        End Property

        Private _Nextel As String

        Public Property Nextel() As String
            Get
                Return _Nextel
            End Get
            Set(ByVal value As String)
                _Nextel = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Ubigeo is a single Integer defaulting to 0, unlike the parent's separate ciudad,
        ''' distrito and pais codes.
        ''' </summary>
        Private _Codigo_Ubigeo As Integer

        Public Property Codigo_Ubigeo() As Integer
            Get
                Return _Codigo_Ubigeo
            End Get
            Set(ByVal value As Integer)
                _Codigo_Ubigeo = value
            End Set
        End Property

        Private _Direccion As String

        Public Property Direccion() As String
            Get
                Return _Direccion
            End Get
            Set(ByVal value As String)
                _Direccion = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' ContactoBE rows are not keyed to a parent person by any member. Their ordering comes only
    ''' from Secuencia, if the caller sets it.
    ''' </summary>
    Public Class ContactoBE

        ''' <summary>
        ''' Secuencia defaults to 0, and nothing here assigns it or checks that it is unique within
        ''' a list. Two new contacts both read 0 until a caller numbers them.
        ''' </summary>
        Private _Secuencia As Integer

        Public Property Secuencia() As Integer
            Get
                Return _Secuencia
            End Get
            Set(ByVal value As Integer)
                _Secuencia = value
            End Set
        End Property

        Private _Contacto As String

        Public Property Contacto() As String
            Get
                Return _Contacto
            End Get
            Set(ByVal value As String)
                _Contacto = value
            End Set
        End Property


        Private _Email1 As String

        Public Property Email1() As String
            Get
                Return _Email1
            End Get
            Set(ByVal value As String)
                _Email1 = value
            End Set
        End Property

        Private _Email2 As String


        Public Property Email2() As String
            Get
                Return _Email2
            End Get
            Set(ByVal value As String)
                _Email2 = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Estado and IdAuditoria appear on several row types here and are each stored
        ''' separately per row, with no propagation from the parent.
        ''' </summary>
        Private _Codigo_Estado As String


        Public Property Codigo_Estado() As String
            Get
                Return _Codigo_Estado
            End Get
            Set(ByVal value As String)
                _Codigo_Estado = value
            End Set
        End Property

        Private _IdAuditoria As Integer


        Public Property IdAuditoria() As Integer
            Get
                Return _IdAuditoria
            End Get
            Set(ByVal value As Integer)
                _IdAuditoria = value
            End Set
        End Property

        Private _Telefono As String


        Public Property Telefono() As String
            Get
                Return _Telefono
            End Get
            Set(ByVal value As String)
                _Telefono = value
            End Set
        End Property

        Private _Celular As String


        Public Property Celular() As String
            Get
                Return _Celular
            End Get
            Set(ByVal value As String)
                _Celular = value
            End Set
        End Property

        Private _Telefono2 As String


        Public Property Telefono2() As String
            Get
                Return _Telefono2
            End Get
            Set(ByVal value As String)
                _Telefono2 = value
            End Set
        End Property

        Private _Direccion As String


        Public Property Direccion() As String
            Get
                Return _Direccion
            End Get
            Set(ByVal value As String)
                _Direccion = value
            End Set
        End Property

        Private _Cargo As String


        Public Property Cargo() As String
            Get
                Return _Cargo
            End Get
            Set(ByVal value As String)
                _Cargo = value
            End Set
        End Property

        Private _Nextel As String


        Public Property Nextel() As String
            Get
                Return _Nextel
            End Get
            Set(ByVal value As String)
                _Nextel = value
            End Set
        End Property


        ''' <summary>
        ''' This is Flag_Compras on ContactoBE. CuentaBancoBE has its own flag_compras, and the two
        ''' are unrelated members of different classes.
        ''' </summary>
        Private _flag_compras As String

        Public Property Flag_Compras() As String
            Get
                Return _flag_compras
            End Get
            Set(value As String)
                _flag_compras = value
            End Set
        End Property

        Private _ciudad As String

        Public Property Ciudad() As String
            Get
                Return _ciudad
            End Get
            Set(value As String)
                _ciudad = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CuentaBancoBE mixes three auto-properties (flag_cts, flag_proveedores, cci) with explicitly
    ''' backed ones. Both kinds behave the same for callers and reflection.
    ''' </summary>
    Public Class CuentaBancoBE

        Private _Secuencia As Integer

        Public Property Secuencia() As Integer
            Get
                Return _Secuencia
            End Get
            Set(ByVal value As Integer)
                _Secuencia = value
            End Set
        End Property

        Public Property flag_cts As String

        Public Property flag_proveedores As String

        ''' <summary>
        ''' cci is stored independently of Numero_Cuenta and Codigo_Banco, and no code here builds
        ''' one from the others.
        ''' </summary>
        Public Property cci As String

        Private _Codigo_Banco As String

        Public Property Codigo_Banco() As String
            Get
                Return _Codigo_Banco
            End Get
            Set(ByVal value As String)
                _Codigo_Banco = value
            End Set
        End Property

        Private _Codigo_Moneda As String

        Public Property Codigo_Moneda() As String
            Get
                Return _Codigo_Moneda
            End Get
            Set(ByVal value As String)
                _Codigo_Moneda = value
            End Set
        End Property

        Private _Numero_Cuenta As String

        Public Property Numero_Cuenta() As String
            Get
                Return _Numero_Cuenta
            End Get
            Set(ByVal value As String)
                _Numero_Cuenta = value
            End Set
        End Property

        Private _Codigo_Estado As String

        Public Property Codigo_Estado() As String
            Get
                Return _Codigo_Estado
            End Get
            Set(ByVal value As String)
                _Codigo_Estado = value
            End Set
        End Property

        ''' <summary>
        ''' IdAuditoria is String here, unlike the Integer IdAuditoria on the other row types. A
        ''' caller assigning from an Integer source must convert, and any text is accepted.
        ''' </summary>
        Private _IdAuditoria As String

        Public Property IdAuditoria() As String
            Get
                Return _IdAuditoria
            End Get
            Set(ByVal value As String)
                _IdAuditoria = value
            End Set
        End Property

        Private _Flag_Detraccion As String

        Public Property Flag_Detraccion() As String
            Get
                Return _Flag_Detraccion
            End Get
            Set(ByVal value As String)
                _Flag_Detraccion = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Cuenta and Codigo_Moneda are free String codes with no lookup in this class.
        ''' </summary>
        Private _Tipo_Cuenta As String

        Public Property Tipo_Cuenta() As String
            Get
                Return _Tipo_Cuenta
            End Get
            Set(ByVal value As String)
                _Tipo_Cuenta = value
            End Set
        End Property

        Private _flag_compras As String

        Public Property flag_compras() As String
            Get
                Return _flag_compras
            End Get
            Set(value As String)
                _flag_compras = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Only the two ids are held, with no names or dates. Resolving either id to a record is left
    ''' to callers.
    ''' </summary>
    Public Class clienteVendedoresBE

        Private _idPersona As Integer

        Public Property IdPersona() As Integer
            Get
                Return _idPersona
            End Get
            Set(ByVal value As Integer)
                _idPersona = value
            End Set
        End Property

        Private _idVendedor As Integer

        Public Property IdVendedor() As Integer
            Get
                Return _idVendedor
            End Get
            Set(ByVal value As Integer)
                _idVendedor = value
            End Set
        End Property

    End Class

#Region "Trabajador"

    ''' <summary>
    ''' TrabajadorBE declares all its backing fields at the top. Several property names differ from
    ''' their field names (Sucursal uses _idSucursal, Codigo_Marca uses _idCodigo_Marca), which
    ''' matters when searching or mapping by field name.
    ''' </summary>
    Public Class TrabajadorBE
        Private _idPersona As Integer
        ''' <summary>
        ''' IdModalidad is the only public field here. It has no property wrapper, so property-based
        ''' reflection or binding skips it.
        ''' </summary>
        Public IdModalidad As Integer
        Private _secuencia As Integer
        Private _fechaIngreso As Date
        Private _codigoEstado As String
        Private _idArea As Integer
        Private _idCargo As Integer
        Private _idEmpresa As Integer
        Private _saludoBienvenida As String
        Private _saludoDespedida As String
        ''' <summary>
        ''' Holds a reference to a System.Drawing.Image. The class never creates, clones or disposes
        ''' it.
        ''' </summary>
        Private _foto As Image
        ''' <summary>
        ''' Char fields default to ChrW(0), so an unset Genero or Flag_Egreso is the null character,
        ''' not a space or a letter.
        ''' </summary>
        Private _genero As Char
        ''' <summary>
        ''' _fechaEgreso is a non-nullable Date, so an unset exit date reads Date.MinValue.
        ''' Flag_Egreso is a separate Char, and nothing keeps the two consistent.
        ''' </summary>
        Private _fechaEgreso As Date
        Private _idAuditoria As Integer
        Private _usuarioCreacion As String
        Private _idSucursal As Integer
        Private _idCodigo_Marca As Integer
        Private _idSede As Integer
        Private _maquinaCreacion As String
        Private _division As String
        Private _gerencia As String
        Private _flag_egreso As Char


        Public Property IdPersona As Integer
            Get
                Return _idPersona
            End Get
            Set(ByVal value As Integer)
                _idPersona = value
            End Set
        End Property

        ''' <summary>
        ''' Columna 'idSecuencia'
        ''' </summary>
        ''' <value>Identifidor entero</value>
        ''' <returns>Identifidor entero</returns>
        ''' <remarks></remarks>
        Public Property Secuencia As Integer
            Get
                Return _secuencia
            End Get
            Set(ByVal value As Integer)
                _secuencia = value
            End Set
        End Property

        ''' <summary>
        ''' Columna 'fechaIngreso'
        ''' </summary>
        ''' <value>Date</value>
        ''' <returns>Date</returns>
        ''' <remarks></remarks>
        Public Property FechaIngreso As Date
            Get
                Return _fechaIngreso
            End Get
            Set(ByVal value As Date)
                _fechaIngreso = value
            End Set
        End Property

        ''' <summary>
        ''' Columna 'codigoEstado'
        ''' </summary>
        ''' <value>Texto</value>
        ''' <returns>Texto</returns>
        ''' <remarks></remarks>
        Public Property CodigoEstado As String
            Get
                Return _codigoEstado
            End Get
            Set(ByVal value As String)
                _codigoEstado = value
            End Set
        End Property


        ''' <summary>
        ''' IdArea is Integer here, while Persona_BE exposes idarea as a public String field. Values
        ''' must be converted when moving between them.
        ''' </summary>
        Public Property IdArea As Integer
            Get
                Return _idArea
            End Get
            Set(ByVal value As Integer)
                _idArea = value
            End Set
        End Property


        Public Property IdCargo As Integer
            Get
                Return _idCargo
            End Get
            Set(ByVal value As Integer)
                _idCargo = value
            End Set
        End Property

        Public Property IdEmpresa As Integer
            Get
                Return _idEmpresa
            End Get
            Set(ByVal value As Integer)
                _idEmpresa = value
            End Set
        End Property

        Public Property SaludoBienvenida As String
            Get
                Return _saludoBienvenida
            End Get
            Set(ByVal value As String)
                _saludoBienvenida = value
            End Set
        End Property

        Public Property SaludoDespedida As String
            Get
                Return _saludoDespedida
            End Get
            Set(ByVal value As String)
                _saludoDespedida = value
            End Set
        End Property

        ''' <summary>
        ''' Columna 'foto'
        ''' </summary>
        ''' <value>Foto</value>
        ''' <returns>Foto</returns>
        ''' <remarks></remarks>
        Public Property Foto As Image
            Get
                Return _foto
            End Get
            Set(ByVal value As Image)
                ' Assigning only swaps the reference. The previous Image is not disposed here, and
                ' two entities can share one Image object if the same instance is assigned to
                ' both.
                _foto = value
            End Set
        End Property

        ''' <summary>
        ''' Genero is a single Char, while Persona_BE and RsBE keep Sexo as String. Converting needs
        ''' care with Nothing or empty strings, which have no first character.
        ''' </summary>
        Public Property Genero As Char
            Get
                Return _genero
            End Get
            Set(ByVal value As Char)
                _genero = value
            End Set
        End Property


        Public Property FechaEgreso As Date
            Get
                Return _fechaEgreso
            End Get
            Set(ByVal value As Date)
                _fechaEgreso = value
            End Set
        End Property

        ''' <summary>
        ''' Columna 'idAuditoria'
        ''' </summary>
        ''' <value>Identifidor entero</value>
        ''' <returns>Identifidor entero</returns>
        ''' <remarks></remarks>
        Public Property IdAuditoria As Integer
            Get
                Return _idAuditoria
            End Get
            Set(ByVal value As Integer)
                _idAuditoria = value
            End Set
        End Property

        Public Property UsuarioCreacion As String
            Get
                Return _usuarioCreacion
            End Get
            Set(ByVal value As String)
                _usuarioCreacion = value
            End Set
        End Property

        ''' <summary>
        ''' Sucursal reads and writes _idSucursal. Only the property name differs.
        ''' </summary>
        Public Property Sucursal As Integer
            Get
                Return _idSucursal
            End Get
            Set(ByVal value As Integer)
                _idSucursal = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Marca reads and writes _idCodigo_Marca. This Integer is separate from the Marcas
        ''' list below.
        ''' </summary>
        Public Property Codigo_Marca As Integer
            Get
                Return _idCodigo_Marca
            End Get
            Set(ByVal value As Integer)
                _idCodigo_Marca = value
            End Set
        End Property

        Public Property IdSede As Integer
            Get
                Return _idSede
            End Get
            Set(ByVal value As Integer)
                _idSede = value
            End Set
        End Property

        ''' <summary>
        ''' Inside TrabajadorBE the name MarcaBE resolves to the nested TrabajadorBE.MarcaBE
        ''' declared below, not the outer Persona_BE.MarcaBE. Only instances of the nested type can
        ''' be added. Like the other lists it starts as Nothing.
        ''' </summary>
        Public Property Marcas As List(Of MarcaBE)
        ''' <summary>
        ''' LocalBE here likewise means TrabajadorBE.LocalBE. This is unrelated to
        ''' Persona_BE.Locales, which holds LocalesBE rows.
        ''' </summary>
        Public Property Locales As List(Of LocalBE)

        Public Property MaquinaCreacion As String
            Get
                Return _maquinaCreacion
            End Get
            Set(ByVal value As String)
                _maquinaCreacion = value
            End Set
        End Property

        Public Property Division As String
            Get
                Return _division
            End Get
            Set(ByVal value As String)
                _division = value
            End Set
        End Property


        Public Property Gerencia As String
            Get
                Return _gerencia
            End Get
            Set(ByVal value As String)
                _gerencia = value
            End Set
        End Property


        ''' <summary>
        ''' Flag_Egreso is a Char that defaults to ChrW(0). Comparing it with a String literal
        ''' relies on VB's implicit Char-to-String conversion.
        ''' </summary>
        Public Property Flag_Egreso As Char
            Get
                Return _flag_egreso
            End Get
            Set(ByVal value As Char)
                _flag_egreso = value
            End Set
        End Property

        ''' <summary>
        ''' This has the same shape as Persona_BE.MarcaBE but is a distinct type with no conversion
        ''' between them. Moving rows across means building new instances and copying IdPersona and
        ''' IdMarca.
        ''' </summary>
        Public Class MarcaBE

            Private _idPersona As Integer

            Public Property IdPersona() As Integer
                Get
                    Return _idPersona
                End Get
                Set(ByVal value As Integer)
                    _idPersona = value
                End Set
            End Property

            Private _idMarca As Integer

            Public Property IdMarca() As Integer
                Get
                    Return _idMarca
                End Get
                Set(ByVal value As Integer)
                    _idMarca = value
                End Set
            End Property

        End Class

        ''' <summary>
        ''' This has the same shape as Persona_BE.LocalBE but is a distinct type. A List of one
        ''' cannot be assigned to a property typed with the other.
        ''' </summary>
        Public Class LocalBE

            Private _idPersona As Integer

            Public Property IdPersona() As Integer
                Get
                    Return _idPersona
                End Get
                Set(ByVal value As Integer)
                    _idPersona = value
                End Set
            End Property

            Private _idLocal As Integer

            Public Property IdLocal() As Integer
                Get
                    Return _idLocal
                End Get
                Set(ByVal value As Integer)
                    _idLocal = value
                End Set
            End Property

        End Class
    End Class

#End Region

#Region "Marca"

    ''' <summary>
    ''' Outside TrabajadorBE, the name MarcaBE refers to this class. Code that fills
    ''' TrabajadorBE.Marcas must name TrabajadorBE.MarcaBE explicitly.
    ''' </summary>
    Public Class MarcaBE

        Private _idPersona As Integer

        Public Property IdPersona() As Integer
            Get
                Return _idPersona
            End Get
            Set(ByVal value As Integer)
                _idPersona = value
            End Set
        End Property

        Private _idMarca As Integer

        Public Property IdMarca() As Integer
            Get
                Return _idMarca
            End Get
            Set(ByVal value As Integer)
                _idMarca = value
            End Set
        End Property

    End Class

#End Region

    ''' <summary>
    ''' Outside TrabajadorBE, the name LocalBE refers to this class, with Integer ids. It is not the
    ''' same as LocalesBE, whose members are all Strings.
    ''' </summary>
    Public Class LocalBE

        Private _idPersona As Integer

        Public Property IdPersona() As Integer
            Get
                Return _idPersona
            End Get
            Set(ByVal value As Integer)
                _idPersona = value
            End Set
        End Property

        Private _idLocal As Integer

        Public Property IdLocal() As Integer
            Get
                Return _idLocal
            End Get
            Set(ByVal value As Integer)
                _idLocal = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' All four ids are Integers defaulting to 0, so an unfilled row reads as channel 0, list 0,
    ''' price 0 and person 0.
    ''' </summary>
    Public Class ClienteCanalVenta
        Private _idcanal As Integer

        Public Property Idcanal() As Integer
            Get
                Return _idcanal
            End Get
            Set(ByVal value As Integer)
                _idcanal = value
            End Set
        End Property

        Private _idlista As Integer


        Public Property Idlista() As Integer
            Get
                Return _idlista
            End Get
            Set(ByVal value As Integer)
                _idlista = value
            End Set
        End Property

        Private _idpersona As Integer


        Public Property Idpersona() As Integer
            Get
                Return _idpersona
            End Get
            Set(ByVal value As Integer)
                _idpersona = value
            End Set
        End Property

        Private _idprecio As Integer


        Public Property Idprecio() As Integer
            Get
                Return _idprecio
            End Get
            Set(ByVal value As Integer)
                _idprecio = value
            End Set
        End Property


        ' ReSharper disable once InconsistentNaming
        Public flag_requiere_ubigeo As String
    End Class

    ''' <summary>
    ''' Links a person to a schedule code. The identity number is stored as text but exposed as
    ''' Integer through the DNI property.
    ''' </summary>
    Public Class personas_horarios

        Private _idPersona As Integer

        Public Property IdPersona() As Integer
            Get
                Return _idPersona
            End Get
            Set(ByVal value As Integer)
                _idPersona = value
            End Set
        End Property
        Private _codigo_horario As Integer

        Public Property Codigo_Horario() As Integer
            Get
                Return _codigo_horario
            End Get
            Set(ByVal value As Integer)
                _codigo_horario = value
            End Set
        End Property
        ''' <summary>
        ''' _dni is only written by the DNI setter, so it holds either Nothing or the CStr form of
        ''' an Integer.
        ''' </summary>
        Private _dni As String

        ''' <summary>
        ''' DNI converts on every access. Setting 12345678 stores "12345678", and reading converts
        ''' it back to 12345678. Before any set, _dni is Nothing, which CInt turns into 0. A number
        ''' written with a leading zero, such as 01234567, arrives as the Integer 1234567 and is
        ''' stored and returned without the zero.
        ''' </summary>
        Public Property DNI() As Integer
            Get
                Return CInt(_dni)
            End Get
            Set(ByVal value As Integer)
                _dni = CStr(value)
            End Set
        End Property
        Private _idAuditoria As Integer

        Public Property IdAuditoria() As Integer
            Get
                Return _idAuditoria
            End Get
            Set(ByVal value As Integer)
                _idAuditoria = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Every member is String, including SECUENCIA, IDAGENCIA, IDZONA and IDPERSONA. Sorting or
    ''' comparing them as text gives "10" before "9", so numeric order needs parsing first.
    ''' </summary>
    Public Class LocalesBE

        Public Property SECUENCIA As String

        Public Property NUMERO_IDENTIDAD As String

        ''' <summary>
        ''' AGENCIA and IDAGENCIA, and ZONA and IDZONA, are stored independently. Nothing looks one
        ''' up from the other.
        ''' </summary>
        Public Property AGENCIA As String

        Public Property DIRECCION As String

        Public Property DEPARTAMENTO As String

        Public Property PROVINCIA As String

        Public Property DISTRITO As String

        Public Property ZONA As String

        Public Property IDAGENCIA As String

        Public Property IDZONA As String

        Public Property UBIGEO As String

        Public Property IDPERSONA As String

        Public Property OBSERVACION As String
    End Class

    ''' <summary>
    ''' RsBE carries its own person fields and keys, not linked to the parent beyond sitting in
    ''' PersonasRs.
    ''' </summary>
    Public Class RsBE

        ''' <summary>
        ''' Telf and fechanacimiento are plain Strings, so no date or phone format is enforced.
        ''' fechanacimiento is not tied to the parent's Nullable fecha_nac.
        ''' </summary>
        Public Property Telf As String

        Public Property fechanacimiento As String

        Private _IdPersona As Integer

        Public Property IdPersona() As Integer
            Get
                Return _IdPersona
            End Get
            Set(ByVal value As Integer)
                _IdPersona = value
            End Set
        End Property


        Private _Numero_Identidad As String

        Public Property Numero_Identidad() As String
            Get
                Return _Numero_Identidad
            End Get
            Set(ByVal value As String)
                _Numero_Identidad = value
            End Set
        End Property

        Private _Apellido_Paterno As String

        Public Property Apellido_Paterno() As String
            Get
                Return _Apellido_Paterno
            End Get
            Set(ByVal value As String)
                _Apellido_Paterno = value
            End Set
        End Property

        Private _Apellido_Materno As String

        Public Property Apellido_Materno() As String
            Get
                Return _Apellido_Materno
            End Get
            Set(ByVal value As String)
                _Apellido_Materno = value
            End Set
        End Property

        ''' <summary>
        ''' Apellidos is stored separately from Apellido_Paterno and Apellido_Materno, and no code
        ''' here joins them. Setting both surnames leaves Apellidos as Nothing.
        ''' </summary>
        Private _Apellidos As String

        Public Property Apellidos() As String
            Get
                Return _Apellidos
            End Get
            Set(ByVal value As String)
                _Apellidos = value
            End Set
        End Property

        ''' <summary>
        ''' Persona and Nombres are likewise independent. Whatever full name a caller shows must be
        ''' built or stored by that caller.
        ''' </summary>
        Private _Persona As String

        Public Property Persona() As String
            Get
                Return _Persona
            End Get
            Set(ByVal value As String)
                _Persona = value
            End Set
        End Property

        Private _Nombres As String

        Public Property Nombres() As String
            Get
                Return _Nombres
            End Get
            Set(ByVal value As String)
                _Nombres = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Actualizacion and Fecha_Creacion are non-nullable Dates. Unset values read
        ''' Date.MinValue, and nothing here checks that creation comes before update.
        ''' </summary>
        Private _Fecha_Actualizacion As Date

        Public Property Fecha_Actualizacion() As Date
            Get
                Return _Fecha_Actualizacion
            End Get
            Set(ByVal value As Date)
                _Fecha_Actualizacion = value
            End Set
        End Property

        Private _Fecha_Creacion As Date

        Public Property Fecha_Creacion() As Date
            Get
                Return _Fecha_Creacion
            End Get
            Set(ByVal value As Date)
                _Fecha_Creacion = value
            End Set
        End Property

        Private _Flag_Alta As String

        Public Property Flag_Alta() As String
            Get
                Return _Flag_Alta
            End Get
            Set(ByVal value As String)
                _Flag_Alta = value
            End Set
        End Property

        Private _Referencia As String

        Public Property Referencia() As String
            Get
                Return _Referencia
            End Get
            Set(ByVal value As String)
                _Referencia = value
            End Set
        End Property

        ''' <summary>
        ''' IdCampania and Campania are separate. The name is not looked up from the id, and
        ''' RsCampaniaBE holds the fuller campaign row.
        ''' </summary>
        Private _Id_Campania As Integer

        Public Property IdCampania() As Integer
            Get
                Return _Id_Campania
            End Get
            Set(ByVal value As Integer)
                _Id_Campania = value
            End Set
        End Property

        Private _Campania As String

        Public Property Campania() As String
            Get
                Return _Campania
            End Get
            Set(ByVal value As String)
                _Campania = value
            End Set
        End Property

        ''' <summary>
        ''' Json is kept as raw text and is not parsed or validated here. Any string, including
        ''' invalid JSON, is stored unchanged.
        ''' </summary>
        Private _Json As String

        Public Property Json() As String
            Get
                Return _Json
            End Get
            Set(ByVal value As String)
                _Json = value
            End Set
        End Property

        ''' <summary>
        ''' _Id_Order backs the IdLead property of RsBE. Reading IdLead returns whatever was stored
        ''' in this field.
        ''' </summary>
        Private _Id_Order As String

        Public Property IdLead() As String
            Get
                Return _Id_Order
            End Get
            Set(ByVal value As String)
                _Id_Order = value
            End Set
        End Property

        Private _Direccion As String

        Public Property Direccion() As String
            Get
                Return _Direccion
            End Get
            Set(ByVal value As String)
                _Direccion = value
            End Set
        End Property


        Private _EMail1 As String

        Public Property EMail1() As String
            Get
                Return _EMail1
            End Get
            Set(ByVal value As String)
                _EMail1 = value
            End Set
        End Property

        ''' <summary>
        ''' Sexo is a String here, matching Persona_BE.Sexo but not TrabajadorBE.Genero, which is a
        ''' Char.
        ''' </summary>
        Private _Sexo As String

        Public Property Sexo() As String
            Get
                Return _Sexo
            End Get
            Set(ByVal value As String)
                _Sexo = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' RsCampaniaBE declares most backing fields first and then the properties. Property names such
    ''' as IdOrder, IdMotor and IdAuditoria drop the underscores their fields have.
    ''' </summary>
    Public Class RsCampaniaBE

        Private _Id_Campania As Integer

        Private _Campania As String

        Private _Flag_Cosecha As String

        Private _Id_Motor As Integer

        Private _Motor_Promociones As String

        Private _Id_Auditoria As Integer

        Private _Codigo_Estado As String

        ''' <summary>
        ''' _Descuento is Integer, so only whole numbers can be held. No unit is implied by the
        ''' code, and no range is checked, so negatives are accepted.
        ''' </summary>
        Private _Descuento As Integer

        ''' <summary>
        ''' _Id_Order here backs IdOrder. It is a different field from RsBE's _Id_Order, so the two
        ''' classes share no value despite the same field name.
        ''' </summary>
        Private _Id_Order As String

        Private _Id_Ecommerce As Integer

        Private _Ecommerce As String

        ''' <summary>
        ''' Codigo_Marca and Marca are stored separately, with no lookup between them.
        ''' </summary>
        Private _Codigo_Marca As Integer

        Private _Marca As String

        Public Property IdOrder() As String
            Get
                Return _Id_Order
            End Get
            Set(ByVal value As String)
                _Id_Order = value
            End Set
        End Property

        Public Property IdEcommerce() As Integer
            Get
                Return _Id_Ecommerce
            End Get
            Set(ByVal value As Integer)
                _Id_Ecommerce = value
            End Set
        End Property

        Public Property Ecommerce() As String
            Get
                Return _Ecommerce
            End Get
            Set(ByVal value As String)
                _Ecommerce = value
            End Set
        End Property


        Public Property Codigo_Marca() As Integer
            Get
                Return _Codigo_Marca
            End Get
            Set(ByVal value As Integer)
                _Codigo_Marca = value
            End Set
        End Property

        Public Property Marca() As String
            Get
                Return _Marca
            End Get
            Set(ByVal value As String)
                _Marca = value
            End Set
        End Property


        Public Property Id_Campania() As Integer
            Get
                Return _Id_Campania
            End Get
            Set(ByVal value As Integer)
                _Id_Campania = value
            End Set
        End Property

        Public Property Campania() As String
            Get
                Return _Campania
            End Get
            Set(ByVal value As String)
                _Campania = value
            End Set
        End Property

        Public Property Flag_Cosecha() As String
            Get
                Return _Flag_Cosecha
            End Get
            Set(ByVal value As String)
                _Flag_Cosecha = value
            End Set
        End Property

        Public Property IdMotor() As Integer
            Get
                Return _Id_Motor
            End Get
            Set(ByVal value As Integer)
                _Id_Motor = value
            End Set
        End Property

        Public Property Motor_Promociones() As String
            Get
                Return _Motor_Promociones
            End Get
            Set(ByVal value As String)
                _Motor_Promociones = value
            End Set
        End Property

        Public Property IdAuditoria() As Integer
            Get
                Return _Id_Auditoria
            End Get
            Set(ByVal value As Integer)
                _Id_Auditoria = value
            End Set
        End Property

        Public Property Codigo_Estado() As String
            Get
                Return _Codigo_Estado
            End Get
            Set(ByVal value As String)
                _Codigo_Estado = value
            End Set
        End Property

        Public Property Descuento() As Integer
            Get
                Return _Descuento
            End Get
            Set(ByVal value As Integer)
                _Descuento = value
            End Set
        End Property

        ''' <summary>
        ''' Dias_Vigencia is a plain Integer count. No end date is computed from it in this class,
        ''' and zero or negative values are stored as given.
        ''' </summary>
        Private _Dias_Vigencia As Integer

        Public Property Dias_Vigencia() As Integer
            Get
                Return _Dias_Vigencia
            End Get
            Set(ByVal value As Integer)
                _Dias_Vigencia = value
            End Set
        End Property

    End Class

#End Region

End Class
