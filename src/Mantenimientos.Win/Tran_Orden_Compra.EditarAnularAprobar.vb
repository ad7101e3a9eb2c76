' Lists purchase orders in a grid and acts on the focused row. It edits, voids, audits, sends for
' approval or budget approval, and returns an order to an earlier state. Every action reads the
' focused row of BandedGridView1 by column name. Most actions check the order id, state and flags,
' confirm through a modal dialog, call Compra_Orden_BL, and then reload the grid through
' Actualizar. Opened order windows are tagged "OC_" plus the order id, so Editar can find them and
' ValidaAprobacion can close them. ValidaAprobacion stores an approval group in
' BEAprobacionCuentaContable before ppto reads it.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports Utilitarios
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils


Partial Public Class Tran_Orden_Compra
    Inherits DevExpress.XtraEditors.XtraForm

    Private TB As New DataTable
    Private TBDet As New DataTable
    Private TBGastos As New DataTable
    Private TBCompras As New DataTable
    Private BLImportaciones As New Importaciones_BL
    ''' <summary>
    ''' Holds the approval group found for a detail line's account in ValidaAprobacion, which ppto
    ''' then passes to the approval dialog; until ValidaAprobacion sets it, it is a fresh empty
    ''' entity.
    ''' </summary>
    Private BEAprobacionCuentaContable As New Aprobaciones_BE.AprobacionCuentaContable_BE
#Region "Metodos del formulario"

    ''' <summary>
    ''' Runs only while the edit button is visible. An id of 0 or less counts as no selection.
    ''' </summary>
    Public Sub Editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then

                ' If a child window tagged with this order's id is already open, that window gets
                ' focus and no second editor is opened.
                For Each ChildForm As Form In MdiParent.MdiChildren
                    If ChildForm.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden") Then
                        ChildForm.Focus()
                        Exit Sub
                    End If
                Next

                ' Declared as Object so both editor types can be given the same properties through
                ' late binding; any property missing on the chosen form fails only at run time.
                Dim f As Object
                ' Users with the document review or document approval credential get the reduced
                ' editor. Everyone else gets the full editor.
                Select Case General.CredencialSistema
                    Case General.eCredencial.Revision_Documentos
                        f = New Tran_Orden_Compra_Mini_Edit
                    Case General.eCredencial.Aprobador_Documentos
                        f = New Tran_Orden_Compra_Mini_Edit
                    Case Else
                        f = New Tran_Orden_Compra_Edit
                End Select

                f.padre = Me
                f.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idorden")
                f.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden")
                f.flag_comparativo = BandedGridView1.GetFocusedRowCellValue("flag_comparativo")
                f.MdiParent = MdiParent
                f.master = False
                f.seguridad = seguridad()
                f.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Voids the focused order after the user confirms. The business layer reports success, and
    ''' only then is the grid reloaded.
    ''' </summary>
    Public Sub Anular()

        Try
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                ' An order already in state 05 leaves the method without any message.
                If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                    ' The leading comma makes the first array element an empty string. For
                    ' example, state "03" is found at index 1 and passes, while a blank state
                    ' would be found at index 0 and be refused by the pos > 0 test.
                    Dim estados_validos As String = ",03,06,26,29,25,31"
                    Dim ar() As String = estados_validos.Split(",")
                    Dim pos As Integer = Array.IndexOf(ar, BandedGridView1.GetFocusedRowCellValue("codigo_estado"))
                    If pos > 0 Then
                        Dim dial As New Mensaje_Confirmacion
                        dial.Titulo = "Anular"
                        dial.Mensaje = "¿Desea anular la Orden de Compra N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                        dial.ShowDialog()
                        ' Tag "1" marks that the dialog was closed by a choice; Respuesta then
                        ' carries yes or no.
                        If dial.Tag = "1" Then
                            If dial.Respuesta Then
                                Dim Serie As String = BandedGridView1.GetFocusedRowCellValue("documento")
                                Dim exito As Boolean = Compra_Orden_BL.Anula(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), BandedGridView1.GetFocusedRowCellValue("documento"))
                                If exito Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo la Orden de Compra N°: " + Serie, "ok", My.Resources.ok)
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Proceso denegado", "No se anulo la Orden de Compra N°: " + Serie, "", My.Resources.problema)
                                End If
                            End If
                        End If
                    Else
                        AlertControl1.Show(Me, "Proceso denegado", "No puede anular una O.C. en el estado " & BandedGridView1.GetFocusedRowCellValue("estado"), "", My.Resources.problema)
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the audit viewer for the focused order, keyed by its audit id rather than the order
    ''' id.
    ''' </summary>
    Public Sub Auditoria()
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            Dim f As New Ver_Auditoria
            f.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
            f.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Public Sub revisar()
    End Sub
#End Region


    ''' <summary>
    ''' Compares the order's detail quantities with its per-store distribution. It returns False
    ''' when any detail line is distributed beyond its quantity, or when the grand totals differ.
    ''' </summary>
    Public Function Validar_Lista_Detalle() As Boolean
        Dim Valida_OK As Boolean = True
        Dim cantidad_item As Integer = 0
        Dim cantidades_det As Integer = 0
        Dim cantidades_predist As Integer = 0

        Dim dtdetalle As DataTable
        Dim dtTienda As New DataTable

        dtdetalle = New DataTable
        dtdetalle = Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))

        dtTienda = Compra_Orden_BL.Obtener_Dist_Tienda(BandedGridView1.GetFocusedRowCellValue("idorden"))
        ' Example: a line of 10 units with store rows of 4 and 7 for its SKU leaves cantidad_item
        ' at -1 and fails. Store rows of 4 and 6 leave 0, and with totals 10 and 10 the check
        ' passes.
        For Each dr As DataRow In dtdetalle.Rows
            cantidad_item = dr("cantidad")
            cantidades_det = cantidades_det + cantidad_item
            'Buscamos las tiendas que tengan el codigo a buscar
            For Each drSuc As DataRow In dtTienda.Select("sku='" & dr("codigo_producto") & "'")
                cantidad_item = cantidad_item - drSuc("cantidad")
                cantidades_predist = cantidades_predist + drSuc("cantidad")
            Next
            If cantidad_item < 0 Then Valida_OK = False
        Next

        ' This also catches the case where stores hold less than was ordered, which the per-line
        ' test alone lets through.
        If cantidades_det <> cantidades_predist Then Valida_OK = False

        Return Valida_OK
    End Function


    ''' <summary>
    ''' Sends the focused order to a user picked in EnvioAprobacion, unless the order is voided (05)
    ''' or already approved (flag_aprobado "S").
    ''' </summary>
    Public Sub aprobar()
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                If BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then

                    ' The distribution check always runs, but it only blocks orders whose
                    ' flag_predistribuida is "S". Orders without predistribution go on whatever it
                    ' returns.
                    Dim ok_validar As Boolean = Validar_Lista_Detalle()
                    If Not ok_validar And BandedGridView1.GetFocusedRowCellValue("flag_predistribuida") = "S" Then
                        AlertControl1.Show(Me, "Denegado", "Los datos de la orden de compra no coinciden con la distribución", "", My.Resources.problema)
                    Else
                        Dim EA As New EnvioAprobacion
                        ' The creator's user id is handed to the dialog before it is shown.
                        EA.usuario_creacion = BandedGridView1.GetFocusedRowCellValue("idusuario")
                        EA.ShowDialog()

                        ' Tag 1 means the user confirmed a recipient, whose code is read from
                        ' EA.codigo_usuario.
                        If EA.Tag = 1 Then
                            Dim serie As String = BandedGridView1.GetFocusedRowCellValue("documento")
                            Compra_Orden_BL.envioAprobacion(BandedGridView1.GetFocusedRowCellValue("idorden"), EA.codigo_usuario, BandedGridView1.GetFocusedRowCellValue("idauditoria"))

                            AlertControl1.Show(Me, "Éxito", "Se envió el documento : " + serie + " para su aprobación", "", My.Resources.accept)
                            Actualizar()
                        End If
                    End If
                    'Si ok_validar es false y flag_predistribuida es S, mostramos el mensaje de error
                Else
                    AlertControl1.Show(Me, "Denegado", "El documento ya fue aprobado", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "El documento esta anulado", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un documento", "", My.Resources.problema)
        End If
    End Sub


#Region "Singlenton"

    ''' <summary>
    ''' The constructor is private, so forms are obtained only through Instance.
    ''' </summary>
    Private Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Returns the one shared form and creates a new one when none exists or the previous one was
    ''' closed and disposed.
    ''' </summary>
    Public Shared Function Instance() As Tran_Orden_Compra
        If ChildInstance Is Nothing OrElse ChildInstance.IsDisposed Then
            ChildInstance = New Tran_Orden_Compra()
        End If
        ChildInstance.BringToFront()
        Return ChildInstance
    End Function
#End Region


#Region "Orden Compra-PPTO"
    ''' <summary>
    ''' Sends the focused order for budget approval. It returns True only when the user confirms the
    ''' dialog and envioAprobacionPPTO succeeds, and ValidaAprobacion relies on that result to go
    ''' on.
    ''' </summary>
    Public Function ppto() As Boolean
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                ' A flag_ppto of "S" is treated as budget already approved.
                If BandedGridView1.GetFocusedRowCellValue("flag_ppto") <> "S" Then

                    Dim EA As New EnvioAprobacion
                    EA.lblTitulo.Caption = "ENVÍO A APROBACIÓN DE PRESUPUESTO"
                    EA.Ppto = True
                    ' The group comes from the account lookup in ValidaAprobacion; the dialog is
                    ' switched into budget mode before it is shown.
                    EA.Idgrupo_aprobacion = BEAprobacionCuentaContable.Idgrupo_aprobacion
                    EA.ShowDialog()

                    If EA.Tag = 1 Then
                        Dim serie As String = BandedGridView1.GetFocusedRowCellValue("documento")
                        If Compra_Orden_BL.envioAprobacionPPTO(BandedGridView1.GetFocusedRowCellValue("idorden"), EA.codigo_usuario) Then
                            AlertControl1.Show(Me, "Éxito", "Se envió el documento : " + serie + " para su aprobación PPTO.", "", My.Resources.accept)
                            Return True
                        Else
                            AlertControl1.Show(Me, "Denegado", "No pudo enviar el documento : " + serie + " para su aprobación PPTO.", "", My.Resources.problema)
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "El documento ya fue aprobado.", "", My.Resources.problema)
                    Return False
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "El documento esta anulado.", "", My.Resources.problema)
                Return False
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un documento", "", My.Resources.problema)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Toggling the filter reloads the list.
    ''' </summary>
    Private Sub chkFiltarAtendidos_CheckedChanged(sender As Object, e As EventArgs) Handles chkFiltarAtendidos.CheckedChanged
        Actualizar()
    End Sub

    Private Sub btnEnvioAprobacionMultiple_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnvioAprobacionMultiple.ItemClick
        ValidaAprobacion()
    End Sub

    ''' <summary>
    ''' Decides whether the focused order needs a budget approval step before the multiple-approval
    ''' step, and passes the outcome to aprobacionMultiple as a Boolean.
    ''' </summary>
    Public Sub ValidaAprobacion()
        'CIERRA LOS FORMULARIOS QUE SE HAYA ABIERTO LA MISMA O.C.
        For Each ChildForm As Form In MdiParent.MdiChildren
            If ChildForm.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden") Then
                ChildForm.Close()
            End If
        Next

        ' Only a logistics supervisor, on an order whose flag_ppto is "N", goes through the
        ' account check. Every other case goes straight to aprobacionMultiple(False).
        If General.CredencialSistema = General.eCredencial.Logistica_supervisor Then
            If BandedGridView1.GetFocusedRowCellValue("flag_ppto") = "N" Then

                Dim dtdetalle As New DataTable
                Dim existe_aprobador As Boolean = False
                Dim cuenta_contable As String = ""

                dtdetalle = Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
                For Each dr As DataRow In dtdetalle.Rows
                    ' A null account becomes an empty string before the lookup.
                    cuenta_contable = IIf(IsDBNull(dr("cuenta")), "", dr("cuenta"))
                    ' This also sets the approval group that ppto() hands to EnvioAprobacion. The
                    ' group used is the one from the last detail line read that has a group.
                    Dim BECuenta As Aprobaciones_BE.AprobacionCuentaContable_BE = Aprobaciones_BL.buscarCuentaContable(cuenta_contable)

                    If BECuenta.Idgrupo_aprobacion > 0 Then
                        BEAprobacionCuentaContable = BECuenta
                        existe_aprobador = True
                    End If
                Next

                ' If any line's account has an approval group, budget approval must succeed first.
                ' If the user cancels it or it fails, aprobacionMultiple is not called at all.
                If existe_aprobador Then
                    If ppto() Then
                        aprobacionMultiple(True)
                    End If
                Else
                    aprobacionMultiple(False)
                End If
            Else
                aprobacionMultiple(False)
            End If
        Else
            aprobacionMultiple(False)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Returns the focused order to nuevo_estado, refused if the order's state code appears in the
    ''' comma-separated estados_negados. campos_adicionales is passed through to cambiaEstadoOC
    ''' unchanged.
    ''' </summary>
    Public Sub recuperar(estados_negados As String, nuevo_estado As String, campos_adicionales As String)
        Try
            ' A True result from seguridad() means the current user is not the creator, and the
            ' action stops.
            If seguridad() Then
                AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
                Exit Sub
            End If

            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                ' Orders in state 25 cannot be returned when flag_sin_interface is "N".
                If BandedGridView1.GetFocusedRowCellValue("flag_sin_interface") = "N" And BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "25" Then
                    Dim Serie As String

                    Serie = BandedGridView1.GetFocusedRowCellValue("documento")
                    AlertControl1.Show(Me, "Proceso denegado", "No se deben retornar OCs aprobadas. Orden de Compra N°: " + Serie, "", My.Resources.problema)
                    Exit Sub
                End If

                'validamos si el estado en que se encuentar la OC es permitido
                If Not estados_negados = "" Then
                    Dim array_estados() As String
                    Dim estado As String
                    array_estados = estados_negados.Split(",")
                    For Each estado In array_estados
                        If estado = BandedGridView1.GetFocusedRowCellValue("codigo_estado") Then
                            AlertControl1.Show(Me, "Proceso denegado", "No puede recuperar las OC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado"), "", My.Resources.problema)
                            Exit Sub
                        End If
                    Next
                End If

                Dim fx As New Mensaje_Confirmacion
                fx.Titulo = "Recuperar O.C."
                fx.Mensaje = "¿Desea Recuperar la Orden de Compra N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                fx.ShowDialog()

                If fx.Tag = "1" Then
                    If fx.Respuesta Then
                        Dim Serie As String = BandedGridView1.GetFocusedRowCellValue("documento")
                        ' The state change is always logged with the fixed text "CAMBIO AL ESTADO
                        ' GENERADO", whatever nuevo_estado is.
                        Dim exito As Boolean = Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), nuevo_estado, "CAMBIO AL ESTADO GENERADO", campos_adicionales)

                        If exito Then
                            AlertControl1.Show(Me, "Éxito", "Se recupero la Orden de Compra N°: " + Serie, "ok", My.Resources.ok)
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "Error al retornar. Orden de Compra N°: " + Serie, "", My.Resources.problema)
                        End If
                    End If
                End If

            Else
                AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
            End If

        Catch ex As Exception
            ' Any exception shows the support message, with the exception text as the alert's
            ' extra text.
            AlertControl1.Show(Me, "Proceso denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

End Class
