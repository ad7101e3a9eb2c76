' Edit form for a single development order (Orden de Desarrollo), used both to create a new order
' and to change an existing one, chosen by whether Id_Registro is zero. Load runs Inicio, which
' fills the lookup combos and, for an existing order, copies the stored entity and its photo into
' the controls. Grabar validates the header, copies the controls back into the shared BE and
' Befoto objects and calls either the insert or the update business call, then refreshes Padre and
' closes. imprimir builds a report with nested subreports for a saved order, and a code-change
' handler checks for duplicate codes.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports System.IO

Public Class OrdenDesarrollo_Edit
    ''' <summary>
    ''' Shared between Inicio and Grabar: when editing, fields that Grabar does not overwrite keep
    ''' the values loaded in Inicio.
    ''' </summary>
    Dim BE As New OrdenDesarrollo_BE
    Dim Befoto As New foto_produccion_be
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Photo and audit ids captured in Inicio and sent back unchanged in Grabar. They stay 0 for a
    ''' new order.
    ''' </summary>
    Dim IdFoto, IdAuditoriaFoto As Integer
    Dim cantidad As Integer
    Dim ValidaCodigoOD As String
    Dim TB As New DataTable
    Dim BEusuario As New Usuario_BE
    Dim BE_Empresa As New Empresa_BE
    ''' <summary>
    ''' Set in Inicio so that the first code change after load, such as Inicio assigning the stored
    ''' code, does not raise the duplicate-code alert. txtCodigo_EditValueChanged clears it on that
    ''' first change.
    ''' </summary>
    Dim flag_edit As Boolean = False
    Public Property Idod As Integer
    Public Property Id_Registro As Integer
    Public Property TBOrdenDesarrollo As DataTable

    ''' <summary>
    ''' Must be assigned before saving. Grabar reads Padre.Visible after a successful save, and a
    ''' Nothing parent ends in the Catch handler.
    ''' </summary>
    Public Property Padre As OrdenDesarrollo

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Checks the required fields in a fixed order and stops at the first one that is missing,
    ''' focusing that control. The photo check runs only after the whole header chain passes.
    ''' </summary>
    Function Validar_Cabecera() As Boolean

        If txtCodigo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe colocar el Código.", "", My.Resources.problema)
            txtCodigo.Focus()
            Return False
        ElseIf txtDescripcion.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe colocar la Descripción.", "", My.Resources.problema)
            txtDescripcion.Focus()
            Return False
        ElseIf cbColeccion.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir la Colección.", "", My.Resources.problema)
            cbColeccion.Focus()
            Return False
        ElseIf cbMarca.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir la Marca.", "", My.Resources.problema)
            cbMarca.Focus()
            Return False
        ElseIf cbAuditor.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir el Auditor.", "", My.Resources.problema)
            cbAuditor.Focus()
            Return False
        ElseIf TelviZo.BusinessEntities.General.CredencialSistema <> TelviZo.BusinessEntities.General.eCredencial.rfProduccion Then
            If cbTaller.EditValue = Nothing Then
                AlertControl1.Show(Me, "Proceso denegado", "Falta elegir el Taller.", "", My.Resources.problema)
                cbTaller.Focus()
                Return False
            End If
        End If
        If peFoto.Image Is Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe Seleccionar una Imagen.", "", My.Resources.problema)
            peFoto.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        flag_edit = True
        deFechaCreacion.EditValue = Now
        Try
            'Validamos Acceso del Usuario
            ValidaUsuario()

            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            cbTaller.Properties.DataSource = Taller_BL.Lista_CB()
            cbAuditor.Properties.DataSource = Auditores_BL.Lista_CB()
            cbColeccion.Properties.DataSource = Colecciones_BL.Lista_CB()
            cbPatronista.Properties.DataSource = Patronistas_BL.Lista_CB()

            Me.BEusuario = Usuario_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings("usuario_id"))
            Me.BE_Empresa = Empresa_BL.Obtener(CInt(System.Configuration.ConfigurationManager.AppSettings("idempresa")), False)
            If _Id_Registro = 0 Then

                lbOD.Caption = "Orden de Desarrollo"
                Me.Text = "Orden de Desarrollo"
                ' Shows the next id as the stored maximum plus one, for example 41 becomes 42. It
                ' is only displayed; Grabar sends idod = 0 for a new order.
                txtOD.EditValue = OrdenDesarrollo_BL.Obtener_idod + 1

            Else
                ' The development quantity is used below as the fallback for the units box.
                cantidad = OrdenDesarrollo_BL.Obtener_Cantidad_Desarrollo(Id_Registro)
                txtCodigo.Enabled = True
                deFechaCreacion.Enabled = False

                lbOD.Caption = "Orden de Desarrollo" & " " & "(# " & _Id_Registro & ")"
                Me.Text = "Orden de Desarrollo" & " " & "(# " & _Id_Registro & ")"
                BE = OrdenDesarrollo_BL.Obtener(_Id_Registro)
                txtOD.EditValue = _Id_Registro
                txtCodigo.EditValue = BE.codigo
                txtDescripcion.EditValue = BE.descripcion
                If txtunidades.EditValue = "" Then
                    txtunidades.EditValue = cantidad
                Else
                    txtunidades.EditValue = BE.unidades
                End If

                deFechaCreacion.EditValue = BE.FECHA_CREACION
                cbColeccion.EditValue = BE.IDCOLECCION
                cbMarca.EditValue = BE.CODIGO_MARCA
                cbAuditor.EditValue = BE.IDAUDITOR
                cbTaller.EditValue = BE.IDPERSONA
                IdAuditoria = BE.idauditoria

                txtCodigoTela.EditValue = BE.CODIGO_TELA
                txtAnchoTela.EditValue = BE.ANCHO_TELA
                txtProveedor.EditValue = BE.PROVEEDOR
                txtEmpaque.EditValue = BE.EMPAQUE
                txtProceso.EditValue = BE.PROCESO
                txtComposicion.EditValue = BE.COMPOSICION
                cbPatronista.EditValue = BE.CODIGO_PATRONISTA

                IdFoto = BE.IDFOTO

                ' A zero IdFoto means the order has no stored photo. In that case Befoto stays new
                ' and peFoto stays empty.
                If IdFoto > 0 Then
                    Befoto = Foto_Produccion_BL.Obtener(IdFoto)
                    peFoto.EditValue = Befoto.image
                    IdAuditoriaFoto = Befoto.idauditoria

                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing unless Validar_Cabecera passes. The form closes only when the business call
    ''' returns True; on False it stays open with the entered data so the user can retry.
    ''' </summary>
    Sub Grabar()

        Try
            ' Validamos Primero la Cabecera
            If Not Validar_Cabecera() Then Return
            BE.idod = _Id_Registro
            BE.codigo = txtCodigo.EditValue
            BE.descripcion = txtDescripcion.EditValue
            If txtunidades.EditValue <> Nothing Then
                BE.unidades = txtunidades.EditValue
            Else
                BE.unidades = 0
            End If
            ' Both insert and update always send this state code.
            BE.codigo_estado = "01"
            BE.idauditoria = IdAuditoria
            BE.IDEMPRESA = BE_Empresa.IdEmpresa
            BE.FECHA_CREACION = deFechaCreacion.EditValue
            BE.IDCOLECCION = CInt(cbColeccion.EditValue)
            BE.CODIGO_MARCA = CInt(cbMarca.EditValue)
            BE.IDAUDITOR = CInt(cbAuditor.EditValue)
            ' IIf evaluates both branches. An empty combo becomes 0 here and for the pattern
            ' maker.
            BE.IDPERSONA = IIf(cbTaller.EditValue = Nothing, 0, cbTaller.EditValue)
            Befoto.idfoto = IdFoto
            Befoto.idauditoria = IdAuditoriaFoto
            ' Validar_Cabecera has already required a photo, so the image is re-encoded as JPEG
            ' bytes whatever its original format was.
            Befoto.image = IIf(GetJpegBytesForImage(peFoto.Image) Is Nothing, DBNull.Value, GetJpegBytesForImage(peFoto.Image))
            BE.USUARIO_CREACION = BEusuario.Codigo_Usuario
            BE.CODIGO_TELA = IIf(txtCodigoTela.EditValue = "", "", txtCodigoTela.EditValue)
            BE.PROVEEDOR = IIf(txtProveedor.EditValue = "", "", txtProveedor.EditValue)
            BE.EMPAQUE = IIf(txtEmpaque.EditValue = "", "", txtEmpaque.EditValue)
            BE.PROCESO = IIf(txtProceso.EditValue = "", "", txtProceso.EditValue)
            BE.COMPOSICION = IIf(txtComposicion.EditValue = "", "", txtComposicion.EditValue)
            BE.CODIGO_PATRONISTA = IIf(cbPatronista.EditValue = Nothing, 0, cbPatronista.EditValue)
            If txtAnchoTela.EditValue <> Nothing Then
                BE.ANCHO_TELA = txtAnchoTela.EditValue
            Else
                BE.ANCHO_TELA = 0
            End If
            ' Id_Registro decides the operation: 0 calls Nuevo, any other value calls Actualiza
            ' with the same BE and Befoto.
            If Id_Registro = 0 Then
                If OrdenDesarrollo_BL.Nuevo(BE, Befoto) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Orden de Desarrollo: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    ' The parent list is refreshed only while it is shown, and this happens before
                    ' this form closes.
                    If Padre.Visible Then
                        Padre.Actualizar()
                    End If
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo la Orden de Desarrollo", "error", My.Resources.problema)
                End If
            Else
                If OrdenDesarrollo_BL.Actualiza(BE, Befoto) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Orden de Desarrollo: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    If Padre.Visible Then
                        Padre.Actualizar()
                    End If
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo la Orden de Desarrollo", "error", My.Resources.problema)
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the image into a memory stream as JPEG and returns the bytes. The stream is disposed
    ''' when the Using block exits. A Nothing image raises on Save.
    ''' </summary>
    Public Function GetJpegBytesForImage(ByVal theImage As System.Drawing.Image) As Byte()
        Using s As New MemoryStream()

            theImage.Save(s, System.Drawing.Imaging.ImageFormat.Jpeg)

            Return s.ToArray()

        End Using
    End Function

    ''' <summary>
    ''' For a new order, any change to the creation date resets it to today's date at midnight, so
    ''' the user cannot pick another day. Existing orders have this control disabled in Inicio.
    ''' </summary>
    Private Sub deFechaCreacion_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaCreacion.EditValueChanged
        If _Id_Registro = 0 And deFechaCreacion.EditValue <> deFechaCreacion.OldEditValue Then
            deFechaCreacion.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        End If

    End Sub

    Private Sub peFoto_DoubleClick(sender As Object, e As EventArgs) Handles peFoto.DoubleClick
        peFoto.LoadImage()
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        imprimir()
    End Sub
    Sub imprimir()
        Try
            ' Printing only works for a saved order. With Id_Registro 0 nothing happens.
            If _Id_Registro > 0 Then
                Dim dt As New DataSet
                Dim dt2 As New DataSet
                Dim dt3 As New DataSet
                dt = RPT_Produccion_BL.Listar_Orden_Desarrollo_1(_Id_Registro)
                dt2 = RPT_Produccion_BL.Listar_Orden_Desarrollo_2(_Id_Registro)
                dt3 = RPT_Produccion_BL.Listar_Orden_Desarrollo_3(_Id_Registro)

                Dim rpt As New Reportes.Win.Rpt_Orden_Desarrollo
                Dim rpt2 As New Reportes.Win.Rpt_Orden_Desarrollo_Receta
                Dim rpt3 As New Reportes.Win.Rpt_Orden_Desarrollo_TallasyColores
                rpt.DataSource = dt
                rpt2.DataSource = dt2
                rpt3.DataSource = dt3

                ' The recipe subreport is shown only when the first table of the second dataset
                ' has rows. The sizes-and-colours report is attached inside the recipe subreport,
                ' so it appears only in that case as well.
                If dt2.Tables(0).Rows.Count > 0 Then
                    rpt.XrSubreport1.Visible = True
                    rpt.XrSubreport1.ReportSource = rpt2
                    rpt2.XrSubreport1.ReportSource = rpt3
                Else
                    rpt.XrSubreport1.Visible = False
                End If

                rpt.ShowPreview()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnRecalcular_Click(sender As Object, e As EventArgs)
        Dim objfrm As New tallasycolores
        objfrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Double-clicking the picture does the same thing: opens the editor's image load dialog.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnAgregarFoto.Click
        peFoto.LoadImage()
    End Sub

    Private Sub btnEliminarFoto_Click(sender As Object, e As EventArgs) Handles btnEliminarFoto.Click

    End Sub
    ''' <summary>
    ''' A non-empty result from the business call means the typed code is already used by an order.
    ''' </summary>
    Sub Validar_Codigo()
        ValidaCodigoOD = OrdenDesarrollo_BL.Validar_Codigo_Idod(txtCodigo.EditValue)
    End Sub

    ''' <summary>
    ''' Runs the duplicate query on every change to the code, including each keystroke. The alert
    ''' only warns and refocuses; Grabar does not check the result again, so a duplicate code can
    ''' still be saved.
    ''' </summary>
    Private Sub txtCodigo_EditValueChanged(sender As Object, e As EventArgs) Handles txtCodigo.EditValueChanged
        Validar_Codigo()
        ' Example: when editing an order with code X, Inicio assigns X, the query finds X, but
        ' flag_edit is True, so no alert is shown and the flag resets. Typing X again later would
        ' then raise the alert.
        If ValidaCodigoOD <> Nothing And Not flag_edit Then
            AlertControl1.Show(Me, "Error", "Este Código ya Existe, Por favor ingrese otro", "error", My.Resources.problema)
            txtCodigo.Focus()
        Else
            flag_edit = False
        End If

    End Sub


End Class
