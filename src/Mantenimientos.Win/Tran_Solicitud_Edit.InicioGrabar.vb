' Drives an editing form for a Solicitud: Inicio loads the unit list and then either prepares a
' blank record, optionally prefilled from Filas, or loads an existing one and sets the window
' title and enabled buttons from its flags and state code. Products are added through a product
' picker and removed by code, and each change touches both TB and TB_Dist, whose rows are matched
' by codigo_producto. Grabar validates, asks for confirmation, then calls Grabar_Solicitud to copy
' the form and both tables into BE before creating or updating through Compra_Solicitud_BL. After
' a first successful save the new id is stored and Inicio runs again, so the form reloads as an
' existing record.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Tran_Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Inicio()
        Try
            Valida_Usuario()
            TB_UM = Unidad_Medida_BL.ListaCB
            cbUM.DataSource = TB_UM

            ' An _Id_Registro of 0 selects the new-record path, and loading with id 0 gives TB and
            ' TB_Dist their columns with no saved rows.
            If _Id_Registro = 0 Then
                btnImprimir.Enabled = False
                deFecha.EditValue = Now
                deFechaEntrega.EditValue = Now
                Me.Text = "Solicitud"
                TB = Compra_Solicitud_BL.Listar_Todos_Detalles(0)
                TB_Dist = Compra_Solicitud_BL.Listar_Todos_Detalles_Distribuciones(0, "")
                ' Prefilled rows get a TB line only and no TB_Dist line, unlike products added
                ' through Producto.
                If IsNothing(_Filas) = False Then
                    For Each row In Filas
                        Dim T1 As DataRow = TB.NewRow
                        T1("codigo_producto") = row("codigo_producto")
                        T1("descripcion_articulo") = row("producto")
                        T1("marca") = ""
                        T1("flag_inafecto") = row("flag_inafecto")
                        ' Negative balances are turned positive, so a saldo of -3 requests 3 and a
                        ' saldo of 4 requests 4.
                        T1("cantidad_solicitada") = IIf(row("saldo") < 0, row("saldo") * -1, row("saldo"))
                        T1("codigo_unimed") = row("codigo_unimed")
                        T1("obs_item") = ""
                        T1("codigo_compra") = row("codigo_compra")
                        TB.Rows.Add(T1)
                    Next
                End If
            Else
                btnImprimir.Enabled = True
                BE = Compra_Solicitud_BL.Obtener_Cabecera(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                Numero_Solicitud = BE.Numero_Solicitud
                busTrabajador.Codigo = BE.IdPersona
                deFecha.EditValue = BE.Fecha_Solicitud
                ' The number is zero-padded to seven digits, so 42 gives "Solicitud N°
                ' 001-0000042".
                Me.Text = "Solicitud N° 001-" & BE.Numero_Solicitud.ToString("0000000")
                ' The suffixes below are checked one by one and appended in turn, so a record can
                ' show several, for example " - Aprobado - Rechazado".
                If BE.Codigo_Estado = "05" Then
                    Me.Text = Me.Text & " - Anulado"
                End If
                If BE.Flag_Aprobado = "S" Then
                    Me.Text = Me.Text & " - Aprobado"
                End If
                If BE.Flag_Recepcionado = "S" Then
                    Me.Text = Me.Text & " - Recepcionado"
                End If
                If BE.Flag_Rechazado = "S" Then
                    Me.Text = Me.Text & " - Rechazado"
                End If
                If BE.Codigo_Estado = "06" Then
                    Me.Text = Me.Text & " - En Proceso"
                End If
                If BE.Codigo_Estado = "10" Then
                    Me.Text = Me.Text & " - Atendida"
                End If
                TB = Compra_Solicitud_BL.Listar_Todos_Detalles(_Id_Registro)
                TB_Dist = Compra_Solicitud_BL.Listar_Todos_Detalles_Distribuciones(_Id_Registro, "")
                ' This branch needs both Flag_Aprobado and Flag_Rechazado set to "S" and
                ' re-enables editing; because it comes first, the ElseIf that disables editing for
                ' any of those flags is skipped in that case.
                If _Flag_Recepcion = False And BE.Flag_Aprobado = "S" And BE.Flag_Rechazado = "S" And BE.Flag_Recepcionado <> "S" And BE.Codigo_Estado <> "05" Then
                    btnReEnviar.Visible = IIf(UsuarioBL.EsAccesible(General.ePrograma.MODULO_COMPRAS_SOLICITUD, Definiciones.eTipoAcceso.ReEnviar), True, False)
                    btnGrabar.Enabled = True
                    btnAgregar.Enabled = True
                    btnEditar.Enabled = True
                    btnEliminar.Enabled = True
                ElseIf BE.Codigo_Estado = "05" Or BE.Flag_Aprobado = "S" Or BE.Flag_Recepcionado = "S" Or BE.Flag_Rechazado = "S" Then
                    btnGrabar.Enabled = False
                    btnAgregar.Enabled = False
                    btnEditar.Enabled = False
                    btnEliminar.Enabled = False
                End If
                ' This runs after the enable/disable block and, in reception mode, can enable the
                ' edit buttons again for an approved record that is not yet received, rejected or
                ' in state "05".
                If _Flag_Recepcion = True And BE.Flag_Aprobado = "S" And BE.Flag_Recepcionado <> "S" And BE.Flag_Rechazado <> "S" And BE.Codigo_Estado <> "05" Then
                    btnAgregar.Enabled = True
                    btnEditar.Enabled = True
                    btnEliminar.Enabled = True
                    btnRecepcionar.Visible = IIf(UsuarioBL.EsAccesible(General.ePrograma.MODULO_COMPRAS_SOLICITUD_RECEPCION, Definiciones.eTipoAcceso.RECEPCIONAR), True, False)
                    btnRechazar.Visible = IIf(UsuarioBL.EsAccesible(General.ePrograma.MODULO_COMPRAS_SOLICITUD_RECEPCION, Definiciones.eTipoAcceso.RECHAZAR), True, False)
                ElseIf _Flag_Recepcion = True And BE.Flag_Aprobado = "S" And BE.Flag_Recepcionado = "S" And BE.Flag_Rechazado <> "S" And BE.Codigo_Estado <> "05" Then
                    Dim CantidadProforma As Decimal = 0
                    Dim CantidadAtendida As Decimal = 0
                    For Each row As DataRow In TB.Rows
                        CantidadProforma += row("cantidad_proforma")
                        CantidadAtendida += row("cantidad_atendida")
                    Next
                    If CantidadProforma = 0 And CantidadAtendida = 0 Then
                        btnExtornar.Visible = IIf(UsuarioBL.EsAccesible(General.ePrograma.MODULO_COMPRAS_SOLICITUD_RECEPCION, Definiciones.eTipoAcceso.EXTORNAR), True, False)
                    End If
                End If
            End If
            ' The grid is rebound on every call, including the reload Grabar triggers after a
            ' first save.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Eliminar()
        ' Works on the focused grid row; with no product code there, only the error alert is
        ' shown.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Eliminar"
            msg.Mensaje = "Eliminar el Producto : " & GridView2.GetFocusedRowCellValue("descripcion_articulo")
            msg.ShowDialog()
            ' Tag "1" and Respuesta True together mean the dialog closed with a confirmation.
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then
                    Dim DesArticulo As String = GridView2.GetFocusedRowCellValue("descripcion_articulo")
                    ' Every row with the focused product code is removed from both tables, so a
                    ' product and all its distributions go together.
                    Dim Filas() As DataRow = TB.Select("codigo_producto='" & GridView2.GetFocusedRowCellValue("codigo_producto") & "'")
                    Dim Filas_Dist() As DataRow = TB_Dist.Select("codigo_producto='" & GridView2.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each row In Filas
                        row.Delete()
                    Next
                    For Each row In Filas_Dist
                        row.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & DesArticulo, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' AcceptChanges runs on every path, including cancel, and makes the deleted rows leave the
        ' tables instead of staying marked as Deleted.
        TB_Dist.AcceptChanges()
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
    End Sub
    Sub Exportar()
        Dim Archivo As String
        ' GetTempFileName creates a temp file, and the suffix gives a new path beside it, which is
        ' where the grid is exported.
        Archivo = My.Computer.FileSystem.GetTempFileName & "_Solicitud.xls"
        GridView2.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the system associates with .xls.
        Process.Start(Archivo)
    End Sub
    Sub Producto()
        Dim Producto_Edit As New Tran_Productos_Edit
        Producto_Edit.Flag_Partida = False
        Producto_Edit.ShowDialog()

        ' Only a picker closed with Tag "1" changes anything; any other close leaves both tables
        ' as they were.
        If Producto_Edit.Tag = "1" Then
            For Each row As DataRow In Producto_Edit.Filas
                Dim Fila() As DataRow = TB.Select("codigo_producto='" & row("codigo_producto") & "'")
                ' A product already in TB is raised by exactly 1 on each matching row, whatever
                ' quantity was picked, and gets no new distribution line; existing 5 plus a pick
                ' of 3 gives 6.
                If Fila.Length > 0 Then
                    For Each r In Fila
                        r("cantidad_solicitada") += 1
                    Next
                Else
                    Dim T1 As DataRow = TB.NewRow
                    T1("codigo_producto") = row("codigo_producto")
                    T1("descripcion_articulo") = row("producto")
                    T1("marca") = ""
                    T1("flag_inafecto") = row("flag_inafecto")
                    T1("cantidad_solicitada") = row("cantidad")
                    T1("codigo_unimed") = row("codigo_unimed")
                    T1("obs_item") = ""
                    T1("codigo_compra") = row("codigo_compra")
                    TB.Rows.Add(T1)

                    ' Each new product gets a single distribution line carrying its full quantity,
                    ' with the picker's warehouse, project 0 and the delivery date picked for it.
                    Dim D1 As DataRow = TB_Dist.NewRow
                    D1("secuencia") = 1
                    D1("codigo_producto") = row("codigo_producto")
                    D1("partida") = Producto_Edit.Partida
                    ' Val reads the leading number of the warehouse code, and text without one
                    ' becomes 0.
                    D1("idalmacen") = Val(Producto_Edit.Codigo_almacen)
                    D1("cantidad_solicitada") = row("cantidad")
                    D1("centro_costo") = ""
                    D1("idproyecto") = 0
                    D1("fecha_entrega") = Producto_Edit.Fecha_entrega
                    D1("idcentrogestion") = ""
                    TB_Dist.Rows.Add(D1)
                End If
            Next
            GridView2.RefreshData()
            GridView2.BestFitColumns()
        End If
    End Sub
    Sub Grabar()
        Try
            ' Commits any cell still being edited in the grid, so the checks below see the value
            ' the user typed.
            GridView2.UpdateCurrentRow()
            If Validar_Cabecera() = False Then
                Exit Sub
            End If
            ' Saving stops at the first failed check: an empty TB, or any line whose requested
            ' quantity is 0.
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar la Solicitud", "error", My.Resources.problema)
                Exit Sub
            End If
            For Each Fila As DataRow In TB.Rows
                If Fila("cantidad_solicitada") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
                Dim fila2() As DataRow = TB_Dist.Select("codigo_producto='" & Fila("codigo_producto") & "'")
            Next
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Solicitud"
            msg.Mensaje = "¿Desea Grabar la Solicitud?"
            msg.ShowDialog()
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then
                    ' BE is filled before either branch, so both Nuevo and Actualiza receive the
                    ' current form values and lines.
                    Grabar_Solicitud()
                    If _Id_Registro = 0 Then
                        ' A returned id above 0 counts as success; storing it in _Id_Registro and
                        ' calling Inicio reloads the saved record with its number, title suffixes
                        ' and button states.
                        Dim IdSolicitud As Integer = Compra_Solicitud_BL.Nuevo(BE, TB_Dist)
                        If IdSolicitud > 0 Then
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Solicitud", "Ok", My.Resources.ok)
                            _Id_Registro = IdSolicitud
                            Me.Tag = "SOLICITUD-" & _Id_Registro
                            Inicio()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo la Solicitud", "error", My.Resources.problema)
                        End If
                    Else
                        ' The update path passes Nothing where the create path passes TB_Dist.
                        If Compra_Solicitud_BL.Actualiza(BE, Nothing) = True Then
                            AlertControl1.Show(Me, "Solicitud Actualizada", "Se actualizo la Solicitud", "Ok", My.Resources.ok)
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo la Solicitud", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Grabar_Solicitud()
        BE.IdSolicitud = _Id_Registro
        BE.IdAuditoria = IdAuditoria
        BE.Fecha_Solicitud = deFecha.EditValue
        ' Without a selected worker both the person id and Tipo_Persona are 0; with one,
        ' Tipo_Persona is 3.
        If busTrabajador.Codigo = Nothing Then
            BE.IdPersona = 0
            BE.Tipo_Persona = 0
        Else
            BE.IdPersona = busTrabajador.Codigo
            BE.Tipo_Persona = 3
        End If
        BE.Observacion = txtComentario.EditValue

        Dim DET As Compra_Solicitud_BE.DetalleBE
        Dim LISTA_DET As New List(Of Compra_Solicitud_BE.DetalleBE)
        For Each FILA As DataRow In TB.Rows
            DET = New Compra_Solicitud_BE.DetalleBE
            DET.Codigo_Producto = FILA("codigo_producto")
            DET.Descripcion_Articulo = FILA("descripcion_articulo")
            DET.Marca = FILA("marca")
            DET.Flag_InAfecto = FILA("flag_inafecto")
            ' Format with "n4" rounds the quantity to four decimals through its text form, so
            ' 2.123456 becomes 2.1235.
            DET.Cantidad_Solicitada = Format(FILA("cantidad_solicitada"), "n4")
            DET.Codigo_UniMed = Trim(FILA("codigo_unimed"))
            DET.Obs_Item = FILA("obs_item")
            LISTA_DET.Add(DET)
            ' Distribution sequences are renumbered from 1 for each product in table order,
            ' whatever secuencia the rows hold.
            Dim SEC As Integer = 0
            Dim LISTA_DIST As New List(Of Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE)
            Dim DIST As Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE
            ' Distributions are attached to their line by the same codigo_producto match used in
            ' Eliminar and Producto.
            Dim Filas_Dist() As DataRow = TB_Dist.Select("codigo_producto='" & FILA("codigo_producto") & "'")
            For Each FILA2 In Filas_Dist
                DIST = New Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE
                SEC += 1
                DIST.Secuencia = SEC
                DIST.Partida = Trim(FILA2("partida"))
                DIST.IdAlmacen = FILA2("idalmacen")
                DIST.Centro_Costo = Trim(FILA2("centro_costo"))
                DIST.IdProyecto = FILA2("idproyecto")
                DIST.Fecha_Entrega = FILA2("fecha_entrega")
                DIST.Cantidad_Solicitada = Format(FILA2("cantidad_solicitada"), "n4")
                DIST.IdCentroGestion = Trim(FILA2("idcentrogestion"))
                LISTA_DIST.Add(DIST)
            Next
            ' Each line gets its own distribution list, and BE.Detalles is replaced with the newly
            ' built list on every call.
            DET.Distribuciones = LISTA_DIST
        Next
        BE.Detalles = LISTA_DET
    End Sub
End Class
