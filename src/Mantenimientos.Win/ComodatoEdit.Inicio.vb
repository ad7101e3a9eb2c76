' Prepares the comodato edit form either for a new record or for an existing one, depending on
' whether Idcomodato is zero. The public integer properties should be set before inicio is called:
' Idcomodato chooses the mode, while Idcliente, Idvendedor and IdOrdenDistribucion only preload
' the lookups of a new record. In edit mode inicio reads the header and detail rows through
' Comodato_BL, fills the controls, and loads the series for the header's document code and the
' configured branch. For system-credential users it also splits each detail quantity into boxes
' and bottles before binding TB to the grid, and personaliza_grilla shows those columns instead of
' quantity.
Imports System.Configuration
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic

Partial Public Class ComodatoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Idtransaccion() As Integer
        Get
            Return _idtransaccion
        End Get
        Set(value As Integer)
            _idtransaccion = value
        End Set
    End Property

    Public Property Idcliente() As Integer
        Get
            Return _idcliente
        End Get
        Set(value As Integer)
            _idcliente = value
        End Set
    End Property

    Public Property IdOrdenDistribucion() As Integer
        Get
            Return _idOrdenDistribucion
        End Get
        Set(value As Integer)
            _idOrdenDistribucion = value
        End Set
    End Property

    Public Property Idvendedor() As Integer
        Get
            Return _idvendedor
        End Get
        Set(value As Integer)
            _idvendedor = value
        End Set
    End Property

    Public Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(value As Integer)
            _idauditoria = value
        End Set
    End Property

    ''' <summary>
    ''' An Integer compared with Nothing is compared with 0, so a value of 0 here makes inicio open
    ''' the form as a new comodato.
    ''' </summary>
    Public Property Idcomodato() As Integer
        Get
            Return _idcomodato
        End Get
        Set(value As Integer)
            _idcomodato = value
        End Set
    End Property

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        producto()
    End Sub

    Public Sub inicio()
        Try
            TB_UM = Unidad_Medida_BL.ListaCB()
            cbUM.DataSource = TB_UM
            ' Zero, the default of an unset Idcomodato, selects new mode; any other value loads
            ' that record.
            If Idcomodato = Nothing Then
                Me.Text = "Nuevo Comodato"
                deFechaInicio.EditValue = Now
                ' Id 0 is passed so the grid is bound to the detail table shape before any rows
                ' exist.
                TB = Comodato_BL.listaDetallesPorID(0)
                GridControl1.DataSource = TB
                personaliza_grilla()
                ' A new record starts without an audit id, whereas edit mode copies it from the
                ' header further down.
                Idauditoria = Nothing
                busDocumento.Filtro = " codigo_documento in ('033','034') "

                ' Each preset only applies when the caller set it to a nonzero value; otherwise
                ' the lookup is left empty.
                If IdOrdenDistribucion <> Nothing Then
                    cboOrdenDistribucion.Codigo = IdOrdenDistribucion
                End If

                If Idvendedor <> Nothing Then
                    cboVendedor.Codigo = Idvendedor
                End If

                If Idcliente <> Nothing Then
                    cboClientes.Codigo = Idcliente
                End If

            Else
                busDocumento.Filtro = " codigo_documento in ('033','034') "
                be = Comodato_BL.traerCabeceraPorID(Idcomodato)
                TB = Comodato_BL.listaDetallesPorID(Idcomodato)
                ' Serie and number are zero-padded, so serie 1 and number 25 give the title
                ' "Comodato N° 001-000025".
                Me.Text = "Comodato N° " + be.Serie.ToString("000") + "-" + be.Numero_documento.ToString("000000")
                cboClientes.Codigo = be.Idpersona
                cboVendedor.Codigo = be.Idvendedor
                txtReferencia.EditValue = be.Referencia
                txtGlosa.EditValue = be.Observacion
                deFechaInicio.EditValue = be.Fecha_emision
                txtNumero_documento.EditValue = be.Numero_documento
                busDocumento.Codigo = be.Codigo_documento
                ' The series list is limited to the header's document code and to the branch read
                ' from the idsucursal app setting.
                TBSeries = Documento_Serie_BL.Lista_CB(be.Codigo_documento, "a.idsucursal='" + ConfigurationManager.AppSettings("idsucursal") + "'", 0)
                cboSeries.Properties.DataSource = TBSeries
                cboSeries.EditValue = Convert.ToInt16(be.Serie)
                Idauditoria = be.Idauditoria
                If be.IdOrdenDistribucion <> Nothing Then
                    cboOrdenDistribucion.Codigo = be.IdOrdenDistribucion
                    ' When the record has a distribution order, the seller is overwritten with
                    ' idvendedor from the first row of that order lookup's table, replacing the
                    ' header's seller set above.
                    cboVendedor.Codigo = cboOrdenDistribucion.Tabla.Rows(0)("idvendedor")
                End If
                ' The box and bottle split is only computed for users whose grid shows those
                ' columns.
                If CredencialSistema = eCredencial.Sistemas Then
                    personaliza_grilla()
                    For Each fila As DataRow In TB.Rows
                        Dim cantidad_cajas As Decimal = 0
                        Dim cantidad_botellas As Decimal = 0
                        ' Rows in unit "04" are shown entirely as boxes with zero bottles and need
                        ' no presentation lookup.
                        If fila("codigo_unimed") <> "04" Then
                            TBPresentaciones = Unidad_Medida_BL.ListaDetalles(fila("codigo_unimed"))

                            ' With no presentations the row's cajas and botellas values are left
                            ' as loaded.
                            If TBPresentaciones.Rows.Count > 0 Then
                                For Each filaP As DataRow In TBPresentaciones.Rows
                                    ' Boxes and bottles both come from the first non-default
                                    ' presentation. For
                                    ' example, a quantity of 30 with factor 12 gives 2.5 boxes and
                                    ' 6 bottles.
                                    If filaP("flag_predeterminado") <> "S" Then
                                        cantidad_cajas = cantidad_cajas + (fila("cantidad") / filaP("factor_alm_multiplica_por"))
                                        cantidad_botellas = (fila("cantidad") Mod filaP("factor_alm_multiplica_por"))
                                        Exit For
                                    End If
                                Next
                                ' Fix truncates toward zero, so 2.5 becomes 2 boxes.
                                fila("cajas") = Fix(cantidad_cajas)
                                fila("botellas") = cantidad_botellas
                            End If
                        Else
                            fila("cajas") = fila("cantidad")
                            fila("botellas") = 0
                        End If
                    Next
                End If
                GridControl1.DataSource = TB

            End If
            ' This runs in both modes, after the grid has its data source.
            GridView2.BestFitColumns()
        Catch ex As Exception
            ' Any failure while loading is reported in an alert with the exception message, and
            ' the form keeps whatever was filled before the error.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' This swaps the quantity column for the cajas and botellas columns of TB, for system-level
    ''' users only.
    ''' </summary>
    Public Sub personaliza_grilla()
        ' The credential check sits inside this method, so new mode calls it unconditionally and
        ' other users keep the plain quantity column.
        If CredencialSistema = eCredencial.Sistemas Then
            ColCantidad.Visible = False
            ColCajas.Visible = True
            ColBotellas.Visible = True
        End If
    End Sub


End Class
