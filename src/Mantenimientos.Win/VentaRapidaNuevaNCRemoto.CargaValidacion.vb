' Builds a credit note from an existing sale document that is read from the central site, with the
' user choosing how many units of each line to return. On Load, Inicio reads the tax rate and the
' point-of-sale parameters, picks the quantity editor, and then CargarDatos loads the referenced
' header and its detail rows into Tabla and binds them to the grid. Each edit to cantidad is
' checked against saldo and then recalculated through Actualizar and ActualizarLabels; a rejected
' edit is rolled back on Tabla. Validar and Validar_Documento check the entered data and the
' manual document number and return a Boolean for whether to go on.
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities

Partial Public Class VentaRapidaNuevaNCRemoto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The setter also rewrites the status-bar caption, so assigning the rate keeps the displayed
    ''' value in step with the stored one.
    ''' </summary>
    Property TipoCambio() As Decimal
        Get
            Return _TipoCambio
        End Get
        Set(ByVal value As Decimal)
            Me._TipoCambio = value
            lbTipoCambio.Caption = "Tipo de Cambio : " & value


        End Set
    End Property

    ''' <summary>
    ''' Numero_Serie, Numero_Documento and Codigo_Documento must be assigned before the form loads,
    ''' because CargarDatos copies them into the reference fields and uses them to fetch the
    ''' document.
    ''' </summary>
    Property Numero_Serie() As Integer
        Get
            Return Me._Numero_Serie
        End Get
        Set(ByVal value As Integer)
            Me._Numero_Serie = value

        End Set
    End Property

    Property Numero_Documento() As Integer
        Get
            Return Me._Numero_Documento
        End Get
        Set(ByVal value As Integer)
            Me._Numero_Documento = value

        End Set
    End Property

    Property Flag_DocManual() As String
        Get
            Return Me._Flag_DocManual
        End Get
        Set(ByVal value As String)
            Me._Flag_DocManual = value

        End Set
    End Property

    Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property


    ''' <summary>
    ''' Everything the form shows is loaded here, so nothing is bound to the grid until Load has
    ''' run.
    ''' </summary>
    Private Sub Tran_VentaRapida_NC_E1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Builds the clock text from the current culture's weekday and month names and uppercases
        ' only their first letter, so "lunes" becomes "Lunes".
        lbFecha.Text = Now.Date.ToString("dddd").Substring(0, 1).ToUpper() & Now.Date.ToString("dddd").Substring(1) & ", " & Now.Date.ToString("dd") & " de " & Now.Date.ToString("MMMM").Substring(0, 1).ToUpper() & Now.Date.ToString("MMMM").Substring(1) & " del " & Now.Year & " " & Format(Now, "Medium Time")
    End Sub


    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        ' Only rows with a positive codigo_detalle go through the quantity check, and within those
        ' only edits to the quantity column.
        If Val(GridView2.GetFocusedRowCellValue("codigo_detalle")) > 0 Then
            If e.Column.Name = "colCantidad" Then
                ' A quantity equal to saldo is allowed; with saldo 3, entering 3 is accepted and 4
                ' is rejected.
                If Val(GridView2.GetFocusedRowCellValue("cantidad")) <= Val(GridView2.GetFocusedRowCellValue("saldo")) Then
                    Actualizar(GridView2.GetFocusedRowCellValue("codigo_producto"))

                    ActualizarLabels()
                Else
                    AlertControl1.Show(Me, "Error", "La cantidad no puede ser mayor al saldo", "error", My.Resources.problema)
                    ' RejectChanges undoes every pending change in Tabla. It reverts only this
                    ' edit because each accepted edit and the initial load call AcceptChanges.
                    Tabla.RejectChanges()
                    Actualizar(GridView2.GetFocusedRowCellValue("codigo_producto"))
                    ActualizarLabels()
                    GridView2.BestFitColumns()
                    ' Treats codigo_detalle as one-based row order, so detail 5 refocuses row
                    ' handle 4, and then reopens the quantity editor for a retry.
                    GridView2.FocusedRowHandle = GridView2.GetFocusedRowCellValue("codigo_detalle") - 1
                    GridView2.FocusedColumn = GridView2.Columns("cantidad")
                    GridView2.ShowEditor()
                    Exit Sub
                End If
            End If
        End If
        ' This also runs for other columns and for rows without a detail code, so every such edit
        ' becomes the new baseline for RejectChanges.
        Tabla.AcceptChanges()
        GridView2.BestFitColumns()
    End Sub

    Private Sub GridView2_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        DatosProducto(GridView2.GetFocusedRowCellValue("codigo_producto"))
    End Sub

    ''' <summary>
    ''' In touch-panel mode the combo's popup opens the on-screen number pad, seeded with the
    ''' focused cell's value.
    ''' </summary>
    Private Sub cbNumero_Popup(sender As Object, e As EventArgs) Handles cbNumero.Popup        'COMBO BOX NRO
        If popNumero.Visible = True Then
            UcNumero.popTexto.ShowPopup()
            UcNumero.EditValue = GridView2.GetFocusedValue
        End If
    End Sub

    Private Sub UcNumero_OK(Valor As String) Handles UcNumero.OK
        GridView2.SetFocusedValue(UcNumero.EditValue)
    End Sub

    ''' <summary>
    ''' Leaving the pad writes the value back the same way OK does, so whatever was typed is kept.
    ''' </summary>
    Private Sub UcNumero_Salir(Valor As String) Handles UcNumero.Salir
        GridView2.SetFocusedValue(UcNumero.EditValue)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnCalc_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalc.ItemClick
        Process.Start("calc")
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' IGV starts from the system-wide rate here, and CargarDatos later replaces it with the rate
    ''' stored on the referenced ticket.
    ''' </summary>
    Sub Inicio()
        IGV = 0
        IGV = Varios_BL.ObenerIGV()

        Validar_PtoVta()

        Validar_TouchPanel()

        CargarDatos()
    End Sub

    ''' <summary>
    ''' The fields are blanked first so that, before the values are copied from the parameter
    ''' record, nothing is left from an earlier load; Validar later refuses to continue if the
    ''' warehouse, document or movement code is still empty.
    ''' </summary>
    Sub Validar_PtoVta()
        Doc_Part_Ing_PtoVta = ""
        Mov_Ing_Dev_Venta_PtoVta = ""
        Flag_Numerador_Caja_PtoVta = ""
        Codigo_Almacen_PtoVta = ""
        Nombre_Tienda_PtoVta = ""
        Razon_Social_PtoVta = ""
        RUC_PtoVta = ""
        Direccion_PtoVta = ""
        Telefono_PtoVta = ""
        Flag_Doc_Obligatorio_PtoVta = ""
        Importe_Doc_Obligatorio_PtoVta = 0
        BEPtoVenta = Parametro_Punto_Venta_BL.Obtener(False)
        Doc_Part_Ing_PtoVta = BEPtoVenta.Doc_Part_Ing
        Mov_Ing_Dev_Venta_PtoVta = BEPtoVenta.Mov_Ing_Dev_Venta
        Flag_Numerador_Caja_PtoVta = BEPtoVenta.Flag_Numerador_Caja
        Codigo_Almacen_PtoVta = BEPtoVenta.Codigo_Almacen
        Nombre_Tienda_PtoVta = BEPtoVenta.Nombre_Tienda
        lbTienda.Caption = Nombre_Tienda_PtoVta
        Razon_Social_PtoVta = BEPtoVenta.Razon_Social
        RUC_PtoVta = BEPtoVenta.RUC
        Direccion_PtoVta = BEPtoVenta.Direccion1
        Telefono_PtoVta = BEPtoVenta.Telefono
        Flag_Doc_Obligatorio_PtoVta = BEPtoVenta.Flag_Doc_Obligatorio
        Importe_Doc_Obligatorio_PtoVta = BEPtoVenta.Importe_Doc_Obligatorio



    End Sub

    ''' <summary>
    ''' The central site's server, database, user and password are stored encoded, and each one is
    ''' passed through Definiciones.ClaveMostrar before being joined into a SQL Server connection
    ''' string.
    ''' </summary>
    Sub Validar_SedeCentral()
        'DATOS DEL SERVER CENTRAL PARA INSERTAR DOCUMENTO
        Server_SC = ""
        DB_SC = ""
        Usuario_SC = ""
        PWD_SC = ""
        BE_Sede = Sede_Central_BL.Obtener
        Server_SC = Definiciones.ClaveMostrar(BE_Sede.Server)
        DB_SC = Definiciones.ClaveMostrar(BE_Sede.DB)
        Usuario_SC = Definiciones.ClaveMostrar(BE_Sede.Usuario)
        PWD_SC = Definiciones.ClaveMostrar(BE_Sede.PWD)
        Con_SC = "Data Source=" & Server_SC & ";Initial Catalog=" & DB_SC & ";User Id=" & Usuario_SC & ";Password=" & PWD_SC & ";"
    End Sub

    Sub Validar_TouchPanel()
        ' The app setting is a string that is compared with True, so the comparison goes through a
        ' string-to-Boolean conversion.
        If ConfigurationManager.AppSettings("flag_touch_panel") = True Then
            colCantidad.ColumnEdit = cbNumero
        Else
            colCantidad.ColumnEdit = txtNumero
        End If
    End Sub


    Sub CargarDatos()
        ' The customer defaults to the configured point-of-sale auxiliary code and is replaced
        ' below only when the referenced document names a person.
        Codigo_Transaccion_Ref = 0

        'CARGAR DATOS DE CLIENTE
        Codigo_Aux = ConfigurationManager.AppSettings("codigo_auxiliar_pos")

        'DATOS DE REFERENCIA
        Codigo_Documento_Ref = Codigo_Documento
        Numero_Serie_Ref = Numero_Serie
        Numero_Documento_Ref = Numero_Documento
        ' The display number pads the series to 3 digits and the number to 7, so series 1, number
        ' 123 gives "001-0000123".
        Documento = Numero_Serie_Ref.ToString("000") & "-" & Numero_Documento_Ref.ToString("0000000")
        Documento_Ref = Documento

        ' If the central lookup fails, the form alerts and closes; Exit Sub is needed because
        ' Close does not stop the rest of this method.
        Try
            'CONSULTAR AL SERVER CENTRAL  
            BE_central = DocumentoVenta_BL.ObtenerCabecera_Documento(Codigo_Documento, Numero_Documento, Numero_Serie, "")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central", "error", My.Resources.problema)
            Me.Close()
            Exit Sub
        End Try

        ' If the header has neither a name nor an identity number, the person is looked up by id;
        ' otherwise the name and identity come from BE's Nombre and Identidad.
        If BE_central.Idpersona > 0 Then
            Codigo_Aux = BE_central.Idpersona
            If BE_central.Nombre = "" And BE_central.Identidad = "" Then
                BEAux = Persona_BL.Obtener(BE_central.Idpersona)
                Desc_Aux = BEAux.Persona
                Identidad_Aux = BEAux.Numero_Identidad
            Else
                Desc_Aux = BE.Nombre
                Identidad_Aux = BE.Identidad
            End If
        End If
        Codigo_Transaccion_Ref = BE_central.Codigo_Transaccion

        'CARGAR IGV DEL TICKET
        IGV = BE_central.Porc_impuesto

        ' When the ticket had a global discount, the user decides whether to reuse it. If the
        ' dialog closes without Tag "1", txtDscto keeps whatever value it already had.
        If BE_central.Porc_descuento > 0 Then
            Dim msj_confirmacion As New Mensaje_Confirmacion
            msj_confirmacion.Titulo = "Descuento Global"
            msj_confirmacion.Mensaje = "¿El Ticket cuenta con un " & BE_central.Porc_descuento & "% de descuento globar ¿Desea usarlo?"
            msj_confirmacion.ShowDialog()
            If msj_confirmacion.Tag = "1" Then
                Dim Respuesta As Boolean = msj_confirmacion.Respuesta
                If Respuesta = True Then
                    txtDscto.EditValue = BE_central.Porc_descuento
                Else
                    txtDscto.EditValue = 0.0
                End If
            End If
        Else
            txtDscto.EditValue = 0.0
        End If

        Try
            ' Cargar Solo los Detalles del Documento de Venta Seleccionado para Nota de Credito
            Tabla = TelviZo.BusinessLogic.DocumentoVenta_BL.ListaDetalleNotaCredito(BE_central.Idtransaccion)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central", "error", My.Resources.problema)
            Me.Close()
            Exit Sub
        End Try

        ' Missing stock values are replaced with zero as a pair, and every quantity starts at zero
        ' so the user picks what to return. Totals are recalculated row by row.
        For Each Dr As DataRow In Tabla.Rows
            If IsDBNull(Dr("stock_fecha")) Or IsDBNull(Dr("stock")) Then
                Dr("stock_fecha") = 0
                Dr("stock") = 0
            End If
            Dr("cantidad") = 0   'SETEAMOS CANTIDADES A CERO 
            Actualizar(Dr("codigo_producto"))
            ActualizarLabels()
        Next
        ' Accepting here makes the zeroed quantities the baseline that a rejected edit rolls back
        ' to.
        Tabla.AcceptChanges()
        GridControl1.DataSource = Tabla

        GridView2.BestFitColumns()
        GridView2.FocusedRowHandle = 0
        GridView2.FocusedColumn = GridView2.Columns("cantidad")
        GridView2.ShowEditor()
    End Sub

    ''' <summary>
    ''' Passes only when at least one row has a quantity of 1 or more. With quantities 0, 0, 2 the
    ''' count is 1 and the check passes.
    ''' </summary>
    Function Validar() As Boolean

        Contador = 0
        For Each Dr As DataRow In Tabla.Rows
            If Dr("cantidad") >= 1 Then
                Contador += 1
            End If
        Next
        If Contador = 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese la Cantidad al menos para un producto", "error", My.Resources.problema)
            Return False
        End If


        ' Totals are refreshed first so that S_Total is current when it is compared with the
        ' threshold below.
        ActualizarLabels()

        If Codigo_Almacen_PtoVta = "" Or Doc_Part_Ing_PtoVta = "" Or Mov_Ing_Dev_Venta_PtoVta = "" Then
            AlertControl1.Show(Me, "Error", "No estan configurados todos Parametros del Punto de Venta", "error", My.Resources.problema)
            Return False
        End If

        If Flag_Doc_Obligatorio_PtoVta = "S" Then
            ' The comparison is strict: with a threshold of 700, a total of 700 needs no identity
            ' and 700.01 does.
            If S_Total > Importe_Doc_Obligatorio_PtoVta Then

                ' Only when no identity is known is the customer record reloaded. If it also lacks
                ' an identity, the customer dialog is shown, and cancelling it stops validation.
                If Identidad_Aux = "" Then
                    BEAux = Persona_BL.Obtener(Codigo_Aux)
                    If BEAux.Numero_Identidad = "" Then
                        AlertControl1.Show(Me, "Error", "Para la Nota de Credito con monto mayor a S/. " & Format(Importe_Doc_Obligatorio_PtoVta, "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        Dim NuevoCliente As New VentaRapidaCliente
                        NuevoCliente.Auxiliar = BEAux.Persona '  Aux

                        NuevoCliente.ShowDialog()
                        If NuevoCliente.Tag = "1" Then
                            Desc_Aux = NuevoCliente.Auxiliar
                            Identidad_Aux = NuevoCliente.Numero_Identidad
                        Else
                            Return False

                        End If
                    End If
                End If

            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Asks for the manual credit note number and date, then confirms. The result is True only when
    ''' both dialogs return Tag "1" and the user answers yes, and Documento is overwritten with the
    ''' manual number.
    ''' </summary>
    Function Validar_Documento() As Boolean
        Dim DoM As New DocManual
        DoM.Codigo_Documento = "003"
        DoM.ShowDialog()
        If DoM.Tag = "1" Then
            Fecha_DocManual = DoM.Fecha
            Documento = DoM.Documento

            Dim msj_confirmacion As New Mensaje_Confirmacion
            msj_confirmacion.Titulo = "Advertencia"
            msj_confirmacion.Mensaje = "Desea generar la Nota de Credito Nº " & Documento
            msj_confirmacion.ShowDialog()
            If msj_confirmacion.Tag = "1" Then
                If msj_confirmacion.Respuesta = True Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

   
End Class
