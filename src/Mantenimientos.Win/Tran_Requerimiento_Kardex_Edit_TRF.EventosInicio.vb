' Runs the edit form for a kardex requirement. On load it checks the user's access and fills the
' lookups. It then either prepares a blank requirement or reads an existing one by Id_Registro,
' and binds the detail rows to GridView2. Id_Registro and Flag_Recepcion must be set before the
' form loads, because Inicio and Valida_Usuario branch on them to choose new versus existing and
' request versus reception mode. The stored approval, rejection, reception and state values decide
' the window title and which action buttons appear or are enabled. Toolbar and button handlers
' pass control to routines such as Grabar, Recepcionar, Rechazar, Extornar and ReEnviar.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.LookAndFeel
Imports BL = TelviZo.BusinessLogic

Partial Public Class Tran_Requerimiento_Kardex_Edit_TRF
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property IdModulo As Integer

    ''' <summary>
    ''' Zero means a new requirement; any other value makes Inicio load that record's data and
    ''' details and lock the document and series pickers.
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' When True, the form works in reception mode: Grabar is hidden, and access is checked against
    ''' the reception program instead of the requirement program.
    ''' </summary>
    Public Property Flag_Recepcion As Boolean
        Get
            Return _Flag_Recepcion
        End Get
        Set(ByVal value As Boolean)
            _Flag_Recepcion = value

        End Set
    End Property

    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' The series list is reloaded only for a new requirement with a document chosen. For an
    ''' existing record, Inicio fills the series list itself.
    ''' </summary>
    Private Sub busDocumento_Actualizado(Valor As String) Handles busDocumento.Actualizado
        If busDocumento.Codigo <> "" And _Id_Registro = 0 Then
            Serie_Documento()
        End If
    End Sub
    Private Sub busTrabajador_Actualizado(Valor As String) Handles busTrabajador.Actualizado

    End Sub
    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        ' A product can be added only once Validar_Cabecera accepts the header.
        If Validar_Cabecera() Then
            Producto()
        End If

    End Sub
    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnRecepcionar.Click
        Recepcionar()
    End Sub
    Private Sub btnRechazar_Click(sender As Object, e As EventArgs) Handles btnRechazar.Click
        Rechazar()
    End Sub
    Private Sub btnExtornar_Click(sender As Object, e As EventArgs) Handles btnExtornar.Click
        Extornar()
    End Sub
    Private Sub btnReEnviar_Click(sender As Object, e As EventArgs) Handles btnReEnviar.Click
        ReEnviar()
    End Sub
    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub
    ''' <summary>
    ''' Sets Editar before calling ShowEditor, so that GridView2_ShowingEditor lets this one edit
    ''' through.
    ''' </summary>
    Private Sub menuModificar1_Click(sender As Object, e As EventArgs) Handles menuModificar1.Click
        Editar = True
        GridView2.ShowEditor()
    End Sub
    ''' <summary>
    ''' Cancels every editor request unless the context menu has set Editar, so cells are not edited
    ''' by simply clicking them.
    ''' </summary>
    Private Sub GridView2_ShowingEditor(sender As Object, e As ComponentModel.CancelEventArgs)
        If Editar = False Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Moving to another row clears Editar, so each edit needs a new menu click.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Editar = False
    End Sub
    Private Sub menuEliminar1_Click(sender As Object, e As EventArgs) Handles menuEliminar1.Click
        Eliminar()
    End Sub

    ''' <summary>
    ''' Sets the visibility of Grabar, Exportar and Imprimir. Each access check gives 0 when granted
    ''' and 1 otherwise, so an item shows only when UsuarioBL.EsAccesible allows that access type.
    ''' </summary>
    Sub Valida_Usuario()
        Try
            If Flag_Recepcion Then
                btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnExportar.Visibility = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex_Recepcion, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), 0, 1)
                btnImprimir.Visibility = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex_Recepcion, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Imprimir), 0, 1)
            Else
                ' A new record needs Insertar rights to save, and an existing one needs Modificar
                ' rights.
                If _Id_Registro = 0 Then
                    btnGrabar.Visibility = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Insertar), 0, 1)
                Else
                    btnGrabar.Visibility = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Modificar), 0, 1)
                End If
                btnExportar.Visibility = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), 0, 1)
                btnImprimir.Visibility = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Imprimir), 0, 1)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the series of the selected document for the branch in the idsucursal app setting. Only
    ''' a new requirement gets its first series preselected, so an existing record keeps its saved
    ''' series.
    ''' </summary>
    Sub Serie_Documento()
        Try
            cbSerie.Properties.DataSource = BL.Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" + Configuration.ConfigurationManager.AppSettings("idsucursal") + "'", 0)
            If _Id_Registro = 0 Then
                cbSerie.ItemIndex = 0
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub Inicio()
        Try
            ' Access checks run first, so the button states set here can be changed by the status
            ' rules further down.
            Valida_Usuario()

            cboTipoTransferencia.Properties.DataSource = BL.Reposiciones_BL.Lista_CB_Tipo_Transferencias()
            cboTipoTransferencia.ForeColor = Color.Black

            cboTRF.Properties.DataSource = BLInterface.traerInterfaces2()
            cboTRF.ForeColor = Color.Black

            ' Limits the document search to documents whose flag_requerimiento is 'S'; a null flag
            ' counts as 'N'.
            busDocumento.Filtro = "ISNULL(flag_requerimiento,'N')='S'"

            TB_Partida = BL.Partida_BL.Lista_CB("E")
            cbPartida.DataSource = TB_Partida
            cboLocalOrigen.Filtro = "flag_cd='S' "
            rbVenta.Checked = False

            ' The partida column shows only when the flag_utilizar_partida app setting is exactly
            ' "S".
            If Configuration.ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                colPartida.Visible = True
            Else
                colPartida.Visible = False
            End If

            If _Id_Registro = 0 Then
                btnImprimir.Enabled = False
                deFecha.EditValue = Now
                ' The delivery date is set from a system parameter. If the parameter holds "3",
                ' the delivery date is three days after now; if it returns Nothing, delivery
                ' defaults to now.
                Dim fechaVencimiento As Object = BL.Varios_BL.sysParametroNet("REQUERIMIENTO TELAS - FECHA VENCIMIENTO")
                If fechaVencimiento = Nothing Then
                    deFechaEntrega.EditValue = Now
                Else
                    deFechaEntrega.EditValue = Now.AddDays(CDbl(fechaVencimiento))
                End If

                Text = "Requerimiento"
                cboTipoTransferencia.EditValue = 3
                cboTRF.EditValue = 2
                ' Asking for the details of record 0 gives the grid its columns for a new
                ' requirement.
                TB = BL.Requerimiento_Kardex_BL.Listar_Todos_Detalles(0)
                colCantAtendida.Visible = False
                cboLocalOrigen.Codigo = CStr(31)
                cboLocalDestino.Codigo = CStr(93)
            Else
                btnImprimir.Enabled = True
                busDocumento.Enabled = False
                cbSerie.Enabled = False
                ' From here on, each control is filled from the stored header of the requirement
                ' being edited.
                BE = BL.Requerimiento_Kardex_BL.Obtener_Cabecera(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                Numero_Documento = BE.Numero_Documento
                busAreaTrabajo.Codigo = BE.Area_Trabajo
                busTrabajador.Codigo = CStr(BE.IdPersona)
                cboClientes.Codigo = CStr(BE.IdPersona_cliente)
                cboLocalDestino.Codigo = CStr(BE.Idlocal_destino)
                cboLocalOrigen.Codigo = CStr(BE.Idlocal_origen)
                busAlmacenOrigen.Codigo = CStr(BE.IdAlmacen_origen)
                cboTRF.EditValue = BE.Idinterface
                cboTipoTransferencia.EditValue = BE.Idtipo_reposicion
                deFecha.EditValue = BE.Fecha_Requerimiento
                deFechaEntrega.EditValue = BE.Fecha_Entrega
                txtComentario.EditValue = BE.Obs
                busDocumento.Codigo = BE.Codigo_Documento
                cbSerie.Properties.DataSource = BL.Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" + Configuration.ConfigurationManager.AppSettings("idsucursal") + "'", 0)
                cbSerie.EditValue = BE.Numero_Serie
                ' A transfer type of 17 selects the transfer option; any other value selects the
                ' sale option.
                If BE.IdTipo_Transferencia = 17 Then
                    rbTansf.Checked = True
                    rbVenta.Checked = False
                Else
                    rbVenta.Checked = True
                    rbTansf.Checked = False
                End If
                ' The number is padded for the title: series 1 and document 245 give
                ' "Requerimiento N° 001-0000245". Each status below adds its own suffix, so one
                ' record can show several, such as " - Aprobado - Recepcionado".
                Text = "Requerimiento N° " + BE.Numero_Serie.ToString("000") + "-" + BE.Numero_Documento.ToString("0000000")

                If BE.Codigo_Estado = "05" Then
                    Text += " - Anulado"
                End If
                If BE.Flag_Aprobado = "S" Then
                    Text += " - Aprobado"
                End If
                If BE.Flag_Recepcionado = "S" Then
                    Text += " - Recepcionado"
                End If
                If BE.Flag_Rechazado = "S" Then
                    Text += " - Rechazado"
                End If
                If BE.Codigo_Estado = "06" Then
                    Text += " - En Proceso"
                End If
                If BE.Codigo_Estado = "10" Then
                    Text += " - Atendida"
                End If

                TB = BL.Requerimiento_Kardex_BL.Listar_Todos_Detalles(_Id_Registro)

                'Botones de acciones para REQ aprobado

                If _Flag_Recepcion = False And BE.Flag_Aprobado = "S" And BE.Flag_Rechazado = "S" And BE.Flag_Recepcionado <> "S" And BE.Codigo_Estado <> "05" Then
                    btnReEnviar.Visible = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.ReEnviar), True, False)
                    btnGrabar.Enabled = True
                    btnAgregar.Enabled = True
                ElseIf BE.Codigo_Estado = "05" Or BE.Flag_Aprobado = "S" Or BE.Flag_Recepcionado = "S" Or BE.Flag_Rechazado = "S" Then
                    btnGrabar.Enabled = False
                    btnAgregar.Enabled = False
                End If
                ' This check comes after the block above. In reception mode it turns Agregar back
                ' on for an approved request that is not yet received, rejected or annulled.
                ' Recepcionar and Rechazar each depend on their own access right.
                If _Flag_Recepcion = True And BE.Flag_Aprobado = "S" And BE.Flag_Recepcionado <> "S" And BE.Flag_Rechazado <> "S" And BE.Codigo_Estado <> "05" Then
                    btnAgregar.Enabled = True
                    btnRecepcionar.Visible = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex_Recepcion, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Procesar), True, False)
                    btnRechazar.Visible = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex_Recepcion, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Rechazar), True, False)
                ElseIf _Flag_Recepcion = True And BE.Flag_Aprobado = "S" And BE.Flag_Recepcionado = "S" And BE.Flag_Rechazado <> "S" And BE.Codigo_Estado <> "05" Then
                    Dim cantidad_atendida As Decimal = 0
                    For Each row As DataRow In TB.Rows
                        cantidad_atendida += row("cantidad_atendida")
                    Next
                    If cantidad_atendida = 0 Then 'Si aun no se han atendido productos
                        btnExtornar.Visible = IIf(BL.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencias_Requerimientos_Kardex_Recepcion, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Extornar), True, False)
                    End If
                End If

                busAlmacenDestino.Codigo = CStr(BE.IdAlmacen_destino)

            End If

            ' Both branches bind the grid here, after the detail rows are loaded, and then
            ' personaliza adjusts the columns for the system credential.
            GridControl1.DataSource = TB
            busDocumento.Focus()
            personaliza()
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Changes the grid by system credential. Textil loads the machinery lookup and shows its
    ''' column. Zenralia and Elsazo make the grid read-only when flag_salidaSinStock is "N".
    ''' </summary>
    Sub personaliza()
        Select Case TelviZo.BusinessEntities.General.CredencialSistema
            Case TelviZo.BusinessEntities.General.eCredencial.Textil
                cboMaquinaria.DataSource = BL.ConsumoMaquinaria_BL.cbMaquinarias()
                colMaquinaria.Visible = True
            Case TelviZo.BusinessEntities.General.eCredencial.Zenralia, TelviZo.BusinessEntities.General.eCredencial.Elsazo
                If Configuration.ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                    GridView2.OptionsBehavior.ReadOnly = True
                End If

                ' Only saved requirements show the attended quantity and TRF number columns. They
                ' are placed at positions 8 and 9, which overrides the hiding that Inicio does for
                ' new records.
                If Id_Registro > 0 Then
                    colCantAtendida.Visible = True
                    colCantAtendida.VisibleIndex = 8
                    colNroTRF.Visible = True
                    colNroTRF.VisibleIndex = 9
                End If

        End Select
    End Sub
End Class
