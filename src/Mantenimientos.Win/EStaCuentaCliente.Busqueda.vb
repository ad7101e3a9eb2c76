' Drives a customer account-statement search form. On load, CargarDatos checks export access and
' reads central-site and point-of-sale settings into form fields. It then loads the cash-account
' list, preselects the account named in the application settings and runs the first search. Buscar
' reads the dates, the selected account and the customer picker, queries the statement into the
' grid and then reshapes the grid's columns. Toolbar buttons, the account combo and a grid
' double-click route to Buscar, Exportar and VerDetalle, and both exit buttons close the form.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Partial Public Class EStaCuentaCliente
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnVerDetalle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDetalle.ItemClick
        VerDetalle()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        VerDetalle()
    End Sub

    ''' <summary>
    ''' Bound to the refresh button, so refreshing reruns the search with the current filters.
    ''' </summary>
    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    ''' <summary>
    ''' Changing the selected account reruns the search at once.
    ''' </summary>
    Private Sub cbCaja_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCaja.EditValueChanged
        Buscar()
    End Sub

    Public Sub Valida_Usuario()
        Try
            ' The result maps to DevExpress BarItemVisibility values: 0 (Always) when the user has
            ' export access under ePrograma.Lista_Precios_Obras, and 1 (Never) otherwise.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_Precios_Obras, Definiciones.eTipoAcceso.Exportacion_Datos), 0, 1)
        Catch ex As Exception
            ' A failing access check leaves the export button as it was and shows an alert instead
            ' of stopping the load.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub CargarDatos()
        Valida_Usuario()
        Validar_SedeCentral()
        Validar_PtoVta()
        ' TB_FPV must be loaded before Buscar runs, because Buscar uses it to caption the payment
        ' columns.
        TB_FPV = BLFormaPagoComercial.Lista_CB

        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now

        tablaCaja = Cuenta_Banco_POS_BL.Lista_CB(True, "a.flag_pos='S'")
        contador = 0

        ' Numbers the rows 1..n in the indice column, and Buscar matches the combo's value against
        ' this number.
        For Each row As DataRow In tablaCaja.Rows
            contador += 1
            row("indice") = contador
        Next

        cbCaja.Properties.DataSource = tablaCaja
        For Each row As DataRow In tablaCaja.Rows

            ' Looks for the row whose bank code and account equal the codigo_banco and
            ' cuenta_banco app settings.
            If row("codigo_banco") = System.Configuration.ConfigurationManager.AppSettings("codigo_banco") And
                    row("cuenta_banco") = System.Configuration.ConfigurationManager.AppSettings("cuenta_banco") Then
                contador = row("indice")
                Exit For
            End If
        Next
        ' ItemIndex is zero-based while indice starts at 1, so a match on the third row gives
        ' contador 3 and index 2. With no match the loop leaves contador at the row count, which
        ' selects the last account. With an empty table the index becomes -1, which means no
        ' selection.
        cbCaja.ItemIndex = contador - 1

        Buscar()
    End Sub

    Public Sub Validar_SedeCentral()
        ' The fields are cleared first, and each stored value passes through
        ' Definiciones.ClaveMostrar before use.
        Server_SC = ""
        DB_SC = ""
        Usuario_SC = ""
        PWD_SC = ""

        BE_Sede = Sede_Central_BL.Obtener

        Server_SC = Definiciones.ClaveMostrar(BE_Sede.Server)
        DB_SC = Definiciones.ClaveMostrar(BE_Sede.DB)
        Usuario_SC = Definiciones.ClaveMostrar(BE_Sede.Usuario)
        PWD_SC = Definiciones.ClaveMostrar(BE_Sede.PWD)
        ' The combined connection string is kept in Con_SC. Nothing in this file reads it.
        Con_SC = "Data Source=" & Server_SC & ";Initial Catalog=" & DB_SC & ";User Id=" & Usuario_SC & ";Password=" & PWD_SC & ";"

    End Sub

    Public Sub Validar_PtoVta()
        ' Resets the point-of-sale fields, then copies the warehouse code and the four document
        ' and movement codes from the parameters returned by
        ' Parametro_Punto_Venta_BL.Obtener(False).
        Codigo_Almacen_PtoVta = ""
        Doc_Part_Sal_PtoVta = ""
        Mov_Sal_Venta_PtoVta = ""
        Doc_Part_Ing_PtoVta = ""
        Mov_Ing_Dev_Venta_PtoVta = ""
        BE_PtoVta = Parametro_Punto_Venta_BL.Obtener(False)
        Codigo_Almacen_PtoVta = BE_PtoVta.Codigo_Almacen
        Doc_Part_Sal_PtoVta = BE_PtoVta.Doc_Part_Sal
        Mov_Sal_Venta_PtoVta = BE_PtoVta.Mov_Sal_Venta
        Doc_Part_Ing_PtoVta = BE_PtoVta.Doc_Part_Ing
        Mov_Ing_Dev_Venta_PtoVta = BE_PtoVta.Mov_Ing_Dev_Venta
    End Sub

    Public Sub Buscar()
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue

        ' With no account selected, both codes are empty strings and are passed to the query as
        ' they are.
        If cbCaja.EditValue = Nothing Then
            Codigo_Banco = ""
            Cuenta_Banco = ""
        Else
            For Each row As DataRow In tablaCaja.Rows
                ' The combo value is the indice number assigned in CargarDatos, so the row is
                ' found by that number rather than by position.
                If row("indice") = cbCaja.EditValue Then
                    Codigo_Banco = row("codigo_banco")
                    Cuenta_Banco = row("cuenta_banco")
                    Exit For
                End If
            Next
        End If
        ' When chkPendientes is checked, the condition a.codigo_estado='09' is passed as an extra
        ' filter. Otherwise the filter is empty.
        If chkPendientes.EditValue = True Then
            GridControl1.DataSource = Consultas_Ventas_Caja_BL.estadoCuentaCliente(Codigo_Banco, Cuenta_Banco, fechaIni, fechaFin, cboClientes.Codigo, "a.codigo_estado='09' ")
        Else
            GridControl1.DataSource = Consultas_Ventas_Caja_BL.estadoCuentaCliente(Codigo_Banco, Cuenta_Banco, fechaIni, fechaFin, cboClientes.Codigo, "")
        End If

        ' Columns are addressed by position: the first is hidden and the next two stay pinned at
        ' the left while scrolling.
        GridView2.Columns(0).Visible = False
        GridView2.Columns(1).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        GridView2.Columns(2).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left

        For Each columna As Columns.GridColumn In GridView2.Columns
            If columna.FieldName = "flag_adelanto" Then columna.Visible = False
            If columna.FieldName = "codigo_gift" Then columna.Visible = False
            If columna.FieldName = "Total" Then
                ' Rows whose Total is below 0 get red text, and ApplyToRow colours the whole row
                ' rather than only the cell.
                Dim fc As New DevExpress.XtraGrid.StyleFormatCondition(DevExpress.XtraGrid.FormatConditionEnum.Less, columna, DBNull.Value, 0)
                fc.Appearance.ForeColor = Color.Red
                fc.ApplyToRow = True
                GridView2.FormatConditions.Add(fc)
            End If
            If columna.FieldName = "Estado" Then
                ' Rows whose Estado equals ANULADO get a peach background across the whole row.
                Dim fc As New DevExpress.XtraGrid.StyleFormatCondition(DevExpress.XtraGrid.FormatConditionEnum.Equal, columna, DBNull.Value, "ANULADO")
                fc.Appearance.BackColor = Color.PeachPuff
                fc.ApplyToRow = True
                GridView2.FormatConditions.Add(fc)
            End If
            ' Ticket and Vta.Per. are shown as check boxes through the check editor. The list
            ' below names text, date and code columns, and every column not in it is formatted as
            ' a number.
            If columna.FieldName = "Ticket" Or columna.FieldName = "Vta.Per." Then
                columna.ColumnEdit = check
            ElseIf Not columna.FieldName = "codigo_gift" And
                Not columna.FieldName = "flag_adelanto" And
                Not columna.FieldName = "Documento" And
                Not columna.FieldName = "codigo_movimiento_caja" And
                Not columna.FieldName = "Fecha" And
                Not columna.FieldName = "Auxiliar" And
                Not columna.FieldName = "Mon." And
                Not columna.FieldName = "Estado" And
                Not columna.FieldName = "Vendedor" And
                Not columna.FieldName = "Hora" And
                Not columna.FieldName = "Creado por" And
                Not columna.FieldName = "Motivo Anulacion" Then

                columna.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                columna.DisplayFormat.FormatString = "n"
                columna.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                columna.GroupFormat.FormatString = "n"
                ' T.C. is formatted as a number but gets no footer total.
                If Not columna.FieldName = "T.C." Then
                    columna.SummaryItem.DisplayFormat = "{0: #,#0.00}"
                    columna.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    ' Columns outside this list are per-payment-method amounts, and each is shown
                    ' only when its total is not zero.
                    If Not columna.FieldName = "Cant." And
                        Not columna.FieldName = "Total" And
                        Not columna.FieldName = "Afecto" And
                        Not columna.FieldName = "Inafecto" And
                        Not columna.FieldName = "Impuesto" Then
                        If columna.FieldName = "ACuenta" Then
                            columna.Visible = False
                        ElseIf Convert.ToDouble(CType(Convert.ToString(columna.SummaryText.ToString().Replace("- ", "-")), Decimal)) = 0 Then
                            columna.Visible = False
                        Else
                            ' 001_S and 001_D get fixed captions. Other payment codes take their
                            ' abbreviation from TB_FPV, or the full name when the abbreviation is
                            ' empty. A code not found in TB_FPV keeps its field name as the
                            ' caption.
                            If columna.FieldName = "001_S" Then
                                columna.Caption = "CASH S/."
                            ElseIf columna.FieldName = "001_D" Then
                                columna.Caption = "CASH US$"
                            Else
                                For Each dr As DataRow In TB_FPV.Select("codigo_forma_pagoventa='" & columna.FieldName & "'")
                                    If dr("abreviado") <> "" Then
                                        columna.Caption = dr("abreviado")
                                    Else
                                        columna.Caption = dr("forma_pagoventa")
                                    End If
                                Next
                            End If
                            columna.Visible = True
                        End If
                    End If
                End If
            End If
        Next
        ' Column widths are fitted only after visibility and captions are final, so hidden columns
        ' take no space.
        GridView2.BestFitColumns()


    End Sub

End Class
