' Implements the toolbar actions of the purchase-order list form, all driven by the row focused in
' BandedGridView1: opening an editor, voiding, viewing audit history, sending for approval and
' budget approval, and moving an order back to another state. Each action reads idorden,
' codigo_estado, documento and idauditoria from the focused row and checks the state codes.
' Changes that need it ask for confirmation through a dialog, then call Compra_Orden_BL and reload
' the list through Actualizar after a successful change. Editor windows are MDI siblings tagged
' "OC_" plus the order id, which lets Editar reuse an open one and ValidaAprobacion close it.
' ValidaAprobacion fills BEAprobacionCuentaContable before ppto reads it, so ppto relies on that
' call order.
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors


Partial Public Class Tran_Orden_Compra_List
    Inherits DevExpress.XtraEditors.XtraForm

    Public TB As New DataTable
    Public BE As New Compra_Orden_BE
    Public TBDet As New DataTable
    ''' <summary>
    ''' Approval setting of the first detail account that needs budget approval. ValidaAprobacion
    ''' fills it and ppto reads it for the dialog's approval group; until ValidaAprobacion runs it
    ''' holds a freshly created instance.
    ''' </summary>
    Dim BEAprobacionCuentaContable As New Aprobaciones_BE.AprobacionCuentaContable_BE

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Metodos integrados"
    ''' <summary>
    ''' Opens the editor for the focused order, or focuses one that is already open, and does
    ''' nothing at all when btnEditar is not shown as Always. The window class depends on the system
    ''' credential: Ferreteria and Farmacia get Tran_Orden_Compra_Mini_Edit, and every other
    ''' credential gets Tran_Orden_Compra_Edit.
    ''' </summary>
    Public Sub Editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then

                ' The Tag search keeps a second editor from opening for the same order. The Tag
                ' set below must keep the same "OC_" & id format, or this lookup and the one in
                ' ValidaAprobacion stop matching.
                For Each frm As Form In MdiParent.MdiChildren
                    If frm.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden") Then
                        frm.Focus()
                        Exit Sub
                    End If
                Next

                ' Declared As Object so both editor classes can be configured through the same
                ' late-bound member assignments. Every member assigned below must exist on both
                ' classes, or the assignment fails at run time.
                Dim frmL As Object
                Select Case General.CredencialSistema
                    Case General.eCredencial.Ferreteria
                        frmL = New Tran_Orden_Compra_Mini_Edit
                    Case General.eCredencial.Farmacia
                        frmL = New Tran_Orden_Compra_Mini_Edit
                    Case Else
                        frmL = New Tran_Orden_Compra_Edit
                End Select

                frmL.padre = Me
                frmL.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idorden")
                frmL.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden")
                frmL.flag_comparativo = BandedGridView1.GetFocusedRowCellValue("flag_comparativo")
                frmL.MdiParent = Me.MdiParent
                frmL.master = False
                frmL.seguridad = seguridad()
                frmL.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Voids the focused order after confirmation, and only when its codigo_estado is one of the
    ''' codes in estadoCancelado. An order already in state 05 is skipped without any message. Any
    ''' exception is caught and its message is shown in the alert.
    ''' </summary>
    Public Sub Anular()
        Try
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                    ' The leading comma makes element 0 an empty string, and the i > 0 test below
                    ' rejects both that slot and the -1 returned for a code that is not listed.
                    ' Example: "06" sits at index 2 and is allowed, while "10" gives -1 and shows
                    ' the denial alert.
                    Dim estadoCancelado As String = ",03,06,26,29,25,31"
                    Dim myStringArr() As String = estadoCancelado.Split(",")
                    Dim i As Integer = Array.IndexOf(myStringArr, BandedGridView1.GetFocusedRowCellValue("codigo_estado"))

                    If i > 0 Then
                        Dim MB As New Mensaje_Confirmacion
                        MB.Titulo = "Anular"
                        MB.Mensaje = "¿Desea anular la Orden de Compra N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                        MB.ShowDialog()

                        ' The dialog must both close with Tag "1" and return a True Respuesta
                        ' before anything is changed.
                        If MB.Tag = "1" Then

                            If MB.Respuesta Then
                                Dim numero As String = BandedGridView1.GetFocusedRowCellValue("documento")
                                ' Anula receives the order id, its audit id and its document
                                ' number; on True the list is reloaded through Actualizar.
                                If Compra_Orden_BL.Anula(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), BandedGridView1.GetFocusedRowCellValue("documento")) Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo la Orden de Compra N°: " & numero, "ok", My.Resources.ok)
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Proceso denegado", "No se anulo la Orden de Compra N°: " & numero, "", My.Resources.problema)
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
    ''' Shows the audit history of the focused order in a modal Ver_Auditoria, keyed by the row's
    ''' idauditoria rather than idorden.
    ''' </summary>
    Public Sub Auditoria()
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            Dim Frm As New Ver_Auditoria
            Frm.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
            Frm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Public Sub revisar()

    End Sub
    ''' <summary>
    ''' Checks the store distribution of the focused order against its detail lines. It returns
    ''' False when any product is distributed beyond its ordered quantity or when the grand totals
    ''' differ. dist sums ordered quantities, dist2 sums distributed quantities matched by sku, and
    ''' cantDist tracks what is left per detail row. Example: details A=10 and B=5 with
    ''' distributions A 6+4 and B 3 give dist 15 and dist2 13, so False; a distribution of 12 for A
    ''' would make cantDist -2 and also fail. With no detail rows both totals are 0 and the result
    ''' is True.
    ''' </summary>
    Public Function Validar_Lista_Detalle() As Boolean
        Dim ValReturn As Boolean = True
        Dim cantDist As Integer = 0
        Dim dist As Integer = 0
        Dim dist2 As Integer = 0
        Dim tb_D As New DataTable
        Dim tb_Dist As New DataTable
        tb_D = Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
        tb_Dist = Compra_Orden_BL.Obtener_Dist_Tienda(BandedGridView1.GetFocusedRowCellValue("idorden"))
        For Each dr As DataRow In tb_D.Rows
            cantDist = dr("cantidad")
            dist += cantDist
            ' Apostrophes in the product code are doubled so the DataTable.Select filter stays a
            ' valid string literal. Distribution rows whose sku matches no detail line are never
            ' counted in dist2.
            For Each dr_Dist As DataRow In tb_Dist.Select("sku='" & dr("codigo_producto").ToString().Replace("'", "''") & "'")
                cantDist -= dr_Dist("cantidad")
                dist2 += dr_Dist("cantidad")
            Next
            If cantDist < 0 Then
                ValReturn = False
            End If
        Next
        If dist <> dist2 Then
            ValReturn = False
        End If

        Return ValReturn
    End Function

    ''' <summary>
    ''' Sends the focused order for approval by the user picked in EnvioAprobacion, refusing orders
    ''' in state 05 or with flag_aprobado "S". A distribution mismatch from Validar_Lista_Detalle
    ''' only blocks the send when flag_predistribuida is "S"; otherwise the check's result has no
    ''' effect.
    ''' </summary>
    Public Sub aprobar()
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                If BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then

                    Dim dist As Boolean = Validar_Lista_Detalle()
                    If Not dist And BandedGridView1.GetFocusedRowCellValue("flag_predistribuida") = "S" Then
                        AlertControl1.Show(Me, "Denegado", "Los datos de la orden de compra no coinciden con la distribución", "", My.Resources.problema)
                    Else
                        Dim Envio As New EnvioAprobacion
                        Envio.ShowDialog()

                        ' Only a dialog that closes with Tag 1 leads to the call below, which
                        ' passes the user chosen in Envio.codigo_usuario together with the order
                        ' and audit ids.
                        If Envio.Tag = 1 Then
                            Dim codigo_documento As String = BandedGridView1.GetFocusedRowCellValue("documento")

                            Compra_Orden_BL.envioAprobacion(BandedGridView1.GetFocusedRowCellValue("idorden"), Envio.codigo_usuario, BandedGridView1.GetFocusedRowCellValue("idauditoria"))
                            AlertControl1.Show(Me, "Éxito", "Se envió el documento : " & codigo_documento & " para su aprobación", "", My.Resources.accept)
                            Actualizar()
                        End If
                    End If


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

#End Region

#Region "Metodos Adicionales"

    ''' <summary>
    ''' Keeps a single list form through the shared ChildInstance, creating a new one only when none
    ''' exists or the previous one was disposed. It brings the form to the front on every call.
    ''' </summary>
    Public Shared Function Instance() As Tran_Orden_Compra_List
        If ChildInstance Is Nothing OrElse ChildInstance.IsDisposed Then
            ChildInstance = New Tran_Orden_Compra_List

        End If
        ChildInstance.BringToFront()
        Return ChildInstance
    End Function
    ''' <summary>
    ''' Sends the focused order for budget approval and returns True only when envioAprobacionPPTO
    ''' succeeds. Every refusal, a dialog not closed with Tag 1, or a failed call returns False. The
    ''' dialog receives the approval group held in BEAprobacionCuentaContable, so ValidaAprobacion
    ''' must have set that field first.
    ''' </summary>
    Function ppto() As Boolean

        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                ' A flag_ppto of "S" is refused with the already-approved message.
                If BandedGridView1.GetFocusedRowCellValue("flag_ppto") <> "S" Then
                    Dim Envio As New EnvioAprobacion
                    Envio.lblTitulo.Caption = "ENVÍO A APROBACIÓN DE PRESUPUESTO"
                    Envio.Ppto = True
                    Envio.Idgrupo_aprobacion = BEAprobacionCuentaContable.Idgrupo_aprobacion
                    Envio.ShowDialog()
                    If Envio.Tag = 1 Then
                        Dim codigo_documento As String = BandedGridView1.GetFocusedRowCellValue("documento")

                        If Compra_Orden_BL.envioAprobacionPPTO(BandedGridView1.GetFocusedRowCellValue("idorden"), Envio.codigo_usuario) Then
                            AlertControl1.Show(Me, "Éxito", "Se envió el documento : " & codigo_documento & " para su aprobación PPTO.", "", My.Resources.accept)
                            Return True
                        Else
                            AlertControl1.Show(Me, "Denegado", "No pudo enviar el documento : " & codigo_documento & " para su aprobación PPTO.", "", My.Resources.problema)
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
    ''' Reloads the list whenever chkFiltarAtendidos is checked or unchecked.
    ''' </summary>
    Private Sub chkFiltarAtendidos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFiltarAtendidos.CheckedChanged
        Actualizar()
    End Sub

    Private Sub btnEnvioAprobacionMultiple_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnvioAprobacionMultiple.ItemClick
        ValidaAprobacion()
    End Sub
    ''' <summary>
    ''' Closes any open editor of the focused order, then decides whether budget approval must come
    ''' first. The detail accounts are searched only under the Constructora credential with
    ''' flag_ppto "N". If one of them has an approval group, aprobacionMultiple(True) runs only
    ''' after ppto returns True, and a refused or cancelled budget send ends the process there.
    ''' Every other path calls aprobacionMultiple(False).
    ''' </summary>
    Sub ValidaAprobacion()
        For Each frm As Form In MdiParent.MdiChildren
            If frm.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden") Then
                frm.Close()
            End If
        Next

        If General.CredencialSistema = General.eCredencial.Constructora Then
            If BandedGridView1.GetFocusedRowCellValue("flag_ppto") = "N" Then
                Dim tbOC_D As New DataTable
                Dim aprobacionPPTO As Boolean = False
                Dim cuenta As String = ""
                tbOC_D = Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
                For Each drDetalle As DataRow In tbOC_D.Rows
                    ' The loop stops at the first detail row whose account needs budget approval,
                    ' so BEAprobacionCuentaContable keeps that row's account. Its
                    ' Idgrupo_aprobacion is what ppto() then passes to the dialog. Blank or DBNull
                    ' accounts are looked up as "".
                    cuenta = IIf(IsDBNull(drDetalle("cuenta")), "", drDetalle("cuenta"))
                    BEAprobacionCuentaContable = Aprobaciones_BL.buscarCuentaContable(cuenta)
                    If BEAprobacionCuentaContable.Idgrupo_aprobacion > 0 Then
                        aprobacionPPTO = True
                        Exit For
                    End If
                Next
                If aprobacionPPTO Then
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
    ''' <summary>
    ''' Moves the focused order to nuevo_estado after confirmation. It stops when seguridad()
    ''' returns True, when no order is focused, or when the row's codigo_estado appears in the
    ''' comma-separated estados_negados; an empty estados_negados skips the state check. Example:
    ''' estados_negados "05,15" with the row in state "15" shows the denial and stops.
    ''' </summary>
    Sub recuperar(ByVal estados_negados As String, ByVal nuevo_estado As String, ByVal campos_adicionales As String)
        Try
            If seguridad() Then
                AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
                Exit Sub
            End If
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                If estados_negados <> "" Then
                    Dim myStringArr() As String = estados_negados.Split(",")
                    For Each dato As String In myStringArr
                        If dato = BandedGridView1.GetFocusedRowCellValue("codigo_estado") Then
                            AlertControl1.Show(Me, "Proceso denegado", "No puede recuperar las OC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado"), "", My.Resources.problema)
                            Exit Sub
                        End If
                    Next
                End If

                Dim MB As New Mensaje_Confirmacion
                MB.Titulo = "Recuperar O.C."
                MB.Mensaje = "¿Desea Recuper la Orden de Compra N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                MB.ShowDialog()
                If MB.Tag = "1" Then
                    If MB.Respuesta Then
                        Dim numero As String = BandedGridView1.GetFocusedRowCellValue("documento")
                        ' The audit text passed is always "CAMBIO AL ESTADO GENERADO", whatever
                        ' nuevo_estado is; campos_adicionales is forwarded unchanged to
                        ' cambiaEstadoOC.
                        If Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), nuevo_estado, "CAMBIO AL ESTADO GENERADO", campos_adicionales) Then
                            AlertControl1.Show(Me, "Éxito", "Se recupero la Orden de Compra N°: " & numero, "ok", My.Resources.ok)
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "No se recupero la Orden de Compra N°: " & numero, "", My.Resources.problema)
                        End If
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Proceso denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Returns an order from state 15 to state 10 with the audit text "CAMBIO AL ESTADO ATENDIDO".
    ''' It uses the same seguridad() gate and confirmation as recuperar, and without a focused order
    ''' it does nothing.
    ''' </summary>
    Private Sub btnRetornaAtendido_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornaAtendido.ItemClick
        If seguridad() Then
            AlertControl1.Show(Me, "Denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
        Else
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                If BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "15" Then
                    Dim MB As New Mensaje_Confirmacion
                    MB.Titulo = "Recuperar O.C."
                    MB.Mensaje = "¿Desea Recuper la Orden de Compra N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                    MB.ShowDialog()
                    If MB.Tag = "1" Then
                        If MB.Respuesta Then
                            Dim numero As String = BandedGridView1.GetFocusedRowCellValue("documento")
                            If Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), "10", "CAMBIO AL ESTADO ATENDIDO", "") Then
                                AlertControl1.Show(Me, "Éxito", "Se recupero la Orden de Compra N°: " & numero, "ok", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Proceso denegado", "No se recupero la Orden de Compra N°: " & numero, "", My.Resources.problema)
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Proceso denegado", "Solo puede retornar una OC en el estado CERRADO.", My.Resources.problema)

                End If
            End If
        End If
    End Sub

#End Region

End Class
