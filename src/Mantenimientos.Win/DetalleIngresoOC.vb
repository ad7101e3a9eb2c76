''' <summary>
''' Dialog that gathers the supplier document reference, note, entry date and movement type for a
''' stock entry from a purchase order. The caller sets Idalmacen, Glosa and idmodulo before showing
''' it, and the Load handler copies them into the controls. Accept checks write privilege for the
''' warehouse and movement, then validates the fields if the reference flag is "S". It then copies
''' the control values back into the properties and sets Tag to "1". Exit leaves Tag empty, so the
''' caller can tell a confirmed entry from a cancelled one.
''' </summary>
Public Class DetalleIngresoOC
    Public Property idmovimiento As Int32
    Public Property idmodulo As Int32
    Private _idalmacen As Integer
    Private _glosa As String

    Dim _codigo_documento As String
    Dim _serie_documento As String
    Dim _numero_documento As Integer
    Dim _fecha_ingreso As Date

    Public Property Fecha_ingreso() As Date
        Get
            Return _fecha_ingreso
        End Get
        Set(ByVal value As Date)
            _fecha_ingreso = value
        End Set
    End Property

    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property

    Public Property Serie_documento() As String
        Get
            Return _serie_documento
        End Get
        Set(ByVal value As String)
            _serie_documento = value
        End Set
    End Property

    Public Property Numero_documento() As Integer
        Get
            Return _numero_documento
        End Get
        Set(ByVal value As Integer)
            _numero_documento = value
        End Set
    End Property

    Public Property Glosa() As String
        Get
            Return _glosa
        End Get
        Set(ByVal value As String)
            _glosa = value
        End Set
    End Property

    Public Property Idalmacen As Integer
        Get
            Return _idalmacen
        End Get
        Set(ByVal value As Integer)
            _idalmacen = value
        End Set
    End Property

    Private Sub DetalleIngresoOC_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Sub inicio()
        ' Must run after the caller has set Idalmacen and Glosa, because it reads them on Load.
        cboAlmacenes.Codigo = Idalmacen
        Me.txtGlosa.EditValue = Glosa
        ' The entry date defaults to the current moment. The user can only change it when the
        ' flag_editar_fecha_entrada_oc setting is exactly "S".
        deFechaIngreso.EditValue = Now

        If System.Configuration.ConfigurationManager.AppSettings("flag_editar_fecha_entrada_oc") = "S" Then
            deFechaIngreso.Enabled = True
        Else
            deFechaIngreso.Enabled = False

        End If

        ' In the external inventory module the document type is fixed to "005" and locked, so only
        ' the series and number are typed.
        If idmodulo = TelviZo.BusinessEntities.General.eModulo.Inventarios_Externo Then
            busDocumentoFactura.Codigo = "005"
            busDocumentoFactura.Enabled = False
        End If
    End Sub

    Private Sub btnAceptar_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick

        If Not ValidaPrivilegios() Then
            Exit Sub
        End If

        ' Field validation runs only when this setting is "S". Otherwise empty or zero references
        ' are accepted as they are.
        If System.Configuration.ConfigurationManager.AppSettings("flag_doc_referencia_entrada_oc") = "S" Then
            If validar() = True Then
                Exit Sub
            End If
        End If


        Codigo_documento = busDocumentoFactura.Codigo
        Serie_documento = txtSerieDocumentoFactura.EditValue
        ' Val reads the leading digits, so "12a" gives 12 and text with no leading digits gives 0.
        Numero_documento = Val(txtNumeroDocumentoFactura.EditValue)
        Glosa = txtGlosa.EditValue
        Fecha_ingreso = deFechaIngreso.EditValue

        idmovimiento = busMovimientosCompra.Codigo

        ' Tag "1" is the only signal of confirmation. The properties above are filled only on this
        ' path.
        Me.Tag = "1"
        Me.Close()

    End Sub

    Public Function ValidaPrivilegios() As Boolean
        ' Access is denied only when the warehouse privilege check for write ("W") fails and the
        ' usuario_id setting is not "Q".
        If Not TelviZo.BusinessLogic.Almacen_Privilegio_BL.ValidarPrivilegios(Idalmacen, busMovimientosCompra.Codigo, "W") And Not System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
            AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = ""
        Me.Close()

    End Sub


    ''' <summary>
    ''' Returns True when any check fails, so True means stop. Every failing field shows its own
    ''' alert rather than stopping at the first one.
    ''' </summary>
    Function validar() As Boolean
        Dim rpta As Boolean = False
        If busDocumentoFactura.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Tipo de Documento.", "", My.Resources.problema)
            rpta = True
        End If
        ' A series of "000" is treated as not entered.
        If txtSerieDocumentoFactura.EditValue = "000" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Serie.", "", My.Resources.problema)
            rpta = True
        End If


        If Val(Me.txtNumeroDocumentoFactura.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Numero de Documento", "", My.Resources.problema)
            rpta = True
        End If
        If busMovimientosCompra.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Movimiento.", "", My.Resources.problema)
            rpta = True
        End If

        Return rpta
    End Function

End Class
