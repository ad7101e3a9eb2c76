' Fills a DevExpress form with a client's main and complementary data, read through business-logic
' classes using the Idpersona property as the key. The Load handler calls inicio, which loads the
' document-type list, then reads the person record, the representative, the distribution, the
' credit and the zoning data, and copies each into its controls. Nothing is written back here. The
' ID properties hold state for the rest of the class.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ClientesDatosComplementarios
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Atributos "

#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Plain accessor over its backing field. Inicio does not read it.
    ''' </summary>
    Public Property IdAuditoria As Integer
        Get
            Return _idAuditoria
        End Get
        Set(value As Integer)
            _idAuditoria = value
        End Set
    End Property

    ''' <summary>
    ''' Almacena el Id del PK para la tabla de ZONIFICACION_PERSONA
    ''' </summary>
    Public Property IdpersonaZonificacion As Integer
        Get
            Return _idpersonaZonificacion
        End Get
        Set(value As Integer)
            _idpersonaZonificacion = value
        End Set
    End Property

    ''' <summary>
    ''' Almacena el Id del PK para la tabla de DISTRIBUCION_PERSONA
    ''' </summary>
    Public Property IdpersonaDistribucion As Integer
        Get
            Return _idpersonaDistribucion
        End Get
        Set(value As Integer)
            _idpersonaDistribucion = value
        End Set
    End Property

    ''' <summary>
    ''' Almacena el Id del PK para la tabla de VENTAS_PERSONA
    ''' </summary>
    Public Property IdpersonaVentas As Integer
        Get
            Return _idpersonaVentas
        End Get
        Set(value As Integer)
            _idpersonaVentas = value
        End Set
    End Property

    ''' <summary>
    ''' Almacena el Id del PK para la tabla de PERSONA 
    ''' </summary>
    Public Property Idpersona As Integer
        Get
            Return _idpersona
        End Get
        Set(value As Integer)
            _idpersona = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Runs the lookups in a fixed order and keeps each result in a class-level entity (BE,
    ''' BEReferencia, BEDistribucion, BECredito, BEZonificacion), so other code in the class can use
    ''' the loaded values.
    ''' </summary>
    Public Sub inicio()

        ' The list is bound before the document type is assigned further down, so that value has
        ' items to match against.
        cboTipoDocumento.Properties.DataSource = Tipo_Identidad_BL.Lista_CB

        BE = Persona_BL.Obtener(Idpersona)

        ' Only the exact value "S" selects the first option. Any other value, including an empty
        ' one, selects the second.
        If BE.Flag_PNatural = "S" Then
            rgTipoPersona.SelectedIndex = 0
        Else
            rgTipoPersona.SelectedIndex = 1
        End If

        cboTipoDocumento.EditValue = BE.Tipo_Identidad
        txtNumero_documento.EditValue = BE.Numero_Identidad

        txtPrimerNombre.EditValue = BE.Nombres
        txtApellidoPaterno.EditValue = BE.Apellido_Paterno
        txtApellidoMaterno.EditValue = BE.Apellido_Materno

        txtRazonSocial.EditValue = BE.Nombre_Comercial
        cboSucursales.Codigo = BE.Idsucursal

        txtDireccion.EditValue = BE.Direccion

        'OBTENER DATOS DEL REPRESENTANTE

        BEReferencia = Clientes_BL.traerRepresentantesPorCliente(Me.Idpersona)
        txtRepresentanteNombres.EditValue = BEReferencia.Nombres
        txtRepresentanteApellidoPaterno.EditValue = BEReferencia.ApellidoPaterno
        txtRepresentanteApellidoMaterno.EditValue = BEReferencia.ApellidoMaterno
        ' IIf evaluates both branches. When the birth date equals Nothing (the type's default),
        ' the editor shows the current date and time instead of an empty default date.
        deRepresentanteFechaNacimiento.EditValue = IIf(BEReferencia.FechaNacimiento = Nothing, Now, BEReferencia.FechaNacimiento)
        txtRepresentanteObservaciones.EditValue = BEReferencia.Observaciones

        'OBTENER DATOS DE DISTRIBUCION

        cboUbigeo1.Filtro = "codigo_pais=167 and tipo_ubigeo=2 and left(codigo_ubigeo_real,2)='08'"

        BEDistribucion = Clientes_BL.traerDistribucionesPorCliente(Me.Idpersona)
        cboCluster.Codigo = BEDistribucion.Idcluster
        cboCanal.Codigo = BEDistribucion.IdCanal
        cboTipoCliente.Codigo = BEDistribucion.IdTipoCliente
        cboTipoNegocio.Codigo = BEDistribucion.IdTipoNegocio
        ' The province and district are kept as numbers: their ubigeo codes (0801, 080101) take back their leading zeros.
        cboUbigeo1.Codigo = Format(BEDistribucion.Idpronvincia, "0000") 'Provincia
        cboUbigeo2.Codigo = Format(BEDistribucion.Iddistrito, "000000") 'Distrito
        txtDepartamento.EditValue = BEDistribucion.Departamento
        txtLocalidad.EditValue = BEDistribucion.Localidad
        diasVisita = BEDistribucion.DiasVisita
        cboDepartamento.Codigo = BEDistribucion.Iddepartamento
        txtLatitud.EditValue = BEDistribucion.Latitud
        txtLongitud.EditValue = BEDistribucion.Longitud

        '***Seteo de los días de visita en los checkbox
        If diasVisita <> "" Then
            ' Expects a comma-separated list of day numbers, Monday = 1 to Sunday = 7. For
            ' example, "1,3,5" sets Lunes, Miercoles and Viernes. Entries with spaces or other
            ' values match no case and are ignored.
            Dim dias As String() = diasVisita.Split(","c)

            For Each dia As String In dias
                Select Case dia
                    Case "1"
                        ' The checkbox takes the day's string itself as its value, for example "1"
                        ' for Monday.
                        chkLunes.EditValue = dia
                    Case "2"
                        chkMartes.EditValue = dia
                    Case "3"
                        chkMiercoles.EditValue = dia
                    Case "4"
                        chkJueves.EditValue = dia
                    Case "5"
                        chkViernes.EditValue = dia
                    Case "6"
                        chkSabado.EditValue = dia
                    Case "7"
                        chkDomingo.EditValue = dia
                End Select
            Next
        End If

        'OBTENER DATOS DE CREDITO

        BECredito = Clientes_BL.traerCreditoPorCliente(Me.Idpersona)
        cboGarantia.Codigo = BECredito.Idgarantia
        txtLineaCredito.EditValue = BECredito.LineaCredito
        deVencimientoGarantia.EditValue = BECredito.VencimientioGarantia
        txtEntidad.EditValue = BECredito.Entidad
        txtKardex.EditValue = BECredito.Kardex
        txtDocumentoReferencia.EditValue = BECredito.DocumentoReferencia
        txtObservaciones.EditValue = BECredito.Observaciones
        chkAprobado.EditValue = BECredito.FlagAprobado
        ' Overrides the value set a few lines above: a due date equal to Nothing shows the current
        ' date and time instead.
        deVencimientoGarantia.EditValue = IIf(BECredito.VencimientioGarantia = Nothing, Now, BECredito.VencimientioGarantia)

        'OBTENER DATOS DE ZONIFICACION

        BEZonificacion = Clientes_BL.traerZonificacionPorCliente(Me.Idpersona)
        ' The zone, route and module combos are set by code, and the route number goes straight
        ' into the text box.
        cboZona.Codigo = BEZonificacion.Idzona
        cboRuta.Codigo = BEZonificacion.Idruta
        cboModulo.Codigo = BEZonificacion.Idmodulo
        txtNroRecorrido.EditValue = BEZonificacion.Numero_recorrido

    End Sub

    ''' <summary>
    ''' Runs inicio on load, so every control is filled from Idpersona before the user sees the
    ''' form.
    ''' </summary>
    Private Sub ClientesDatosComplementarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
