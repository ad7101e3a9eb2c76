' Backs a form that lists plans in a principal grid and edits their detail rows in a second grid
' bound to TBDetalle, which is then saved through BL. Loading runs on the hiloDatos background
' worker: actualizar shows the progress item and disables controls, DoWork runs actualizar_inicio,
' and completion runs actualizar_fin, which re-enables controls and either binds DS.Tables(0) or
' reports msg_error. Clicking the principal grid builds placeholder detail rows for the focused
' plan when none exist, and clicking a temporada cell opens ProductoBA, whose returned rows
' replace that model's rows in TBDetalle. Grabar picks create or update from EsEdicion and, on
' success, sets Tag to 1 and closes, the same Tag convention this form checks on its own dialogs.
Imports TelviZo.BusinessLogic
Partial Public Class Planeamiento_BA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens Liquidaciones modally and reloads through actualizar only when the dialog set its Tag
    ''' to "1"; a cancelled dialog changes nothing here.
    ''' </summary>
    Sub nuevo()
        Dim M As New Liquidaciones
        M.ShowDialog()
        If M.Tag = "1" Then
            actualizar()
        End If
    End Sub
    ''' <summary>
    ''' EsEdicion "N" creates the detail with BL.CrearBA for IdPlan; any other value updates with
    ''' BL.ActualizarPlanBA, passing tipoEdicion and the accumulated deleted ids. AcceptChanges runs
    ''' only after a True result, so a failed save keeps the row states of TBDetalle for another
    ''' attempt.
    ''' </summary>
    Sub Grabar()
        Dim v As Boolean
        If EsEdicion = "N" Then
            v = BL.CrearBA(TBDetalle, IdPlan, 0)
            If v Then
                TBDetalle.AcceptChanges()
                AlertControl1.Show(Me, "Actualizacion de Registro", "Los cambios se guardaron Satisfactoriamente", "Ok", My.Resources.ok)
            End If
        Else
            ' The "0" is appended only when ids were collected, so an update with no deletions
            ' sends an empty string.
            If idEliminadas <> "" Then
                idEliminadas = idEliminadas & "0"
            End If
            v = BL.ActualizarPlanBA(TBDetalle, tipoEdicion, idEliminadas)
            If v Then
                TBDetalle.AcceptChanges()
                AlertControl1.Show(Me, "Actualizacion de Registro", "Los cambios se guardaron Satisfactoriamente", "Ok", My.Resources.ok)
            End If
        End If
        ' Tag is set to 1 and the form closes only when the save returned True.
        If v Then
            Tag = 1
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Only when Roles contains "BRAND MANAGER" does ProductoBA open for the focused detail row,
    ''' receiving TBDetalle, Roles and the current idEliminadas. The dialog's idEliminadas is copied
    ''' back only when it returns Tag "1", so cancelling leaves this form's list as it was.
    ''' </summary>
    Sub editar()
        Dim v As Boolean
        v = Roles.Contains("BRAND MANAGER")
        If v Then
            Dim B As New ProductoBA
            B.idplanBA = gvDetalle.GetFocusedRowCellValue("idplan_ba")
            B.TBCodigos = TBDetalle
            B.Roles = Roles
            B.idEliminadas = idEliminadas
            B.ShowDialog()
            v = B.Tag = "1"
            If v Then
                idEliminadas = B.idEliminadas
            End If
        End If
    End Sub
    Sub anular()
        Dim v As Boolean
        ' The confirmation is offered only when the focused principal row's codigo_estado differs
        ' from "05"; for "05" rows the method returns without asking.
        v = gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05"
        If v Then
            Dim M As New Mensaje_Confirmacion
            M.Titulo = "Pregunta"
            M.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            M.ShowDialog()
            v = M.Respuesta
            If v Then
            End If
        End If
    End Sub
    ''' <summary>
    ''' The focused detail row must have an idplan_ba, but the deletion then covers every row of
    ''' TBDetalle whose ok column is true, not only the focused one.
    ''' </summary>
    Sub eliminar()
        Dim v As Boolean
        v = gvDetalle.GetFocusedRowCellValue("idplan_ba") <> Nothing
        If v Then
            txtFactorImportacion.Focus()
            Dim M As New Mensaje_Confirmacion
            M.Titulo = "Pregunta"
            M.Mensaje = "¿Esta seguro de eliminar los registro seleccionado ?"
            M.ShowDialog()
            v = M.Respuesta
            If v Then
                Dim dr As DataRow
                ' A filter of ok=true selects only rows where the boolean is True; rows with ok
                ' null or False are left alone.
                Dim eliminar As DataRow() = TBDetalle.Select("ok=true")
                For Each dr In eliminar
                    BL.Eliminar(dr("idplan").ToString(), dr("idplan_ba").ToString())
                    ' Each checked row is removed in storage by BL.Eliminar first, then Delete
                    ' marks it in the table; non-Added rows stay as Deleted until the next
                    ' AcceptChanges, such as the one in Grabar or before ProductoBA opens.
                    dr.Delete()
                Next
            End If
        End If
    End Sub
    Sub exportar()
        ' GetTempFileName returns a new temp path and the suffix makes a separate path ending in
        ' .xls, e.g. "tmp1A.tmp_datos.xls", so Process.Start opens it with whatever program is
        ' associated with .xls files.
        Dim ruta As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        gvDetalle.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(ruta)
    End Sub
    Sub auditoria()
        ' A focused detail row without an idauditoria shows the selection alert instead of opening
        ' the audit view.
        If gvDetalle.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvDetalle.GetFocusedRowCellValue("idauditoria"))
        Else : AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' With EsEdicion and esImportacionDesdeExcel both "S", TBDetalle is reloaded synchronously
    ''' before the background load; in every case the progress item is shown, controls are disabled
    ''' and hiloDatos starts. RunWorkerAsync throws if the worker is still busy, so
    ''' bloqueaBotones(False) is applied first to keep the tagless bar buttons from starting a
    ''' second run.
    ''' </summary>
    Sub actualizar()
        If EsEdicion = "S" And esImportacionDesdeExcel = "S" Then
            TBDetalle = BL.TraerPlanBA(IdPlan, NroFase, 0)
            ' DataTable.Select returns a DataRow array, so the grid shows a snapshot ordered by
            ' codigo_padre; rows added to TBDetalle later are not displayed until the grid is
            ' rebound.
            gcDetalle.DataSource = TBDetalle.Select("", "codigo_padre ASC")
            gvDetalle.BestFitColumns()
        End If
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' sw True enables and False disables the editors, buttons and UC_Buscador_Nuevo that are
    ''' direct children of GroupControl1, plus the large bar buttons of BarManager1; controls nested
    ''' deeper are not visited.
    ''' </summary>
    Sub bloqueaBotones(ByVal sw As Boolean)
        'desabilitamos los botones 
        For Each nControl As Object In Me.GroupControl1.Controls
            If TypeOf nControl Is DevExpress.XtraEditors.LookUpEdit _
                Or TypeOf nControl Is DevExpress.XtraEditors.SimpleButton _
                Or TypeOf nControl Is DevExpress.XtraEditors.DateEdit _
                Or TypeOf nControl Is DevExpress.XtraEditors.SpinEdit _
                Or TypeOf nControl Is DevExpress.XtraEditors.TextEdit Then
                nControl.enabled = sw
            End If
            If TypeOf nControl Is UC_Buscador_Nuevo Then
                nControl.enabled = sw
            End If

        Next
        'desabilitamos los menu del ribon

        For Each nControl As Object In Me.BarManager1.Items
            If TypeOf nControl Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' In this late-bound comparison, an unset Tag equals "", so a bar button is
                ' excluded from toggling only by giving it a non-empty Tag.
                If nControl.tag = "" Then
                    nControl.enabled = sw
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs on the hiloDatos worker thread; any exception is stored in msg_error rather than
    ''' raised, so actualizar_fin can report it on the UI thread.
    ''' </summary>
    Sub actualizar_inicio()
        Try
            If EsEdicion = "z" And esImportacionDesdeExcel = "S" Then
                TBDetalle = BL.TraerPlanBA(IdPlan, NroFase, 0)
                gcDetalle.DataSource = TBDetalle.Select("", "codigo_padre ASC")
                gvDetalle.BestFitColumns()
            End If
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the worker completes, restoring the controls first. msg_error is cleared after it
    ''' is shown so the next load starts without a stale error; without an error the principal grid
    ''' is bound to DS.Tables(0).
    ''' </summary>
    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = DS.Tables(0)
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Each bar button handler delegates to one action method, so the same actions can be run from
    ''' code; the Nuevo button saves through Grabar.
    ''' </summary>
    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Grabar()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' DoWork runs on a pool thread while RunWorkerCompleted is raised on the thread that called
    ''' RunWorkerAsync, which is why grid binding and control state changes sit in actualizar_fin.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.Click
        VerDetalle()
    End Sub

    ''' <summary>
    ''' cboLinea's source and value are cleared before the new lines for cboCategoria are loaded, so
    ''' a line from the previous category cannot stay selected and an error leaves the combo empty
    ''' with an alert.
    ''' </summary>
    Public Sub Cargar_Linea()
        Try
            cboLinea.Properties.DataSource = Nothing
            cboLinea.EditValue = Nothing

            TB_Linea = FamiliaLinea_BL.Lista_CB2(cboCategoria.EditValue, False, True)
            cboLinea.Properties.DataSource = TB_Linea

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the focused plan's keys, points TBDetalle at DS.Tables(1), generates placeholder rows
    ''' when no detail row matches sublinea, categoria, linea, temporada and marca, and then shows
    ''' the plan's rows in the detail grid.
    ''' </summary>
    Private Sub VerDetalle()
        Dim subcategoria As String
        Dim i As Integer
        Dim iNumero_modelos As Integer = gvPrincipal.GetFocusedRowCellValue("nro_modelos")
        Dim iNumero_colores As Integer = gvPrincipal.GetFocusedRowCellValue("nro_colores")
        Dim categoria As String = gvPrincipal.GetFocusedRowCellValue("categoria")
        Dim iNumero_estilos As Integer
        Dim iContador As Integer
        'datos por el cual filtrare para saber cual ba es el adecuado
        Dim linea As String = gvPrincipal.GetFocusedRowCellValue("linea")
        subcategoria = gvPrincipal.GetFocusedRowCellValue("sublinea")
        Dim temporada As String = gvPrincipal.GetFocusedRowCellValue("temporada")
        Dim pvp_publico As String = gvPrincipal.GetFocusedRowCellValue("pvp_publico")
        Dim marca As String = gvPrincipal.GetFocusedRowCellValue("marca")
        'proceso que determia cual es el mayor de los dos para  considerarlo 
        If iNumero_colores > iNumero_modelos Then
            iNumero_estilos = iNumero_colores
        Else : iNumero_estilos = iNumero_modelos
        End If

        'buscamos si para esta linea  subcategoria categoria  marca ya tenemos un BA creado
        Dim Resultado = From dataRow In DS.Tables(2) _
                    Where dataRow.Item("subcategoria") = subcategoria _
                    And dataRow.Item("categoria") = categoria _
                    And dataRow.Item("linea") = linea _
                    And dataRow.Item("temporada") = temporada _
                    And dataRow.Item("marca") = marca _
                    Order By dataRow.Item("subcategoria") _
                    Select dataRow

        Dim Numero_Resultados As Integer = Resultado.AsDataView.Count
        TBDetalle = DS.Tables(1)
        'aqui verifica si ya esa categoria subcategoria tiene detalle
        Dim existeBA = From dataRow In TBDetalle _
                       Where dataRow.Item("sublinea") = subcategoria _
                       And dataRow.Item("categoria") = categoria _
                       And dataRow.Item("linea") = linea _
                       And dataRow.Item("temporada") = temporada _
                       And dataRow.Item("marca") = marca _
                       Order By dataRow.Item("subcategoria") _
                       Select dataRow

        i = 0 'marcador de generador de codigos 
        ' Generates iNumero_modelos × iNumero_estilos rows: 3 models and 5 colours make 15 rows,
        ' codigo_padre CODIGO_PADRE1 to CODIGO_PADRE3, each with ESTILO1 to ESTILO5, COLOR1 to
        ' COLOR5 and so on. Zero models produce no rows.
        If existeBA.AsDataView.Count = 0 Then
            For desde = 1 To iNumero_modelos
                For iContador = 1 To iNumero_estilos
                    Dim dr As DataRow
                    dr = TBDetalle.NewRow

                    dr("categoria") = categoria
                    dr("linea") = linea
                    dr("sublinea") = subcategoria
                    dr("temporada") = temporada
                    dr("marca") = marca
                    dr("subcategoria") = "SUBCATEGORIA" & iContador.ToString
                    ' Decimal.Parse uses the current culture and throws a FormatException when
                    ' pvp_publico is not a number.
                    dr("pvp_publico") = Decimal.Parse(pvp_publico)
                    dr("coleccion") = "COLECCION" & iContador.ToString
                    dr("canal") = "CANAL" & iContador.ToString
                    dr("codigo_padre") = "CODIGO_PADRE" & desde.ToString
                    dr("nombre_estilo") = "ESTILO" & iContador.ToString
                    dr("raya_print_solido") = "RAYA"
                    dr("descripcion") = "DESCRIPCION" & iContador.ToString
                    dr("material") = "MATERIAL" & iContador.ToString
                    dr("Color") = "COLOR" & iContador.ToString
                    TBDetalle.Rows.Add(dr)
                    ' AcceptChanges after each row marks the placeholders Unchanged, so they carry
                    ' no Added state into later change tracking.
                    TBDetalle.AcceptChanges()
                Next
            Next
        End If

        ' The grid filter uses only categoria and sublinea, so rows for other lines, seasons or
        ' brands that share this pair are shown too.
        Dim Resultado1 = From dataRow In TBDetalle _
               Where dataRow.Item("categoria") = categoria _
                And dataRow.Item("sublinea") = subcategoria _
               Order By dataRow.Item("modelo") _
               Select dataRow
        gcDetalle.DataSource = Resultado1.AsDataView

        gvDetalle.BestFitColumns()
    End Sub
    ''' <summary>
    ''' Only a click in the temporada column opens ProductoBA, prefilled from the focused detail
    ''' row, with an empty TBCodigos table for the dialog to fill and an empty Id_Registro.
    ''' </summary>
    Private Sub gvDetalle_RowCellClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gvDetalle.RowCellClick
        If e.Column.FieldName = "temporada" Then
            Dim FrmProducto As New ProductoBA
            FrmProducto.Codigo_padre = gvDetalle.GetFocusedRowCellValue("codigo_padre")
            FrmProducto.sublinea = gvDetalle.GetFocusedRowCellValue("sublinea")
            FrmProducto.coleccion = gvDetalle.GetFocusedRowCellValue("coleccion")
            FrmProducto.Categoria = gvDetalle.GetFocusedRowCellValue("categoria")
            FrmProducto.subCategoria = gvDetalle.GetFocusedRowCellValue("subcategoria")
            FrmProducto.linea = gvDetalle.GetFocusedRowCellValue("linea")
            FrmProducto.material = gvDetalle.GetFocusedRowCellValue("material")
            FrmProducto.temporada = gvDetalle.GetFocusedRowCellValue("temporada")
            FrmProducto.marca = gvDetalle.GetFocusedRowCellValue("marca")
            FrmProducto.Color = gvDetalle.GetFocusedRowCellValue("color")
            FrmProducto.talla = gvDetalle.GetFocusedRowCellValue("talla")
            FrmProducto.Id_Registro = ""
            ' This AcceptChanges also commits earlier deletions, so rows marked by eliminar leave
            ' TBDetalle before the dialog opens.
            TBDetalle.AcceptChanges()


            'donde mandamos la tabla para el llenado del grid  
            FrmProducto.TBCodigos = New DataTable

            FrmProducto.ShowDialog()
            If FrmProducto.Tag = "1" Then
                Dim sublinea As String
                Dim pvp_publico As String
                Dim categoria As String
                Dim linea As String
                Dim modelo As String
                Dim marca As String

                ' The focused detail row's codigo_padre becomes the modelo key, while the other
                ' keys come from the focused principal row.
                modelo = gvDetalle.GetFocusedRowCellValue("codigo_padre")
                sublinea = gvPrincipal.GetFocusedRowCellValue("sublinea")
                pvp_publico = gvPrincipal.GetFocusedRowCellValue("pvp_publico")
                categoria = gvPrincipal.GetFocusedRowCellValue("categoria")
                linea = gvPrincipal.GetFocusedRowCellValue("linea")
                sublinea = gvPrincipal.GetFocusedRowCellValue("sublinea")
                marca = gvPrincipal.GetFocusedRowCellValue("marca")
                ' Rows already stored for this linea, categoria, marca, sublinea and modelo are
                ' removed before the dialog's rows are added, so editing a model again replaces
                ' its rows instead of duplicating them; Rows.Remove drops them at once with no
                ' Deleted state.
                Dim eliminar As DataRow() = TBDetalle.Select("linea='" & linea & "' and categoria ='" & categoria & "' and  marca ='" & marca & "' and subLinea='" & sublinea & "' and  modelo ='" & modelo & "'")
                For Each dr As DataRow In eliminar
                    TBDetalle.Rows.Remove(dr)
                Next
                'borramos el renglon antes de crealo 
                TBDetalle.AcceptChanges()
                ' Each returned row provides codigo_padre, descripcion, color and talla, while the
                ' rest comes from the dialog or the principal row. If CODIGO_PADRE2 was focused
                ' and the dialog returns 4 rows, 4 rows with modelo CODIGO_PADRE2 are added, and
                ' the next edit finds exactly those rows.
                For Each dr As DataRow In FrmProducto.TBCodigos.Rows
                    Dim nr As DataRow
                    nr = TBDetalle.NewRow

                    nr("categoria") = categoria
                    nr("linea") = linea

                    nr("sublinea") = FrmProducto.sublinea
                    nr("temporada") = FrmProducto.temporada
                    nr("marca") = FrmProducto.marca
                    nr("subcategoria") = FrmProducto.subCategoria

                    nr("pvp_publico") = Decimal.Parse(pvp_publico)
                    nr("coleccion") = FrmProducto.coleccion
                    nr("codigo_padre") = dr("codigo_padre")
                    nr("modelo") = modelo
                    nr("raya_print_solido") = "RAYA"
                    nr("descripcion") = dr("descripcion")
                    nr("material") = FrmProducto.material
                    nr("Color") = dr("color")
                    'jalamos las tallas 
                    nr("tallas") = dr("talla")

                    TBDetalle.Rows.Add(nr)
                    TBDetalle.AcceptChanges()

                Next

                ' The grid is narrowed to the edited modelo so the user sees the rows that were
                ' just generated.
                Dim ResultadoLinea = From dataRow In TBDetalle _
                      Where dataRow.Item("modelo") = modelo _
                      Order By dataRow.Item("modelo") _
                      Select dataRow
                gcDetalle.DataSource = ResultadoLinea.AsDataView
                gvDetalle.BestFitColumns()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the key code unchanged when it is 26 or less, treating it as a control key such as 8
    ''' or 13, or when its character is a digit; anything else becomes 0 because InStr returns 0
    ''' when the character is not found. For example 53 ("5") stays 53 and 65 ("A") becomes 0.
    ''' </summary>
    Function Numeros(Tecla As Integer) As Integer
        Dim Acepta As String = "0123456789" 'VALORES ACEPTADOS
        If Tecla > 26 Then 'No verifica las teclas especiales
            If InStr(Acepta, Chr(Tecla)) = 0 Then
                Tecla = 0
            End If
        End If
        Return Tecla

    End Function
End Class
