' Windows form that shows the stock ledger (kardex) for one product and warehouse over a date
' range, and can trigger a server-side recalculation of that ledger. A search copies the filter
' controls into the class fields, and BackgroundWorker1 runs Buscar_Inicio off the UI thread to
' fill Tb with running unit and value balances. Buscar_Fin then binds Tb to the grid on the UI
' thread. A recalculation follows the same pattern through BackgroundWorker2, Recalcular_Inicio
' and Recalcular_Fin, and reloads the grid on success. The two workers are mutually exclusive:
' every entry point refuses to start while either one is busy, because both share the filter
' fields, Msje_Error and the toolbar state.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

''' <summary>
''' The caller may set Costos, Codigo_Almacen, Id_Registro and the dates before the form loads so
''' that it opens already filtered. With Id_Registro set, Cargar_Datos runs the search right away.
''' </summary>
Public Class KardexProducto
    ''' <summary>
    ''' Currency code sent to the kardex query. Only Buscar sets it, so a recalculation does not use
    ''' or change it.
    ''' </summary>
    Private Codigo_Moneda As String
    ''' <summary>
    ''' Error text handed from the worker thread to the completion handler. An empty string means
    ''' the background step succeeded, so each *_Inicio method clears it first.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' Result table of the last search. Each search replaces it with a new table from
    ''' ConsultasStock_BL, so columns added to it never carry over between searches.
    ''' </summary>
    Private Tb As DataTable
    ''' <summary>
    ''' Result of the last recalculation call, read by Recalcular_Fin to pick the success or failure
    ''' alert.
    ''' </summary>
    Private Recalcular_Stock As Boolean
    Private BEsucursal As New Sucursal_BE

#Region " Exigibles "

    ''' <summary>
    ''' These backing fields are written on the UI thread before a worker starts and read inside the
    ''' worker, so they must not change while a worker is busy.
    ''' </summary>
    Private _Codigo_Almacen As Integer
    Private _Id_Registro As String
    Private _Fecha_Ini, _Fecha_Fin As Date
    Private _costos As Boolean

    ''' <summary>
    ''' Compared with eModulo.POS_Online in Exportar to choose between the configured export folder
    ''' and the temp folder.
    ''' </summary>
    Public Property idmodulo As Integer

    ''' <summary>
    ''' When True at load time, Cargar_Datos shows the cost columns and the btnCostos button and
    ''' retitles the form. It has no effect if set after Load.
    ''' </summary>
    Public Property Costos() As Boolean
        Get
            Return _costos
        End Get
        Set(ByVal value As Boolean)
            _costos = value
        End Set
    End Property

    Public Property Codigo_Almacen() As Integer
        Get
            Return _Codigo_Almacen
        End Get
        Set(ByVal value As Integer)
            _Codigo_Almacen = value
        End Set
    End Property

    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As String)
            _Id_Registro = value
        End Set
    End Property

    Public Property Fecha_Ini() As Date
        Get
            Return _Fecha_Ini
        End Get
        Set(ByVal value As Date)
            _Fecha_Ini = value
        End Set
    End Property

    Public Property Fecha_Fin() As Date
        Get
            Return _Fecha_Fin
        End Get
        Set(ByVal value As Date)
            _Fecha_Fin = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Closing while a worker runs asks for confirmation. Yes requests cancellation and lets the
    ''' form close, while No or Cancel keeps it open. Only the busy worker is checked, and
    ''' BackgroundWorker1 takes precedence.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker2.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar el Recalculo del Producto", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    Private Sub Con_Kardex_Producto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Cargar_Datos()
    End Sub

    ''' <summary>
    ''' Shown fires after Load, so this selection of the first currency overrides the "01" value
    ''' that Cargar_Datos assigned.
    ''' </summary>
    Private Sub Con_Kardex_Producto_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cbMoneda.ItemIndex = 0
    End Sub

    Private Sub btnReclacular_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReclacular.ItemClick
        Recalcular()
    End Sub

    ''' <summary>
    ''' Cancellation is reported only after Buscar_Inicio returns. A cancelled search still runs the
    ''' whole query, but its completion handler then skips Buscar_Fin.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
        e.Cancel = BackgroundWorker1.CancellationPending
    End Sub

    ''' <summary>
    ''' Skipping on cancel or disposal keeps Buscar_Fin from touching the grid and toolbar of a form
    ''' that is closing or gone.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        Buscar_Fin()
    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Recalcular_Inicio()
        e.Cancel = BackgroundWorker2.CancellationPending
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        Recalcular_Fin()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Shows or hides toolbar buttons from the user's rights on the stock-query program: Exportar
    ''' controls export, Eliminar controls recalculation and Ver controls opening the source
    ''' document. A failure in the permission lookup leaves the buttons as they are and shows an
    ''' alert.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Analisis_Consulta_Stock, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnReclacular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Analisis_Consulta_Stock, eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnVerDocumento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Analisis_Consulta_Stock, eTipoAcceso.Ver), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the currency and warehouse lists, sets default dates and applies permissions and cost
    ''' and credential column layouts. It refuses to run while either worker is busy.
    ''' </summary>
    Public Sub Cargar_Datos()
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        ElseIf BackgroundWorker2.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "error", My.Resources.problema)
            Exit Sub
        End If

        ValidaUsuario()

        Try
            'Cargamos Datos Varios
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            cbMoneda.EditValue = "01"

            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            ' A Codigo_Almacen of zero means no warehouse was passed in. The first list item is
            ' taken, then almacenPorDefecto may replace it with the configured branch's warehouse.
            If Codigo_Almacen = 0 Then
                cbAlmacen.ItemIndex = 0
                almacenPorDefecto()
            Else
                cbAlmacen.EditValue = Codigo_Almacen
            End If

            ' Default range runs from the first day of the current month to now. For example,
            ' loading on the 17th gives the 1st through the 17th.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now

            busProducto.Codigo = Nothing

            'Buscamos los datos parametrizados
            If Not _Id_Registro = "" Then
                ' Values passed in by the caller override the defaults above, and the search
                ' starts at once, still inside Load.
                deFechaInicio.EditValue = Fecha_Ini
                deFechaFin.EditValue = Fecha_Fin
                busProducto.Codigo = Id_Registro
                cbAlmacen.EditValue = Codigo_Almacen
                Buscar()
            End If


            ' Five cost columns and the costs button switch together, so the unvalued view hides
            ' every monetary figure.
            If Costos Then
                Me.Text = "Kardex por Producto Valorizado"

                ColCostoCompraUnitario.Visible = True
                colCostoTotalIngreso.Visible = True
                ColCostoTotalSalida.Visible = True
                ColSaldoCostoTotal.Visible = True
                colPrecioPromedio.Visible = True
                btnCostos.Visibility = BarItemVisibility.Always
            Else
                ColCostoCompraUnitario.Visible = False
                colCostoTotalIngreso.Visible = False
                ColCostoTotalSalida.Visible = False
                ColSaldoCostoTotal.Visible = False
                colPrecioPromedio.Visible = False
                btnCostos.Visibility = BarItemVisibility.Never
            End If

            personaliza()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the global CredencialSistema once per call. Other credentials fall through the Select
    ''' and leave the designer's column visibility untouched.
    ''' </summary>
    Public Sub personaliza()
        ' Only the RENVANOR credential shows the box, bottle, OD and seller columns.
        Dim m As eCredencial = CredencialSistema

        Select Case m
            Case eCredencial.RENVANOR
                colCajasIngreso.Visible = True
                colBotellasIngreso.Visible = True
                colCajasSalida.Visible = True
                colBotellasSalida.Visible = True

                ColCajasSaldo.Visible = True
                ColBotellasSaldo.Visible = True

                colOD.Visible = True
                colVendedor.Visible = True

                ' Buscar_Fin later assigns indexes 2 to 7 to the box and bottle columns after each
                ' search, so the column order seen after a search is set there.
                colOD.VisibleIndex = 6
                colVendedor.VisibleIndex = 7

        End Select
    End Sub

    ''' <summary>
    ''' Uses the "idsucursal" app setting to look up a branch and select its warehouse. A missing,
    ''' non-numeric or zero setting makes Val return 0 and keeps the current selection. A branch
    ''' whose idalmacen is 0 also leaves the selection unchanged.
    ''' </summary>
    Public Sub almacenPorDefecto()
        If Val(ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BEsucursal = Sucursal_BL.traerSucursalPorID(CInt(ConfigurationManager.AppSettings("idsucursal")))
            If BEsucursal.idalmacen <> 0 Then
                cbAlmacen.EditValue = BEsucursal.idalmacen
            End If
        End If
    End Sub

#Region " Buscar Kardex "

    ''' <summary>
    ''' Validates that no worker is busy and a product code is entered, snapshots the filter
    ''' controls into fields, then shows the progress item and disables the search and recalculation
    ''' buttons until Buscar_Fin re-enables them.
    ''' </summary>
    Public Sub Buscar()

        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla", "", My.Resources.problema)
            Exit Sub
        ElseIf BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "", My.Resources.problema)
            Exit Sub
        ElseIf busProducto.Codigo = Nothing Then 'Codigo Producto.
            AlertControl1.Show(Me, "Denegado", "Debe ingrear un código.", "", My.Resources.problema)
            busProducto.Focus()
            Exit Sub
        End If

        'Asignamos Valores
        Fecha_Ini = deFechaInicio.EditValue
        ' These assignments must happen before RunWorkerAsync, because Buscar_Inicio reads only
        ' the fields and never the controls, which belong to the UI thread.
        Fecha_Fin = deFechaFin.EditValue
        Id_Registro = busProducto.Codigo
        Codigo_Almacen = cbAlmacen.EditValue
        Codigo_Moneda = cbMoneda.EditValue

        BarEditItem1.Visibility = BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnReclacular.Enabled = False

        'Buscamos datos
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Any exception is stored in Msje_Error instead of being thrown, so
    ''' Buscar_Fin can report it on the UI thread.
    ''' </summary>
    Public Sub Buscar_Inicio()
        Msje_Error = ""
        Try
            'Traemos los datos
            Tb = ConsultasStock_BL.Kardex_Producto(Fecha_Ini, Fecha_Fin, Codigo_Almacen, Id_Registro, Codigo_Moneda)
            ' Extra column filled per row below with the product's unit-of-measure code, which
            ' Buscar_Fin needs to split quantities into boxes and bottles.
            Tb.Columns.Add("codigo_unimed", GetType(String))

            'Agregamos el saldo Total
            Dim Saldo_Valor As Decimal
            Dim Saldo_Unidades As Decimal
            Dim producto As New Producto_BE
            For Each r As DataRow In Tb.Rows
                ' Running balance in row order, with null Ingresos or Salidas counted as 0. For
                ' example, a row with Ingresos 10 gives saldo 10, and a next row with Ingresos
                ' null and Salidas 4 gives saldo 6. The balance starts at 0 for each search, so it
                ' depends on the query returning rows in ledger order.
                r("saldo") = Saldo_Unidades + (IIf(IsDBNull(r("Ingresos")), 0, r("Ingresos")) - IIf(IsDBNull(r("Salidas")), 0, r("Salidas")))
                Saldo_Unidades = Saldo_Unidades + (IIf(IsDBNull(r("Ingresos")), 0, r("Ingresos")) - IIf(IsDBNull(r("Salidas")), 0, r("Salidas")))

                ' One product lookup per row, so a long ledger means one business-layer call for
                ' every movement.
                producto = Producto_BL.Obtener(r("codigo"))
                r("codigo_unimed") = producto.Codigo_UniMed

                ' Same running-balance pattern for monetary value, using cIngresos and cSalidas
                ' and written into the costo column.
                r("costo") = Saldo_Valor + (IIf(IsDBNull(r("cIngresos")), 0, r("cIngresos")) - IIf(IsDBNull(r("cSalidas")), 0, r("cSalidas")))
                Saldo_Valor = Saldo_Valor + (IIf(IsDBNull(r("cIngresos")), 0, r("cIngresos")) - IIf(IsDBNull(r("cSalidas")), 0, r("cSalidas")))
            Next
            Tb.AcceptChanges()
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after a non-cancelled search. The toolbar is restored before the error
    ''' check, so the buttons come back even when the query failed.
    ''' </summary>
    Public Sub Buscar_Fin()
        Try
            BarEditItem1.Visibility = BarItemVisibility.Never
            btnActualizar.Enabled = True
            btnReclacular.Enabled = True

            If Msje_Error <> "" Then
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
                Exit Sub
            End If

            ' For the RENVANOR credential, unit quantities are additionally expressed as whole
            ' boxes plus loose bottles, using the unit-of-measure detail factors.
            If CredencialSistema = eCredencial.RENVANOR Then

                ' Added to the fresh Tb of this search. A table reused across calls would make
                ' Columns.Add throw on the duplicate names.
                Tb.Columns.Add("cajas_ingreso", GetType(Integer))
                Tb.Columns.Add("cajas_salida", GetType(Integer))
                Tb.Columns.Add("cajas_saldo", GetType(Integer))
                Tb.Columns.Add("botellas_ingreso", GetType(Integer))
                Tb.Columns.Add("botellas_salida", GetType(Integer))
                Tb.Columns.Add("botellas_saldo", GetType(Integer))
                Tb.AcceptChanges()


                Dim TI As New DataTable
                ' Declared outside the loop but reset at the start of every row, so no row
                ' inherits another row's box counts.
                Dim uni_cajas, uni_cajas_salida, unid_Botellas, uni_Botellas_salida, uni_cajas_saldo, unid_Botellas_saldo As Decimal
                For Each r As DataRow In Tb.Rows
                    uni_cajas = 0
                    uni_cajas_salida = 0
                    uni_cajas_saldo = 0

                    unid_Botellas = 0
                    uni_Botellas_salida = 0
                    unid_Botellas_saldo = 0

                    ' Rows with a null unit code get no box or bottle values and keep nulls in
                    ' those columns.
                    Dim Saldo_Final As Decimal = 0
                    If Not IsDBNull(r("codigo_unimed")) Then 'Puede ser una medida detallad
                        ' Any unit code other than "04" is split using its detail factors. Rows
                        ' with "04" take the else branch and copy the raw quantities unchanged
                        ' into the box columns.
                        If r("codigo_unimed") <> "04" Then 'Servicio
                            TI = Unidad_Medida_BL.ListaDetalles(r("codigo_unimed"))
                            'Solo es factor compra
                            If TI.Rows.Count > 0 Then
                                For Each fila As DataRow In TI.Rows
                                    ' Only detail rows not flagged as default ("S") are used. With
                                    ' several such rows, box counts add up across them, while
                                    ' bottles keep only the remainder from the last one.
                                    If fila("flag_predeterminado") <> "S" Then 'Antes factor_compra
                                        Dim uni_unidades_ing As Decimal = IIf(IsDBNull(r("Ingresos")), 0, r("Ingresos"))
                                        'Ingreso
                                        If uni_unidades_ing = 0 Then
                                            uni_cajas = 0
                                            unid_Botellas = 0
                                        Else
                                            ' Boxes come from dividing by the factor and bottles
                                            ' from the remainder. For example, 30 units with a
                                            ' factor of 12 give 2.5 here, truncated by Fix to 2
                                            ' boxes, and 30 Mod 12 gives 6 bottles.
                                            uni_cajas = uni_cajas + (uni_unidades_ing / fila("factor_alm_multiplica_por"))
                                            unid_Botellas = uni_unidades_ing Mod fila("factor_alm_multiplica_por")
                                        End If
                                        'Salida
                                        Dim uni_unidades_sal As Decimal = IIf(IsDBNull(r("Salidas")), 0, r("Salidas"))
                                        If uni_unidades_sal = 0 Then
                                            uni_cajas_salida = 0
                                            uni_Botellas_salida = 0
                                        Else
                                            uni_cajas_salida = uni_cajas_salida + (uni_unidades_sal / fila("factor_alm_multiplica_por"))
                                            uni_Botellas_salida = uni_unidades_sal Mod fila("factor_alm_multiplica_por")
                                        End If
                                        'Saldo
                                        Dim uni_unidades_saldo As Decimal = IIf(IsDBNull(r("saldo")), 0, r("saldo"))
                                        ' The balance is split the same way. A negative balance
                                        ' yields negative boxes and a negative remainder, because
                                        ' both Fix and Mod keep the sign.
                                        If uni_unidades_saldo = 0 Then
                                            uni_cajas_saldo = 0
                                            unid_Botellas_saldo = 0
                                        Else
                                            uni_cajas_saldo = uni_cajas_saldo + (uni_unidades_saldo / fila("factor_alm_multiplica_por"))
                                            unid_Botellas_saldo = uni_unidades_saldo Mod fila("factor_alm_multiplica_por")
                                        End If

                                    End If
                                Next
                                ' Written only when detail rows exist. A unit with no details
                                ' leaves these columns null.
                                r("cajas_ingreso") = Fix(uni_cajas)
                                r("botellas_ingreso") = unid_Botellas
                                r("cajas_salida") = Fix(uni_cajas_salida)
                                r("botellas_salida") = uni_Botellas_salida
                                r("cajas_saldo") = Fix(uni_cajas_saldo)
                                r("botellas_saldo") = unid_Botellas_saldo
                            End If
                        Else
                            r("cajas_ingreso") = r("ingresos")
                            r("botellas_ingreso") = 0
                            r("cajas_salida") = r("salidas")
                            r("botellas_salida") = 0
                            r("cajas_saldo") = r("saldo")
                            r("botellas_saldo") = 0
                        End If
                    End If
                Next
                ' Puts the box and bottle columns right after the first two columns and hides the
                ' raw unit columns, so this credential sees only the split quantities.
                colCajasIngreso.VisibleIndex = 2
                colBotellasIngreso.VisibleIndex = 3
                colCajasSalida.VisibleIndex = 4
                colBotellasSalida.VisibleIndex = 5
                ColCajasSaldo.VisibleIndex = 6
                ColBotellasSaldo.VisibleIndex = 7
                colSalida.Visible = False
                colIngreso.Visible = False
                colSaldo.Visible = False
                Tb.AcceptChanges()
            End If

            ' Binding the grid here, on the UI thread, is the only point where Tb reaches the
            ' view. A failed search never rebinds it, so the previous results stay visible.
            gcKardex.DataSource = Tb
            gvKardex.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "Problemas al procesar los datos.", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region " Recalcular "

    ''' <summary>
    ''' Refuses while either worker runs. A recalculation needs a product code and an explicit
    ''' confirmation, and without a code nothing happens and no alert is shown.
    ''' </summary>
    Public Sub Recalcular()
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        ElseIf BackgroundWorker2.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "error", My.Resources.problema)
            Exit Sub
        End If

        If busProducto.Codigo <> Nothing Then 'Codigo Producto.
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Recalcula Kardex"
            msg.Mensaje = "Recalcular el Kardex del Producto: " & busProducto.Codigo
            msg.ShowDialog()

            ' A Tag of "1" is checked before Respuesta, so the recalculation runs only when both
            ' are set.
            If msg.Tag = "1" Then
                If msg.Respuesta Then
                    Fecha_Ini = deFechaInicio.EditValue
                    Fecha_Fin = deFechaFin.EditValue

                    ' An empty warehouse selection is sent as 0 rather than left unset.
                    If cbAlmacen.EditValue = Nothing Then
                        Codigo_Almacen = 0
                    Else
                        Codigo_Almacen = cbAlmacen.EditValue
                    End If

                    Id_Registro = busProducto.Codigo

                    BarEditItem1.Visibility = BarItemVisibility.Always
                    btnActualizar.Enabled = False
                    btnReclacular.Enabled = False

                    BackgroundWorker2.RunWorkerAsync()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It passes the snapshotted product, warehouse and dates to the
    ''' server-side recalculation and stores either its Boolean result or the exception text.
    ''' </summary>
    Public Sub Recalcular_Inicio()
        Msje_Error = ""
        Try
            Recalcular_Stock = ConsultasStock_BL.Kardex_Producto_Recalculo(Id_Registro, Codigo_Almacen, Fecha_Ini, Fecha_Fin)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Restores the toolbar first. On success it starts a new search, which reads the filter
    ''' controls again and so reflects any edits made during the recalculation.
    ''' </summary>
    Public Sub Recalcular_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnReclacular.Enabled = True

        'Si hay un error mostrar
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        ' A False result without an exception means the recalculation call completed but reported
        ' no recalculation, which gets its own alert.
        If Recalcular_Stock Then
            AlertControl1.Show(Me, "Exito", "El proceso de Reclaculo de Kardex del Producto: " & busProducto.Codigo & " se realizo con exito", "Ok", My.Resources.ok)
            Buscar()
        Else
            AlertControl1.Show(Me, "Error", "No se realizo el Recalculo de Kardex", "error", My.Resources.problema)
        End If


    End Sub

#End Region

    ''' <summary>
    ''' Exports exactly what the grid view shows, including the credential and cost column layout.
    ''' </summary>
    Public Sub Exportar()
        Dim sFile As String
        ' The folder setting is joined to the file name without a separator, so it must end with a
        ' path separator to land inside that folder. The timestamp gives a new name each second.
        If idmodulo = eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
            sFile = "Kardex_Producto_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            gvKardex.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") & sFile)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", sFile), "OK", My.Resources.ok)
        Else
            ' Appends a suffix to a temp file name and then opens the new file with its associated
            ' program through Process.Start.
            sFile = My.Computer.FileSystem.GetTempFileName & "_Kardex_Producto.xls"
            gvKardex.ExportToXls(sFile)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(sFile)
        End If
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnVerDocumento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        verDocAlmacen()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles gcKardex.DoubleClick
        verDocAlmacen()
    End Sub

    ''' <summary>
    ''' Opens the warehouse document behind the focused ledger row. Rows whose idkardex is not
    ''' positive do nothing. Errors, including the NullReferenceException that a form without an
    ''' MdiParent would raise, end in an alert.
    ''' </summary>
    Public Sub verDocAlmacen()
        Try
            ' A null cell value makes this comparison throw, and the Catch below turns that into
            ' the alert.
            If gvKardex.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim kardex As New Kardex_BE
                kardex = Kardex_BL.Obtener_Cabecera(gvKardex.GetFocusedRowCellValue("idkardex"))

                Dim frm As New ParteEdit
                frm.IdRegistro = gvKardex.GetFocusedRowCellValue("idkardex")
                frm.Codigo_Documento = kardex.Codigo_Documento

                ' An already open MDI child whose Tag matches the document type and kardex id is
                ' focused instead of opening a duplicate. The tags are "GUIA-REMISION-" for "005",
                ' "PARTE-ENTRADA-" for "007" and "PARTE-SALIDA-" for "008".
                For Each f As Form In MdiParent.MdiChildren
                    Select Case kardex.Codigo_Documento
                        Case "005"

                            If f.Tag = "GUIA-REMISION-" & gvKardex.GetFocusedRowCellValue("idkardex") Then
                                f.Focus()
                                Exit Sub
                            End If
                        Case "007"
                            If f.Tag = "PARTE-ENTRADA-" & gvKardex.GetFocusedRowCellValue("idkardex") Then
                                f.Focus()
                                Exit Sub
                            End If

                        Case "008"
                            If f.Tag = "PARTE-SALIDA-" & gvKardex.GetFocusedRowCellValue("idkardex") Then
                                f.Focus()
                                Exit Sub
                            End If
                    End Select

                Next

                ' The tag set here must match the one checked above, or a second click would open
                ' another copy. Other document codes get no tag, so they always open a new form.
                Select Case kardex.Codigo_Documento
                    Case "005"

                        frm.Tag = "GUIA-REMISION-" & gvKardex.GetFocusedRowCellValue("idkardex")
                    Case "007"
                        frm.Tag = "PARTE-ENTRADA-" & gvKardex.GetFocusedRowCellValue("idkardex")

                    Case "008"
                        frm.Tag = "PARTE-SALIDA-" & gvKardex.GetFocusedRowCellValue("idkardex")

                End Select

                ' The editor is opened as a sibling MDI child of the same parent, so the loop
                ' above can find it next time.
                frm.MdiParent = MdiParent
                frm.Show()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the per-product cost dialog modally for whatever code is in the product box, with no
    ''' check that a code was entered.
    ''' </summary>
    Private Sub btnCostos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostos.ItemClick
        Dim costo As New CostoPorProducto

        costo.Codigo_producto = busProducto.Codigo
        costo.ShowDialog()
    End Sub

End Class
