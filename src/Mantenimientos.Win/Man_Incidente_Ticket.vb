' Lists incident tickets for a date range in a DevExpress grid and opens the ticket edit dialog to
' create, edit, approve or confirm them, and can also annul, delete, audit or export the list.
' Idmodulo decides which toolbar items show, which business-logic list query runs and which flags
' go to the dialog. The form-level table TB is both the grid's data source and the table handed to
' the dialog. The activo flag is set by the button or double-click handlers just before Editar or
' Aprobar reads it. After a dialog closes, Actualizar runs again so the grid shows saved changes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Logistica
Imports TelviZo.BusinessEntities.Inventario
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Tributos
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Maestro
Imports DevExpress.XtraEditors
Imports System.Data

Public Class Man_Incidente_Ticket
    ''' <summary>
    ''' Holds the last result of Actualizar. It is replaced on every reload, and the same instance
    ''' is passed to each dialog as TBTicket.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Selects conformity mode. The conformity button and module 5004 double-clicks set it True,
    ''' while the edit button and other double-clicks set it False. Editar and Aprobar read it just
    ''' after.
    ''' </summary>
    Dim activo As Boolean = False
    Private _idmodulo As Integer
    Private _From_Operaciones_Documento As String

    Public Property From_Operaciones_Documento() As String
        Get
            Return _From_Operaciones_Documento
        End Get
        Set(ByVal value As String)
            _From_Operaciones_Documento = value
        End Set
    End Property

    ''' <summary>
    ''' Module code set by the caller before the form loads. Valida_Usuario, Actualizar, Nuevo,
    ''' Editar, Aprobar and the double-click handler all branch on it, and unlisted values fall
    ''' through their Select Case blocks.
    ''' </summary>
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    ''' <summary>
    ''' Visibility 0 shows a bar item and 1 hides it. For modules 22 and 28 each item follows the
    ''' user's permission check; modules 5004 and 30 get fixed layouts.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try

            ' Hidden by default, so after this method only module 5004 leaves the approval item
            ' shown. Aprobar depends on that.
            btnAprobTecnico.Visibility = 1
            Select Case Idmodulo
                Case 22 'Gerente
                    ' For example, if EsAccesible(5021, Add) returns True, IIf yields 0 and the
                    ' new-ticket item shows; otherwise it yields 1 and the item is hidden.
                    btnNuevoo.Visibility = IIf(UsuarioBL.EsAccesible(5021, Definiciones.eTipoAcceso.Add) = True, 0, 1)
                    btnEditarr.Visibility = IIf(UsuarioBL.EsAccesible(5021, Definiciones.eTipoAcceso.Edit) = True, 0, 1)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(5069, Definiciones.eTipoAcceso.Delete) = True, 0, 1)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(5069, Definiciones.eTipoAcceso.Annul) = True, 0, 1)
                    btnAprobTecnico.Enabled = False
                Case 28
                    btnNuevoo.Visibility = IIf(UsuarioBL.EsAccesible(5069, Definiciones.eTipoAcceso.Add) = True, 0, 1)
                    btnEditarr.Visibility = IIf(UsuarioBL.EsAccesible(5069, Definiciones.eTipoAcceso.Edit) = True, 0, 1)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(5069, Definiciones.eTipoAcceso.Delete) = True, 0, 1)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(5069, Definiciones.eTipoAcceso.Annul) = True, 0, 1)
                Case 5004
                    btnNuevoo.Visibility = 0
                    btnEditarr.Visibility = 0
                    btnAnular.Visibility = 1
                    btnAprobTecnico.Visibility = 0
                    btnConformidad.Visibility = 1
                    btnSalir.Visibility = 0
                Case 30 'Tecnico Ticket
                    btnNuevoo.Visibility = 0
                    btnEditarr.Visibility = 0
                    btnAnular.Visibility = 0
                    btnAprobTecnico.Visibility = 1
                    btnConformidad.Visibility = 0
                    btnSalir.Visibility = 0
            End Select

        Catch ex As Exception
            AlertControl1.Show(Me,
                                "Error",
                                "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                                ex.Message,
                                My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on form load, so Idmodulo must already be set.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()

            ' The default range runs from 30 days ago to today. Each assignment that changes a
            ' date also raises EditValueChanged, which reloads the grid, so the list can load more
            ' than once during startup.
            dateDesde.EditValue = Now.Date.AddDays(-30)
            dateHasta.EditValue = New Date(Now.Year, Now.Month, Now.Day)
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me,
                                "Error",
                                "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                                ex.Message,
                                My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Actualizar()
        Try
            ' Module 30 reads through Listar_IncidenteTicket_POS, and every other module uses
            ' Listar_IncidenteTicket. Both take the same date range.
            If Idmodulo = 30 Then
                TB = IncidenteTicket_BL.Listar_IncidenteTicket_POS(CDate(dateDesde.EditValue), CDate(dateHasta.EditValue))
            Else
                TB = IncidenteTicket_BL.Listar_IncidenteTicket(CDate(dateDesde.EditValue), CDate(dateHasta.EditValue))
            End If
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
            ' The grid is read-only, so changes are made only through the edit dialog.
            gvPrincipal.OptionsBehavior.Editable = False
        Catch ex As Exception
            AlertControl1.Show(Me,
                                "Error",
                                "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                                ex.Message,
                                My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the dialog with Id_Registro 0 instead of a grid row's ticket, then reloads once the
    ''' modal dialog closes.
    ''' </summary>
    Public Sub Nuevo()
        Dim Dialogo As New Man_Incidente_Ticket_Edit
        Dialogo.Id_Registro = 0
        ' From_Aprob_Tecnico is "0" for module 30 and "1" for the others. Editar and Aprobar use
        ' the same mapping.
        If Idmodulo = 30 Then
            Dialogo.From_Aprob_Tecnico = "0"
        Else
            Dialogo.From_Aprob_Tecnico = "1"
        End If
        Dialogo.Idmodulo = Idmodulo
        Dialogo.TBTicket = TB
        Dialogo.ShowDialog()
        Actualizar()
    End Sub

    ''' <summary>
    ''' Proceeds only when btnEditar has Visibility 0 and the focused row's TICKET is above 0.
    ''' Otherwise it returns without a message.
    ''' </summary>
    Public Sub Editar()
        Dim Dialogo As Man_Incidente_Ticket_Edit
        If btnEditar.Visibility = 0 Then
            If gvPrincipal.GetFocusedRowCellValue("TICKET") > 0 Then
                Dialogo = New Man_Incidente_Ticket_Edit
                Dialogo.Id_Registro = CInt(gvPrincipal.GetFocusedRowCellValue("TICKET"))
                Dialogo.Idmodulo = Idmodulo

                If Idmodulo = 30 Then
                    Dialogo.From_Aprob_Tecnico = "0"
                Else
                    Dialogo.From_Aprob_Tecnico = "1"
                End If

                ' Carries the mode chosen by the calling handler into the dialog as "1" for
                ' conformity and "0" for plain editing.
                If activo = True Then
                    Dialogo.From_Conformidad = "1"
                Else
                    Dialogo.From_Conformidad = "0"
                End If

                ' A FECHA_FIN_TECNICO in year 1900 counts as not done. For example, 01/01/1900
                ' gives Realizado False, and any real finish date gives True.
                If Year(CDate(gvPrincipal.GetFocusedRowCellValue("FECHA_FIN_TECNICO"))) = 1900 Then
                    Dialogo.Realizado = False
                Else
                    Dialogo.Realizado = True
                End If

                Dialogo.TBTicket = TB
                Dialogo.Activo = activo
                Dialogo.ShowDialog()
                Actualizar()
            End If
        End If
    End Sub


    Public Sub Exportar()
        Dim Filename As String

        ' GetTempFileName creates a temp file, and the suffix is appended to that name. The grid
        ' is then written to the new, longer path, not to the file that was created.
        Filename = My.Computer.FileSystem.GetTempFileName + "_incidenteTicket.xls"
        gvPrincipal.ExportToXls(Filename)
        AlertControl1.Show(Me,
                            "Exportar a Excel",
                            "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica",
                            "OK",
                            My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        Process.Start(Filename)
    End Sub

    ''' <summary>
    ''' Only ESTADO "06" can be annulled, after the user confirms. "10", "07" and "05" are refused
    ''' with a reason, and any other state returns silently.
    ''' </summary>
    Public Sub Anular()
        Dim Dialogo As Mensaje_Confirmacion
        If gvPrincipal.GetFocusedRowCellValue("ESTADO") = "10" Then
            AlertControl1.Show(Me, "Denegado", "El incidente ya fue atendido por el técnico.", "", My.Resources.problema)
            Exit Sub
        End If
        If gvPrincipal.GetFocusedRowCellValue("ESTADO") = "07" Then
            AlertControl1.Show(Me, "Denegado", "Se le dió conformidad al incidente.", "", My.Resources.problema)
            Exit Sub
        End If
        If gvPrincipal.GetFocusedRowCellValue("ESTADO") = "05" Then
            AlertControl1.Show(Me, "Denegado", "El incidente está anulado.", "", My.Resources.problema)
            Exit Sub
        End If

        If gvPrincipal.GetFocusedRowCellValue("ESTADO") = "06" Then
            Dialogo = New Mensaje_Confirmacion
            Dialogo.Titulo = "Pregunta"
            Dialogo.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            Dialogo.ShowDialog()

            If Dialogo.Respuesta = True Then
                ' Anula receives the ticket and its audit id. The grid reloads only when Anula
                ' returns True.
                If IncidenteTicket_BL.Anula(CInt(gvPrincipal.GetFocusedRowCellValue("TICKET")), CInt(gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA"))) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    Actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub Eliminar()
        Dim Dialogo As Mensaje_Confirmacion
        ' Requires a focused row with a TICKET value. The user must confirm, and the grid reloads
        ' only after a successful delete.
        If gvPrincipal.GetFocusedRowCellValue("TICKET") <> Nothing Then

            Dialogo = New Mensaje_Confirmacion
            Dialogo.Titulo = "Pregunta"
            Dialogo.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            Dialogo.ShowDialog()

            If Dialogo.Respuesta = True Then
                If CBool(IncidenteTicket_BL.Eliminar(CInt(gvPrincipal.GetFocusedRowCellValue("TICKET")))) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    Actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the audit view for the focused row's IDAUDITORIA.
    ''' </summary>
    Public Sub Auditoria()

        If gvPrincipal.GetFocusedRowCellValue("TICKET") <> Nothing Then
            Util.Auditoria(CInt(gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")))
        Else
            AlertControl1.Show(Me,
                                "Debe selecionar un registro.",
                                "",
                                My.Resources.problema)
        End If
    End Sub

    Private Sub Man_Incidente_Ticket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnNuevoo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevoo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditarr_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditarr.ItemClick
        ' Resets the mode so a conformity choice made earlier does not carry into a plain edit.
        activo = False
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnSalirr_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalirr.ItemClick
        Salir()
    End Sub

    Private Sub btnConformidad_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConformidad.ItemClick
        ' Makes Editar send From_Conformidad "1" and Activo True to the dialog.
        activo = True
        Editar()

    End Sub

    ''' <summary>
    ''' Any change to either date reloads the grid immediately, and so does btnBuscar.
    ''' </summary>
    Private Sub dateDesde_EditValueChanged(sender As Object, e As EventArgs) Handles dateDesde.EditValueChanged
        Actualizar()
    End Sub

    Private Sub dateHasta_EditValueChanged(sender As Object, e As EventArgs) Handles dateHasta.EditValueChanged
        Actualizar()
    End Sub

    Private Sub btnAprobTecnico_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobTecnico.ItemClick
        Aprobar()
    End Sub

    ''' <summary>
    ''' Opens the dialog only while btnAprobTecnico has Visibility 0, which Valida_Usuario leaves
    ''' only for module 5004. The row's TICKET must also be above 0.
    ''' </summary>
    Public Sub Aprobar()
        Dim Dialogo As Man_Incidente_Ticket_Edit

        If btnAprobTecnico.Visibility = 0 Then
            If gvPrincipal.GetFocusedRowCellValue("TICKET") > 0 Then
                Dialogo = New Man_Incidente_Ticket_Edit
                Dialogo.Id_Registro = CInt(gvPrincipal.GetFocusedRowCellValue("TICKET"))
                Dialogo.TBTicket = TB

                If Idmodulo = 30 Then
                    Dialogo.From_Aprob_Tecnico = "0"
                Else
                    Dialogo.From_Aprob_Tecnico = "1"
                End If
                Dialogo.Activo = activo
                Dialogo.ShowDialog()
                Actualizar()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts with activo False, then routes by module. 5004 turns activo on and goes to Aprobar,
    ''' the listed modules go to Editar, and any other module ignores the double-click.
    ''' </summary>
    Private Sub gcPrincipal_DoubleClick(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        activo = False
        Select Case Idmodulo
            Case 22 'Gerente
                Editar()
            Case 28 'Oficina
                Editar()
            Case 5004
                activo = True
                Aprobar()
            Case 30 'Tecnico Ticket
                Editar()

            Case 26
                Editar()
        End Select
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnUpdate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdate.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
End Class
