' Prepares the comodato edit form: inicio either sets up a blank record or fills the controls from
' a stored header (be) and its detail table (TB), and personaliza_grilla shows box and bottle
' columns in place of the quantity under one credential. Idcomodato chooses the path, with 0
' meaning a new record. Idcliente, Idvendedor and IdOrdenDistribucion only preset combos on a new
' record, and only when they are nonzero. For a stored record under the Sem2puntoO credential,
' each detail row's cantidad is split into cajas and botellas before TB is bound to GridControl1.
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General

Partial Public Class ControlActivosEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "declaracion de variable"

    Dim Codigo_producto, codigo_principio_activo, codigo_presentacion, codigo_concentracion, _
    nombre_producto, codigo_unimed, nombre_unimed, cantidad, flag_precios, NCodigo_documento, codigo_presentacion_material_empaque, _
    MCodigo_documento As String

    Dim actualizagrilla As Boolean
    Dim Validar_Repetido, Validar_Repetido1, Validar_Repetido2 As String
    Public Property Idtransaccion() As Integer
        Get
            Return _idtransaccion
        End Get
        Set(ByVal value As Integer)
            _idtransaccion = value
        End Set
    End Property
    ''' <summary>
    ''' Preset for cboClientes on a new record; a stored record takes the client from its header
    ''' instead.
    ''' </summary>
    Public Property Idcliente() As Integer
        Get
            Return _idcliente
        End Get
        Set(ByVal value As Integer)
            _idcliente = value
        End Set
    End Property
    ''' <summary>
    ''' Preset for cboOrdenDistribucion on a new record; left unused when it is 0.
    ''' </summary>
    Public Property IdOrdenDistribucion As Integer
        Get
            Return _idOrdenDistribucion
        End Get
        Set(value As Integer)
            _idOrdenDistribucion = value
        End Set
    End Property
    ''' <summary>
    ''' Preset for cboVendedor on a new record; left unused when it is 0.
    ''' </summary>
    Public Property Idvendedor() As Integer
        Get
            Return _idvendedor
        End Get
        Set(ByVal value As Integer)
            _idvendedor = value
        End Set
    End Property

    ''' <summary>
    ''' inicio sets this to 0 for a new record and to the header's value for a stored one.
    ''' </summary>
    Public Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property

    ''' <summary>
    ''' For an Integer, Nothing equals 0, so 0 makes inicio open a blank record; any other value is
    ''' the id whose header and details are loaded.
    ''' </summary>
    Public Property Idcomodato As Integer
        Get
            Return _idcomodato
        End Get
        Set(ByVal value As Integer)
            _idcomodato = value
        End Set
    End Property


#End Region

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        producto()
    End Sub

    Public Sub inicio()
        Try
            ' The unit list is loaded before branching, so cbUM is filled on both paths.
            TB_UM = Unidad_Medida_BL.ListaCB
            cbUM.DataSource = TB_UM
            If Idcomodato = Nothing Then
                'NUEVO REGISTRO 
                Me.Text = "Nuevo Comodato"
                deFechaInicio.EditValue = Now
                TB = Comodato_BL.listaDetallesPorID(0)
                GridControl1.DataSource = TB
                personaliza_grilla()
                Idauditoria = 0
                Me.busDocumento.Filtro = " codigo_documento in ('033','034') "
                If Not IdOrdenDistribucion = 0 Then
                    Me.cboOrdenDistribucion.Codigo = IdOrdenDistribucion
                End If
                If Not Idvendedor = 0 Then
                    Me.cboVendedor.Codigo = Idvendedor
                End If
                If Not Idcliente = 0 Then
                    Me.cboClientes.Codigo = Idcliente
                End If
            Else
                'MUESTRA EL REGISTRO 
                Me.busDocumento.Filtro = " codigo_documento in ('033','034') "
                be = Comodato_BL.traerCabeceraPorID(Idcomodato)
                TB = Comodato_BL.listaDetallesPorID(Idcomodato)

                Me.Text = "Comodato N° " & be.Serie.ToString("000") & "-" & be.Numero_documento.ToString("000000")
                Me.cboClientes.Codigo = be.Idpersona
                Me.cboVendedor.Codigo = be.Idvendedor
                Me.txtReferencia.EditValue = be.Referencia
                Me.txtGlosa.EditValue = be.Observacion
                Me.deFechaInicio.EditValue = be.Fecha_emision
                Me.txtNumero_documento.EditValue = be.Numero_documento
                Me.busDocumento.Codigo = be.Codigo_documento

                ' The branch id from the app settings has its single quotes doubled so it stays
                ' inside the quoted filter. The series list is bound before the next line sets the
                ' series value, so the lookup has rows to match it against.
                TBSeries = Documento_Serie_BL.Lista_CB(be.Codigo_documento, "a.idsucursal='" & Replace(Configuration.ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)
                cboSeries.Properties.DataSource = TBSeries
                Me.cboSeries.EditValue = Convert.ToInt16(be.Serie)

                Me.Idauditoria = be.Idauditoria
                If Not be.IdOrdenDistribucion = Nothing Then
                    Me.cboOrdenDistribucion.Codigo = be.IdOrdenDistribucion
                    ' This overrides the vendor set from the header, so the order's vendor wins.
                    ' It reads row 0 of the combo's table, so it expects that table to hold at
                    ' least one row once Codigo is set.
                    Me.cboVendedor.Codigo = cboOrdenDistribucion.Tabla.Rows(0)("idvendedor")
                End If

                If CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.Sem2puntoO Then
                    personaliza_grilla()
                    For Each row As DataRow In TB.Rows
                        Dim Icajas, IBotellas As Decimal
                        Icajas = Nothing : IBotellas = Nothing

                        ' Unit code 04 needs no split: the whole quantity goes to cajas and
                        ' botellas is 0.
                        If Not row("codigo_unimed") = "04" Then
                            TBPresentaciones = Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))
                            If TBPresentaciones.Rows.Count > 0 Then
                                For Each rowU As DataRow In TBPresentaciones.Rows
                                    ' The default presentation is skipped. Icajas and IBotellas
                                    ' both keep the values of the last other presentation.
                                    If Not rowU("flag_predeterminado") = "S" Then
                                        Icajas = (row("cantidad") / rowU("factor_alm_multiplica_por"))
                                        IBotellas = row("cantidad") Mod rowU("factor_alm_multiplica_por")
                                    End If
                                Next
                                ' Example: cantidad 30 with factor 12 gives Icajas 2.5, so cajas
                                ' is 2, and botellas is 30 Mod 12 = 6. If every presentation is
                                ' the default one, both stay 0.
                                row("cajas") = Fix(Icajas)
                                row("botellas") = IBotellas
                            End If
                        Else
                            row("cajas") = row("cantidad")
                            row("botellas") = 0
                        End If
                    Next
                End If


                ' The grid is bound only after the loop, so it shows the computed cajas and
                ' botellas.
                Me.GridControl1.DataSource = TB

            End If

            ' Runs on both paths, after the data source is set.
            Me.GridView2.BestFitColumns()
        Catch ex As Exception
            ' Any failure while loading, including on the new-record path, ends in this alert, and
            ' the controls keep whatever was already filled.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the cajas and botellas columns of TB in place of the quantity, only under this
    ''' credential.
    ''' </summary>
    Sub personaliza_grilla()
        ' When the credential differs, the columns keep the visibility they already had.
        If CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.Sem2puntoO Then
            ColCantidad.Visible = False
            ColCajas.Visible = True
            ColBotellas.Visible = True
        End If


    End Sub

End Class
