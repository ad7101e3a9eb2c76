' A points lookup form that fetches a card's balance or its movement history through Puntos_BL on
' two background workers, and can print a movements statement to a POS printer. A balance query
' runs on BackgroundWorker1 and fills TBSaldos. A movements query runs on BackgroundWorker2 and
' fills TBMovimientos. Each DoWork stores any exception text in the shared mensaje_error, and the
' matching RunWorkerCompleted handler restores the toolbar and rebinds GridControl1, so whichever
' query finishes last owns the grid. Printing reuses TBMovimientos, adds a balance query, writes a
' text spool file and sends it to a configured port.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class PuntosChicGaldabex
    ''' <summary>
    ''' Written by hilo_saldo_inicio on the worker thread and read by hilo_saldo_fin on the UI
    ''' thread after the worker completes.
    ''' </summary>
    Dim TBSaldos As DataTable
    Dim TBMovimientos As DataTable
    ''' <summary>
    ''' Shared by both query paths and by imprimir. An empty string means the last fetch succeeded,
    ''' and each fetch resets it before calling the business layer.
    ''' </summary>
    Dim mensaje_error As String
    Dim BL As New Puntos_BL
    Dim _saldos As Boolean
    Dim _movimientos As Boolean
    ''' <summary>
    ''' Only compared with "S" in the Load handler, so it must be set before the form is shown to
    ''' affect the print button.
    ''' </summary>
    Dim _botonImpresion As String


    Public Property BotonImpresion() As String
        Get
            Return _botonImpresion
        End Get
        Set(ByVal value As String)
            _botonImpresion = value
        End Set
    End Property

    Public Property Saldos() As Boolean
        Get
            Return _saldos
        End Get
        Set(ByVal value As Boolean)
            _saldos = value
        End Set
    End Property
    Public Property Movimientos() As Boolean
        Get
            Return _movimientos
        End Get
        Set(ByVal value As Boolean)
            _movimientos = value
        End Set
    End Property



    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim miObjeto As New PuntosChicGaldabex_edit()
        miObjeto.ShowDialog()
    End Sub
    Private Sub btnSaldo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaldo.ItemClick
        ' Val yields 0 for empty or non-numeric text, so "" or "ABC" is rejected here. Text with a
        ' leading number, such as "12AB" (Val = 12), passes the check.
        If Val(txtNumeroTarjeta.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un número de tarjeta valido.", "", My.Resources.problema)
            Exit Sub
        End If
        ' RunWorkerAsync throws if the worker is already running, so a second request is refused
        ' with a message instead.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Puntos Chic", "Existe una consulta en curso, por favor espere.", "", My.Resources.problema)
            Exit Sub
        Else
            ' Disables the toolbar buttons and shows the progress item until hilo_saldo_fin
            ' restores them.
            btnNuevo.Enabled = False
            btnMovimiento.Enabled = False
            btnSaldo.Enabled = False
            BarEditItem1.Visibility = BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Exceptions are caught here and kept as text, so RunWorkerCompleted receives no error object
    ''' and reports through mensaje_error instead.
    ''' </summary>
    Public Sub hilo_saldo_inicio()
        Try
            mensaje_error = ""
            TBSaldos = BL.saldoPorTarjeta(txtNumeroTarjeta.EditValue, rgTipoBusqueda.EditValue)
        Catch ex As Exception
            mensaje_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. The buttons and progress item are restored before any early exit, so
    ''' the form is never left locked after a failed query.
    ''' </summary>
    Public Sub hilo_saldo_fin()
        btnNuevo.Enabled = True
        btnMovimiento.Enabled = True
        btnSaldo.Enabled = True
        BarEditItem1.Visibility = BarItemVisibility.Never
        If mensaje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", mensaje_error, My.Resources.problema)
            Exit Sub
        End If
        ' Clearing the columns makes the grid rebuild them from the new table's schema rather than
        ' keep the previous result's column set.
        GridView1.Columns.Clear()
        GridControl1.DataSource = TBSaldos
        GridView1.BestFitColumns()
        ' The grid is already bound to the empty table at this point, so the notice is shown over
        ' a blank grid.
        If TBSaldos.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Aviso", "No se encontraron datos.", mensaje_error, My.Resources.warning)
            Exit Sub
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_saldo_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_saldo_fin()
    End Sub
    Private Sub btnMovimiento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimiento.ItemClick
        movimiento()
    End Sub
    ''' <summary>
    ''' Same guard and lock-out steps as the balance path, but on BackgroundWorker2, whose
    ''' completion goes to hilo_movimiento_fin.
    ''' </summary>
    Public Sub movimiento()
        If Val(txtNumeroTarjeta.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un número de tarjeta valido.", "", My.Resources.problema)
            Exit Sub
        End If
        If BackgroundWorker2.IsBusy = True Then
            AlertControl1.Show(Me, "Puntos Chic", "Existe una consulta en curso, por favor espere.", "", My.Resources.problema)
            Exit Sub
        Else
            btnNuevo.Enabled = False
            btnMovimiento.Enabled = False
            btnSaldo.Enabled = False
            BarEditItem1.Visibility = BarItemVisibility.Always
            BackgroundWorker2.RunWorkerAsync()
        End If
    End Sub
    Public Sub hilo_movimiento_inicio()
        Try
            mensaje_error = ""
            TBMovimientos = BL.movimientosPorTarjeta(txtNumeroTarjeta.EditValue, rgTipoBusqueda.EditValue)
        Catch ex As Exception
            mensaje_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Unlike hilo_saldo_fin, this clears mensaje_error after reporting it and shows no notice when
    ''' the result has no rows.
    ''' </summary>
    Public Sub hilo_movimiento_fin()
        btnNuevo.Enabled = True
        btnMovimiento.Enabled = True
        btnSaldo.Enabled = True
        BarEditItem1.Visibility = BarItemVisibility.Never
        If mensaje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", mensaje_error, My.Resources.problema)
            mensaje_error = ""
            Exit Sub
        End If
        GridView1.Columns.Clear()
        GridControl1.DataSource = TBMovimientos
        GridView1.BestFitColumns()
    End Sub
    Private Sub BackgroundWorker2_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        hilo_movimiento_inicio()
    End Sub
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        hilo_movimiento_fin()
    End Sub


    Private Sub PuntosChicGaldabex_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtNumeroTarjeta.Focus()
        ' The grid only displays query results, so editing is switched off.
        GridView1.OptionsBehavior.ReadOnly = True

        ' The comparison is case-sensitive and exact: "s" or Nothing leaves the print button
        ' hidden.
        If BotonImpresion = "S" Then
            btnImprimiMovimientos.Visibility = BarItemVisibility.Always
        Else
            btnImprimiMovimientos.Visibility = BarItemVisibility.Never
        End If
    End Sub

    Private Sub btnConsultaSaldos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsultaSaldos.Click
        saldo()
    End Sub
    ''' <summary>
    ''' Public entry point that repeats the btnSaldo guard and start sequence for the separate
    ''' btnConsultaSaldos button.
    ''' </summary>
    Public Sub saldo()
        If Val(txtNumeroTarjeta.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un número de tarjeta valido.", "", My.Resources.problema)
            Exit Sub
        End If
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Puntos Chic", "Existe una consulta en curso, por favor espere.", "", My.Resources.problema)
            Exit Sub
        Else
            btnNuevo.Enabled = False
            btnMovimiento.Enabled = False
            btnSaldo.Enabled = False
            BarEditItem1.Visibility = BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub
    Private Sub btnConsultaMovimientos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsultaMovimientos.Click
        actualizar_movimientos()
    End Sub
    ''' <summary>
    ''' Public counterpart for movements, repeating the guard and start sequence of movimiento.
    ''' </summary>
    Public Sub actualizar_movimientos()
        If Val(txtNumeroTarjeta.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un número de tarjeta valido.", "", My.Resources.problema)
            Exit Sub
        End If
        If BackgroundWorker2.IsBusy = True Then
            AlertControl1.Show(Me, "Puntos Chic", "Existe una consulta en curso, por favor espere.", "", My.Resources.problema)
            Exit Sub
        Else
            btnNuevo.Enabled = False
            btnMovimiento.Enabled = False
            btnSaldo.Enabled = False
            BarEditItem1.Visibility = BarItemVisibility.Always
            BackgroundWorker2.RunWorkerAsync()
        End If


    End Sub

    Private Sub btnImprimiMovimientos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimiMovimientos.ItemClick
        imprimir()
    End Sub
    ''' <summary>
    ''' Runs entirely on the UI thread. Any exception, including one from the synchronous fetches
    ''' below, ends in the single Catch alert.
    ''' </summary>
    Public Sub imprimir()
        Try
            Dim total_puntos_pedidos As Decimal
            Dim total_puntos_ganados As Decimal

            Dim dtTotal As New DataTable
            ' The Nothing check must come first, since reading Rows on Nothing would throw. A
            ' failed refetch only sets mensaje_error and leaves TBMovimientos as it was.
            If IsNothing(TBMovimientos) Then
                hilo_movimiento_inicio()
            End If
            If TBMovimientos.Rows.Count = 0 Then
                hilo_movimiento_inicio()
            End If
            ' Passes "T" as the search type regardless of rgTipoBusqueda. Row 0 of this table
            ' supplies the summary figures, so an empty result raises an index error that is
            ' caught below.
            dtTotal = BL.saldoPorTarjeta(txtNumeroTarjeta.EditValue, "T")
            Dim anchodepapel As Integer = 40


            ' The name is the configured folder text followed by Rnd()'s string form, e.g.
            ' "0.7055475.txt". The setting must therefore end with a path separator, and
            ' CreateText overwrites an existing file of the same name.
            Dim spoolLocation As String = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            ' Using closes and flushes the file before the print command is launched below.
            Using objEscritura As System.IO.StreamWriter = System.IO.File.CreateText(spoolLocation)
            objEscritura.WriteLine(Chr(27) & "!" & Chr(17))
            objEscritura.WriteLine(Definiciones.Centrar_Impresion("PUNTOS CHIC", anchodepapel))
            objEscritura.WriteLine(Definiciones.Centrar_Impresion("MOVIMIENTOS DE CONSUMO", anchodepapel))
            ' The 39-character rule is padded to the 40-column width used throughout.
            objEscritura.WriteLine("=======================================".PadRight(anchodepapel))
            objEscritura.WriteLine(Chr(27) & "@")  'RESSET IMPRESORA 
            objEscritura.WriteLine(("N° Tarjeta : " & txtNumeroTarjeta.EditValue).PadRight(anchodepapel))
            objEscritura.WriteLine(Chr(8) & Chr(8))
            objEscritura.WriteLine("=======================================".PadRight(anchodepapel))
            objEscritura.WriteLine(Definiciones.Centrar_Impresion("MOVIMIENTOS", anchodepapel))
            objEscritura.WriteLine("=======================================".PadRight(anchodepapel))
            objEscritura.WriteLine(Chr(8) & Chr(8))

            Dim temp As String = ""
            Dim fila As DataRow
            ' Only earning rows (positive Total Puntos) start a block, ordered by Documento.
            ' Negative rows appear only under a document that also has a positive row.
            Dim filas() As DataRow = TBMovimientos.Select("[Total Puntos]>0", "Documento asc")
            For Each fila In filas

                objEscritura.WriteLine(("Fecha Doc. : " & Format(fila("Fecha"), "dd/MM/yyyy")).PadRight(anchodepapel))
                objEscritura.WriteLine(("N° Doc. : " & fila("Documento")).PadRight(anchodepapel))
                objEscritura.WriteLine(("Importe Doc. : " & fila("Moneda") & " " & fila("Importe Documento")).PadRight(anchodepapel))
                objEscritura.WriteLine(("Puntos Ganados : " & fila("Total Puntos")).PadRight(anchodepapel))
                ' Example: rows for document F1 with +50 and -20 print "Puntos Ganados : 50" and
                ' "Puntos Aplicados : -20", adding 50 to total_puntos_ganados and -20 to
                ' total_puntos_pedidos. The value is embedded in quotes, so a quote inside
                ' Documento makes Select throw.
                Dim filasAplicacion() As DataRow = TBMovimientos.Select("Documento='" & fila("Documento") & "' and [Total Puntos]<0")
                For Each filaA As DataRow In filasAplicacion
                    objEscritura.WriteLine(("Puntos Aplicados : " & filaA("Total Puntos")).PadRight(anchodepapel))
                    total_puntos_pedidos = total_puntos_pedidos + filaA("Total Puntos")

                Next
                total_puntos_ganados = total_puntos_ganados + fila("Total Puntos")
                objEscritura.WriteLine(("Boutique : " & fila("Punto Emisión")).PadRight(anchodepapel))
                objEscritura.WriteLine(Chr(8) & Chr(8))


            Next
            objEscritura.WriteLine(Chr(8) & Chr(8))
            objEscritura.WriteLine("=======================================".PadRight(anchodepapel))
            objEscritura.WriteLine(Definiciones.Centrar_Impresion("RESUMEN", anchodepapel))
            objEscritura.WriteLine("=======================================".PadRight(anchodepapel))
            objEscritura.WriteLine(Chr(8) & Chr(8))
            ' Total ganados is the sum of the printed positive rows, while the remaining summary
            ' lines come from the balance query in dtTotal.
            objEscritura.WriteLine(("Total Puntos Ganados : " & total_puntos_ganados).PadRight(anchodepapel))
            objEscritura.WriteLine(("Total Aplicados : " & dtTotal.Rows(0).Item("Puntos Utilizados")).PadRight(anchodepapel))
            objEscritura.WriteLine(("Puntos Disponibles : " & dtTotal.Rows(0).Item("Puntos Disponibles")).PadRight(anchodepapel))
            objEscritura.WriteLine(("Fecha Vencimiento : " & dtTotal.Rows(0).Item("Fecha Vencimiento")).PadRight(anchodepapel))
            objEscritura.WriteLine(Chr(27) & "d" & Chr(8))
            objEscritura.WriteLine(Chr(27) & "i")
            End Using

            ' Runs the Windows print command against the configured device, quoting the path in
            ' case it contains spaces. Shell returns without waiting, and the sleep then blocks
            ' the UI for three seconds.
            Shell("print /d:" & System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & spoolLocation & """", AppWinStyle.Hide)
            Threading.Thread.Sleep(3000)

        Catch ex As Exception
            ' On failure the spool file may already exist, partly written, in the configured
            ' folder.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)

            Exit Sub
        End Try
    End Sub

End Class
