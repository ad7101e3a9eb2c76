' Builds and sends quote requests for the procurement quote form, and opens the windows that
' record supplier replies and compare them. Imprimir merges the requested items in TB into one
' report row per product and either previews the report or, for each supplier in TB_Prov, exports
' a PDF and opens an Outlook draft with it attached. After the drafts it stores the send time and
' reloads TB_Prov. Recepcionar, Concurso and ver_cuadro open MDI child windows keyed by Tag.
' generar_comparativo asks the business layer for a new comparison table and rebinds GridView3.
' Form-level state shared here includes BE, _Id_Registro, TB, TB_Prov, TBPlantillas, TBProductos
' and TB_Comparativos.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win
Imports DevExpress.XtraReports.UI
Imports System.IO

Imports Outlook = Microsoft.Office.Interop.Outlook

Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports Microsoft.Practices.EnterpriseLibrary.Data.Sql

Partial Public Class Tran_Proforma_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Passing "S" shows one on-screen preview. Any other value produces one PDF and one mail draft
    ''' per supplier, then stores the send date. Both paths stop with an alert if TB_Prov is empty
    ''' or no proforma template exists.
    ''' </summary>
    Public Sub Imprimir(flag_vistraPrevia As String)
        Try

            Dim rp As New DataSet
            Dim cabecera As DataRow
            Dim fila1() As DataRow
            Dim fila As DataRow

            Dim BE_usuario As New Usuario_BE
            Dim BE_Empresa As New Empresa_BE
            Dim DT_Contactos As DataTable

            ' The supplier check runs before any data is loaded, so a request without suppliers
            ' also cannot be previewed.
            If TB_Prov.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debes ingresar almenos un proveedor", "", My.Resources.problema)
                Exit Sub
            End If

            ' The first table of the returned dataset is the flat row shape the report binds to.
            ' Every product row below is added to it.
            rp = Compra_Proforma_BL.preparaProformaImpresion()

            'obtiene datos del usuario que realizo la proforma
            BE_usuario = Usuario_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings("usuario_id"))
            BE_Empresa = Empresa_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings("idempresa"), True)

            For Each fila In TB.Rows

                ' Items are merged by product code. Rows added earlier in this loop are found too,
                ' because Rows.Add puts them in the table straight away.
                fila1 = rp.Tables(0).Select("codigo_producto='" & fila("codigo_producto") & "'")
                ' Example: if TB holds product P1 twice with requested quantities 3 and 5, the
                ' first pass adds a row with cantidad 3 and the second pass raises it to 8.
                ' Sequence, request number and unit come from the first occurrence only.
                If fila1.Length > 0 Then

                    For Each r As DataRow In fila1
                        r("cantidad") += fila("cantidad_solicitada")
                    Next
                    ' Commits the summed quantities so the table holds no pending edits before the
                    ' next lookup.
                    rp.Tables(0).AcceptChanges()
                Else
                    ' Each product row repeats the whole header (company, dates, requester,
                    ' delivery terms) because the report reads a single flat table. The supplier
                    ' name is left blank here and filled per supplier when mailing.
                    cabecera = rp.Tables(0).NewRow
                    cabecera("empresa_logo") = BE_Empresa.Logo
                    cabecera("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                    cabecera("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                    cabecera("empresa_direccion") = System.Configuration.ConfigurationManager.AppSettings("direccion_empresa")
                    cabecera("empresa_telefono") = System.Configuration.ConfigurationManager.AppSettings("telefono_empresa")
                    cabecera("proveedor") = ""
                    cabecera("fecha_emision") = BE.Fecha
                    cabecera("fecha_envio_proforma") = Now
                    cabecera("idsolicitud") = fila("documento")
                    cabecera("idproforma") = BE.Numero_Proforma
                    cabecera("condiciones_pago") = ""
                    cabecera("secuencia") = fila("secuencia")
                    cabecera("codigo_producto") = fila("codigo_producto")
                    cabecera("producto") = fila("producto")
                    cabecera("cantidad") = fila("cantidad_solicitada")
                    cabecera("codigo_compra") = fila("codigo_compra")
                    cabecera("obs") = txtComentario.EditValue

                    Dim BE_um As New Unidad_Medida_BE
                    ' The unit abbreviation is fetched once per distinct product, only when its
                    ' row is first created.
                    BE_um = Unidad_Medida_BL.Obetener(fila("codigo_unimed"))

                    cabecera("unidad_medida") = BE_um.Abreviado
                    'DETALLE
                    cabecera("deadline") = deDeadLine.EditValue
                    cabecera("lugar_entrega") = cboEntrega.Descripcion
                    cabecera("forma_pago") = cboFormaPago.Descripcion
                    cabecera("tiempo_entrega") = txtTiempoEntrega.EditValue

                    cabecera("correo_solicitante") = BE_usuario.Email
                    cabecera("nombre_solicitante") = BE_usuario.Nombre
                    cabecera("telefono_solicitante") = System.Configuration.ConfigurationManager.AppSettings("telefono_empresa")

                    rp.Tables(0).Rows.Add(cabecera)
                End If
            Next
            rp.AcceptChanges()

            ' TBPlantillas is a form field. Only the "archivo" text of its first row is used as
            ' the report layout.
            TBPlantillas = Plantilla_BL.Lista_CB(ePlantilla.Proforma, "S")
            If IsNothing(TBPlantillas) OrElse TBPlantillas.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                Exit Sub
            End If

            If flag_vistraPrevia = "S" Then

                Dim fileAttachments As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\SOLICITUD DE PROFORMA " & Format(BE.Numero_Proforma, "0000") & ".pdf"
                Dim obs As String = ""

                Dim rpt As New RptProforma
                ' A random temp name keeps concurrent prints from overwriting each other's layout
                ' file.
                Dim repx As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"
                ' The layout is stored as text in the template row and has to be on disk for
                ' LoadLayout. The temp file is removed once the layout is loaded.
                IO.File.WriteAllText(repx, TBPlantillas.Rows(0).Item("archivo"))
                rpt.LoadLayout(repx)
                IO.File.Delete(repx)
                rp.Tables(0).AcceptChanges()

                ' The report's own SQL connection is pointed at the current database. Its data
                ' still comes from the merged dataset set as DataSource.
                rpt.SqlConnection1.ConnectionString = General.Conexion()
                rpt.DataSource = rp
                rpt.ShowRibbonPreview()

            Else

                ' The same dataset is reused for every supplier. Each pass overwrites "proveedor"
                ' on all rows, so each PDF shows only the current supplier's name.
                For Each fila_prov As DataRow In TB_Prov.Rows
                    For Each fila_prof As DataRow In rp.Tables(0).Rows
                        fila_prof("proveedor") = LTrim(RTrim(fila_prov("persona")))

                    Next
                    rp.AcceptChanges()

                    ' Example: with Numero_Proforma 7 and persona "ABC S/A ", the trailing space
                    ' is trimmed and the invalid '/' becomes '_'. The file is "SOLICITUD DE
                    ' PROFORMA 0007-ABC S_A.pdf" in the temp folder.
                    Dim fileAttachments As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\SOLICITUD DE PROFORMA " & Format(BE.Numero_Proforma, "0000") & "-" & String.Join("_", RTrim(fila_prov("persona")).Split(IO.Path.GetInvalidFileNameChars())) & ".pdf"
                    Dim correo_contacto As String = ""
                    ' Only the first contact's email1 is used. A DBNull email or an empty or
                    ' missing contact list leaves it as "".
                    DT_Contactos = Persona_BL.Listar_Todos_Contactos(fila_prov("idpersona"), "", "S")
                    If Not IsNothing(DT_Contactos) Then
                        If DT_Contactos.Rows.Count > 0 Then
                            correo_contacto = IIf(IsDBNull(DT_Contactos.Rows(0)("email1")), "", DT_Contactos.Rows(0)("email1"))
                        End If
                    End If

                    ' The layout is loaded again for each supplier, so every export starts from a
                    ' fresh report instance bound to the updated rows.
                    Dim rpt As New RptProforma
                    Dim repx As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"
                    IO.File.WriteAllText(repx, TBPlantillas.Rows(0).Item("archivo"))
                    rpt.LoadLayout(repx)
                    IO.File.Delete(repx)
                    rp.Tables(0).AcceptChanges()

                    rpt.SqlConnection1.ConnectionString = General.Conexion()
                    rpt.DataSource = rp
                    rpt.ExportToPdf(fileAttachments)

                    'enviar por correo electronico la colicitud de proforma
                    Dim imp As Type = System.Runtime.InteropServices.Marshal.GetTypeFromCLSID(New Guid("0006F03A-0000-0000-C000-000000000046"))
                    ' A new Outlook application object is created for each supplier through COM
                    ' interop, so Outlook must be installed on the machine.
                    Dim outlookApp As Outlook.Application = New Outlook.Application()

                    ' create the new Outlook message
                    Dim mail As Outlook.MailItem = DirectCast(outlookApp.CreateItem(Outlook.OlItemType.olMailItem), Outlook.MailItem)

                    ' Recipients are the supplier contact and the logged-in user, joined by a
                    ' comma. With no contact email the list becomes ",user@…".
                    mail.To = correo_contacto & "," & BE_usuario.Email

                    ' set the Subject and Body
                    mail.Subject = "SOLICITUD DE PROFORMA N° " & Format(BE.Numero_Proforma, "0000")
                    ' The HTML body holds only the request number. The PDF carries the details.
                    mail.BodyFormat = Outlook.OlBodyFormat.olFormatHTML
                    mail.HTMLBody = "SOLICITUD DE PROFORMA N° " & Format(BE.Numero_Proforma, "0000")

                    ' Body length is read so the attachment position passed to Add falls just
                    ' after the body text.
                    Dim oLen As String = mail.Body.Length

                    ' The draft is displayed, not sent, so the user can review and send each
                    ' message from Outlook.
                    Dim oAttachs As Outlook.Attachments = mail.Attachments
                    ' now attach the file.
                    Dim oAttach As Outlook.Attachment = oAttachs.Add(fileAttachments, System.Reflection.Missing.Value, oLen + 1)

                    ' display the message
                    CType(mail, Outlook._MailItem).Display(System.Reflection.Missing.Value)

                Next

                ' Runs once after all drafts are opened. The send time is stored under the form's
                ' audit id, and TB_Prov is reloaded so the grid reflects the update.
                Compra_Proforma_BL.actualizaFechaEnvio(Id_Registro, Now, IdAuditoria)
                actualizaProveedores()

            End If

        Catch ex As Exception
            ' Any failure ends the whole run with a generic alert. PDFs already exported and
            ' drafts already opened stay as they are.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Acts only on the supplier tab for a saved record. The Tag key joins record id and supplier
    ''' id, e.g. "PROFORMA-PROVEEDOR12-40". If a window with that key is open, it is focused instead
    ''' of opening a duplicate.
    ''' </summary>
    Public Sub Recepcionar()
        If Me.XtraTabControl1.SelectedTabPage Is XtraTabPage2 And _Id_Registro > 0 Then

            If gvProveedores.GetFocusedRowCellValue("idpersona") > 0 Then
                For Each f As Form In Me.MdiParent.MdiChildren
                    If f.Tag = "PROFORMA-PROVEEDOR" & _Id_Registro & "-" & gvProveedores.GetFocusedRowCellValue("idpersona") Then
                        f.Focus()
                        Exit Sub
                    End If
                Next
                ' The child receives the record id, the supplier, the request number, the audit id
                ' and this form as Padre.
                Dim Entidad As New Tran_Proforma_Proveedor
                Entidad.Id_Registro = _Id_Registro
                Entidad.IdPersona = gvProveedores.GetFocusedRowCellValue("idpersona")
                Entidad.Tag = "PROFORMA-PROVEEDOR" & _Id_Registro & "-" & gvProveedores.GetFocusedRowCellValue("idpersona")
                Entidad.MdiParent = Me.MdiParent

                Entidad.numero_proforma = BE.Numero_Proforma
                Entidad.IdAuditoriaProforma = BE.IdAuditoria

                Entidad.Padre = Me
                Entidad.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens or focuses the comparison window for the record, keyed by "PROFORMA-CONCURSO" plus the
    ''' record id. Nothing happens for an unsaved record (id 0).
    ''' </summary>
    Public Sub Concurso()
        If _Id_Registro > 0 Then
            For Each f As Form In Me.MdiParent.MdiChildren
                If f.Tag = "PROFORMA-CONCURSO" & _Id_Registro Then
                    f.Focus()
                    Exit Sub
                End If
            Next
            Dim Entidad As New Tran_Proforma_Concurso
            Entidad.IdRegistro = _Id_Registro
            Entidad.Tag = "PROFORMA-CONCURSO" & _Id_Registro
            Entidad.MdiParent = Me.MdiParent
            Entidad.Show()

        End If
    End Sub

#Region "PRIVADO"
    Private Sub BarLargeButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGenerarCuadro.ItemClick
        generar_comparativo()
    End Sub
    ''' <summary>
    ''' Loads the header and the supplier rows, where the first row holds the general data, plus all
    ''' request details. These are handed to the business layer to create a comparison table. If no
    ''' supplier row exists, Rows(0) throws and the Catch shows the generic alert.
    ''' </summary>
    Public Sub generar_comparativo()
        Try
            Dim BE_Cabecera As New Compra_Proforma_BE
            Dim TB_Cabe As DataTable
            Dim TB_Provs As DataTable
            Dim TB_Detalles As DataTable
            BE_Cabecera = Compra_Proforma_BL.Obtener_Cabecera(Id_Registro)
            ' The audit id comes from the form's loaded entity BE, not from the header just read.
            IdAuditoria = BE.IdAuditoria
            'obtener los productos de la proforma, y los proveedores que han cotizado
            'solo se saca los proveedores, del primero obtengo los datos que son generales
            TB_Cabe = Compra_Proforma_BL.Listar_Todos_Proveedores_Detalles(Id_Registro, 0, True)
            TB_Provs = Compra_Proforma_BL.Listar_Todos_Proveedores_Detalles(Id_Registro, TB_Cabe.Rows(0)("idpersona"), False)
            TB_Detalles = Compra_Proforma_BL.Listar_Todos_Detalles(Id_Registro)

            'verificar que no este aprobado aun
            For Each r As DataRow In TB_Comparativos.Select("codigo_estado='25'")
                AlertControl1.Show(Me, "Proceso denegado", "Ya exite un cuadro aprobado, no puedes generar más cuadros.", "", My.Resources.problema)
                Exit Sub
            Next
            ' Only on success is the comparison list reloaded and rebound to GridControl3, so a
            ' new row appears in the grid.
            If Compra_Proforma_BL.nuevoComparativo(Id_Registro, IdAuditoria, TB_Cabe, BE_Cabecera, TB_Detalles) Then
                AlertControl1.Show(Me, "Exito", "Se guardo el cuadro comparativo con exito", "", My.Resources.accept)
                TB_Comparativos = Compra_Proforma_BL.listaComparativos(Id_Registro)
                GridControl3.DataSource = TB_Comparativos
                GridControl3.RefreshDataSource()
                GridView3.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The double-click opens the comparison focused in GridView3.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ver_cuadro()
    End Sub
    ''' <summary>
    ''' Opens a comparison window for the focused row of GridView3, passing its id, its state code
    ''' and the current comment text. No existing window is looked up first, so each call opens a
    ''' new one, with the same Tag that Concurso searches for.
    ''' </summary>
    Public Sub ver_cuadro()

        If GridView3.GetFocusedRowCellValue("idcomparativo") > 0 Then
            Dim Entidad As New Tran_Proforma_Concurso
            Entidad.IdRegistro = _Id_Registro
            Entidad.Tag = "PROFORMA-CONCURSO" & _Id_Registro
            Entidad.MdiParent = Me.MdiParent
            Entidad.IdComparativo = GridView3.GetFocusedRowCellValue("idcomparativo")
            Entidad.Codigo_estado = GridView3.GetFocusedRowCellValue("codigo_estado")
            Entidad.glosa = txtComentario.EditValue
            Entidad.Show()
        End If
    End Sub
    Private Sub btnVerCuadro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerCuadro.ItemClick
        ver_cuadro()
    End Sub

    ''' <summary>
    ''' Each branch sets all nine toolbar buttons, so switching tabs never leaves a button from the
    ''' previous tab visible. Tab 1 shows editing buttons, tab 2 supplier and print actions, tab 3
    ''' only btnVerCuadro. Other tabs leave visibility unchanged.
    ''' </summary>
    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click
        If Me.XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            Me.btnAgregar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always


            Me.btnRecepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnVistaPrevia.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnGenerarCuadro.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.btnVerCuadro.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ElseIf Me.XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Me.btnRecepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnVistaPrevia.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnGenerarCuadro.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnAgregar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.btnVerCuadro.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ElseIf Me.XtraTabControl1.SelectedTabPage Is XtraTabPage3 Then
            Me.btnVerCuadro.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnRecepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnVistaPrevia.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnGenerarCuadro.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnAgregar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Preview runs the same checks and data merge as mailing, but sends nothing and stores no
    ''' date.
    ''' </summary>
    Private Sub btnVistaPrevia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        Imprimir("S")
    End Sub

    ''' <summary>
    ''' Clicking the supplier grid reloads the detail grid only when a supplier with a positive id
    ''' is focused.
    ''' </summary>
    Private Sub gcProveedores_Click(sender As Object, e As EventArgs) Handles gcProveedores.Click
        If gvProveedores.GetFocusedRowCellValue("idpersona") > 0 Then
            'actualiza los detalles
            actualizaDetalles()
        End If
    End Sub
    ''' <summary>
    ''' Loads the quoted lines of the focused supplier into TBProductos. Exceptions are caught with
    ''' no message, so on failure the grid keeps its previous data.
    ''' </summary>
    Public Sub actualizaDetalles()
        Try
            TBProductos = Compra_Proforma_BL.Listar_Todos_Proveedores_Detalles(_Id_Registro, gvProveedores.GetFocusedRowCellValue("idpersona"), False)
            gcDetalleProforma.DataSource = TBProductos
            gvDetalleProforma.BestFitColumns()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Replaces TB_Prov, which Imprimir reads both for its empty-list check and for the
    ''' per-supplier loop.
    ''' </summary>
    Public Sub actualizaProveedores()
        Try
            TB_Prov = Compra_Proforma_BL.Listar_Todos_Proveedores(_Id_Registro)
            gcProveedores.DataSource = TB_Prov
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Double-clicking flips the split between side-by-side and stacked. Side-by-side pins Panel1's
    ''' size, and stacked lets both panels resize.
    ''' </summary>
    Private Sub SplitContainerControl1_DoubleClick(sender As Object, e As EventArgs) Handles SplitContainerControl1.DoubleClick
        If SplitContainerControl1.Horizontal Then
            SplitContainerControl1.Horizontal = False
            SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
        Else
            SplitContainerControl1.Horizontal = True
            SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel1
        End If
    End Sub


End Class
