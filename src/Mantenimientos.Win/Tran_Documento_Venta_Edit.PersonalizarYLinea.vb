' Customizes the sales-document edit form and fills its detail grid. personalizar reshapes the
' screen according to the system credential. almacenPorDefecto, Tipo_Cambio and Tasa_IGV fill
' header fields from configuration and business-logic lookups. No_Registrado opens the line dialog
' and writes its result into the TB table behind gvDetalle, then refreshes the grid and calls
' Actualizar_Labels so the labels follow the rows. HabilitaIGV ties the IGV-included checkbox to
' the first row of the customer lookup's table.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports System.Deployment.Internal.CodeSigning
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Drawing


Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Parámetros"


#End Region

#Region "Métodos"
    ''' <summary>
    ''' This adjusts the screen to the licensed credential.
    ''' </summary>
    Sub personalizar()
        ' The string form is used only by the substring test in the ElseIf, so any credential
        ' whose name contains MelveFen_ takes that branch.
        Dim credencial = General.CredencialSistema.ToString
        If General.CredencialSistema = General.eCredencial.CyvoVio_5242_111 Then
            btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            chkVentaInafecta.EditValue = "S"
            deFechaEmision.Enabled = True

            'Habilitamos las columnas de cajas y botellas para esta credencial
            ColCantidad.Visible = False
            ColCajas.Visible = True
            ColBotellas.Visible = True
            ColCajas.VisibleIndex = 2
            ColBotellas.VisibleIndex = 3

            btnCliente.Visible = False

            ''es para obtener los datos del formulario y cargarlos 
            If Codigo_documento <> "" And Numero_serie > 0 Then
                busDocumento.Codigo = Codigo_documento
                cbSerie.EditValue = Numero_serie
            End If

            ' The tab order starts at the customer, runs through the conditions and the grid, and
            ' only then reaches the document, series, number, date and currency fields.
            busCliente.TabIndex = 0
            cbFormaPago.TabIndex = 1
            deFechaVencimiento.TabIndex = 2
            cboMotivo.TabIndex = 3
            busAlmacen.TabIndex = 4
            chAfectaInventario.TabIndex = 5
            chIgvDiferido.TabIndex = 6
            chkTransferenciaGratuita.TabIndex = 7
            chkVentaInafecta.TabIndex = 8
            chIncluyeIGV.TabIndex = 9
            txtObs.TabIndex = 10
            cboVendedor.TabIndex = 11
            cboOrdenDistribucion.TabIndex = 12
            gcDetalle.TabIndex = 13
            busDocumento.TabIndex = 14
            cbSerie.TabIndex = 15
            txtNumero.TabIndex = 16
            deFechaEmision.TabIndex = 17
            cbMoneda.TabIndex = 18
            txtTipoCambio.TabIndex = 19
        ElseIf InStr(credencial, "MelveFen_") <> 0 Then ''identificar la credencial
            ' FormatConditions(0) requires at least one format condition to be defined on
            ' gvDetalle, or this line throws.
            gvDetalle.FormatConditions(0).Appearance.BackColor = Color.LightYellow
            cbMoneda.EditValue = "02"
            chIncluyeIGV.EditValue = "N"
        End If
    End Sub

    Sub almacenPorDefecto()
        ' Val returns 0 for an empty or non-numeric setting, so nothing happens unless a positive
        ' branch id is configured. The warehouse is defaulted only for a new record (Id_Registro =
        ' 0), and only when the branch has a warehouse (idalmacen not 0).
        If Val(ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            If Id_Registro = 0 Then
                BESucursal = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal"))
                If BESucursal.idalmacen <> 0 Then
                    busAlmacen.EditValue = BESucursal.idalmacen
                End If
            End If
        End If
    End Sub

    Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        ' If the lookup throws, the exchange-rate field keeps its previous value and the error is
        ' shown in an alert instead of being raised.
        Try
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Comercial(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            ' The IGV rate is taken from the "tasa_igv" parameter for the given year and month. On
            ' failure cbIGV keeps its old value.
            cbIGV.EditValue = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub No_Registrado(ByVal Editar As Boolean)
        ' The dialog receives the header context it needs to price and validate a line: year, IGV
        ' rate, IGV-included flag, the customer channel's list and price ids, the flags, payment
        ' form and warehouse.
        Dim NuevoProducto As New Tran_Documento_Venta_No_Registrado
        NuevoProducto.Anio = deFechaEmision.EditValue.Year
        NuevoProducto.IGV = cbIGV.EditValue
        NuevoProducto.Incluye = IIf(chIncluyeIGV.Checked = True, "S", "N")
        NuevoProducto.Idlista = BECanalCliente.Idlista
        NuevoProducto.Idprecio = BECanalCliente.Idprecio
        NuevoProducto.FlagVentaInafecta = chkVentaInafecta.EditValue
        NuevoProducto.FlagTransferenciaGratuita = chkTransferenciaGratuita.EditValue
        NuevoProducto.FormaPago = cbFormaPago.EditValue
        NuevoProducto.idalmacen = busAlmacen.EditValue

        ' When the grid is empty, the line glosa comes from the observation box. Otherwise it is
        ' copied from the first existing row, so all lines share it.
        If TB.Rows.Count = 0 Then
            NuevoProducto.Glosa = txtObs.EditValue
        Else
            NuevoProducto.Glosa = TB.Rows(0).Item("glosa")
        End If

        'Aqui pregunto si esta editando el producto
        If Editar = True Then
            ' In edit mode the dialog is prefilled from the focused grid row. Code fields are
            ' trimmed before being passed.
            NuevoProducto.BE.Cuenta = Trim(gvDetalle.GetFocusedRowCellValue("cuenta"))
            NuevoProducto.BE.Partida = Trim(gvDetalle.GetFocusedRowCellValue("partida"))
            NuevoProducto.BE.Codigo_Concepto = gvDetalle.GetFocusedRowCellValue("codigo_concepto")
            NuevoProducto.BE.Codigo_Producto = Trim(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
            NuevoProducto.BE.Cantidad = gvDetalle.GetFocusedRowCellValue("cantidad")
            NuevoProducto.BE.Precio_Unitario = gvDetalle.GetFocusedRowCellValue("precio_unitario")
            NuevoProducto.BE.Porc_Descuento = gvDetalle.GetFocusedRowCellValue("porc_descuento")
            NuevoProducto.BE.Descuento = gvDetalle.GetFocusedRowCellValue("descuento")
            NuevoProducto.BE.Importe_Impuesto = gvDetalle.GetFocusedRowCellValue("importe_impuesto")
            NuevoProducto.BE.Importe_SubTotal = gvDetalle.GetFocusedRowCellValue("importe_subtotal")
            NuevoProducto.BE.Importe_Total = gvDetalle.GetFocusedRowCellValue("importe_total")
            NuevoProducto.BE.Codigo_UniMed = Trim(gvDetalle.GetFocusedRowCellValue("codigo_unimed"))
            NuevoProducto.BE.Flag_Inafecto = gvDetalle.GetFocusedRowCellValue("flag_inafecto")
            NuevoProducto.BE.Glosa = gvDetalle.GetFocusedRowCellValue("glosa")
            NuevoProducto.BE.Flag_Titulo = chkTransferenciaGratuita.EditValue
            NuevoProducto.BE.flag_promocion = "N"
        End If

        If General.CredencialSistema = General.eCredencial.CyvoVio_5242_111 Then
            'Os traigo las cajas y botellas 
            NuevoProducto.BE.Cajas = gvDetalle.GetFocusedRowCellValue("cajas")
            NuevoProducto.BE.Botellas = gvDetalle.GetFocusedRowCellValue("botellas")
        End If

        ' For a new line, the four code fields are cleared so that the dialog opens with no
        ' product, account, partida or concept selected.
        If Editar = False Then
            NuevoProducto.BE.Cuenta = ""
            NuevoProducto.BE.Partida = ""
            NuevoProducto.BE.Codigo_Concepto = 0
            NuevoProducto.BE.Codigo_Producto = ""
        End If
        NuevoProducto.AgregarVarios = agregarVarios
        ' Stock is never validated for document code "003". For any other code it is validated
        ' only when the affects-inventory box holds "S".
        If busDocumento.Codigo = "003" Then
            NuevoProducto.NoValidaStock = True
        Else
            NuevoProducto.NoValidaStock = IIf(chAfectaInventario.EditValue = "S", False, True)
        End If

        NuevoProducto.ShowDialog()

        ''aqui obtenemos el resultado 
        If NuevoProducto.Tag = "1" Then

            ''Valida si el producto ya fue ingresado
            Dim row = TB.Select("codigo_producto='" & Replace(NuevoProducto.BE.Codigo_Producto, "'", "''") & "'")  'codigo_producto
            If row.Length > 0 Then


                Dim rows = TB.Select("codigo_producto='" & Replace(NuevoProducto.BE.Codigo_Producto, "'", "''") & "'")
                ' For a product that is already present, each matching row's cantidad rises by one
                ' rather than by the dialog's quantity. With CyvoVio_5242_111, the dialog's boxes
                ' and bottles are added: for example, a row with cantidad 3 and cajas 2, plus a
                ' dialog result of cajas 1, becomes cantidad 4 and cajas 3.
                For i As Integer = 0 To rows.Length - 1 Step 1
                    Dim r As DataRow = rows(i)
                    r.Item("cantidad") += 1

                    If General.CredencialSistema = General.eCredencial.CyvoVio_5242_111 Then
                        r.Item("cajas") += NuevoProducto.BE.Cajas
                        r.Item("botellas") += NuevoProducto.BE.Botellas
                    End If
                Next
                TB.AcceptChanges()
            Else

                Dim NuevaFila As DataRow = TB.NewRow

                ' The sequence number is the next position: with 4 rows already in TB, the new row
                ' gets 5.
                NuevaFila("secuencia") = TB.Rows.Count + 1
                NuevaFila("codigo_producto") = IIf(NuevoProducto.BE.Codigo_Producto <> "", NuevoProducto.BE.Codigo_Producto, IIf(NuevoProducto.BE.Cuenta <> "", NuevoProducto.BE.Cuenta, IIf(NuevoProducto.BE.Partida <> "", NuevoProducto.BE.Partida, NuevoProducto.BE.Codigo_Concepto)))
                ' The description falls back in order to product, account, partida and concept
                ' name, taking the first source whose code is not empty.
                NuevaFila("producto") = IIf(NuevoProducto.BE.Codigo_Producto <> "", NuevoProducto.BE.Producto, IIf(NuevoProducto.BE.Cuenta <> "", NuevoProducto.BE.Cuenta_Nombre, IIf(NuevoProducto.BE.Partida <> "", NuevoProducto.BE.Partida_Nombre, NuevoProducto.BE.Concepto_Nombre)))
                NuevaFila("cuenta") = NuevoProducto.BE.Cuenta
                NuevaFila("partida") = NuevoProducto.BE.Partida
                NuevaFila("codigo_concepto") = NuevoProducto.BE.Codigo_Concepto
                NuevaFila("codigo_producto") = NuevoProducto.BE.Codigo_Producto
                NuevaFila("cantidad") = NuevoProducto.BE.Cantidad
                NuevaFila("precio_unitario") = NuevoProducto.BE.Precio_Unitario
                NuevaFila("porc_descuento") = NuevoProducto.BE.Porc_Descuento
                NuevaFila("descuento") = NuevoProducto.BE.Descuento
                NuevaFila("importe_impuesto") = NuevoProducto.BE.Importe_Impuesto
                NuevaFila("importe_subtotal") = NuevoProducto.BE.Importe_SubTotal
                NuevaFila("importe_total") = NuevoProducto.BE.Importe_Total
                NuevaFila("codigo_unimed") = NuevoProducto.BE.Codigo_UniMed
                NuevaFila("unidad_medida") = NuevoProducto.BE.unidad_medida
                NuevaFila("flag_inafecto") = NuevoProducto.BE.Flag_Inafecto
                NuevaFila("glosa") = NuevoProducto.BE.Glosa
                NuevaFila("codigo_padre") = NuevoProducto.BE.codigo_padre
                NuevaFila("producto2") = NuevoProducto.BE.Producto2
                NuevaFila("codigo_unimed_sunat") = NuevoProducto.BE.Unidad_medida_SUNAT
                NuevaFila("flag_titulo") = NuevoProducto.BE.Flag_Titulo
                NuevaFila("flag_promocion") = "N"

                If General.CredencialSistema = General.eCredencial.CyvoVio_5242_111 Then
                    'Os traigo las cajas y botellas 
                    NuevaFila("cajas") = NuevoProducto.BE.Cajas
                    NuevaFila("botellas") = NuevoProducto.BE.Botellas
                End If
                TB.Rows.Add(NuevaFila)
            End If

        Else
            agregarVarios = False
        End If

        ' AcceptChanges marks every row as unchanged before the grid is refreshed and its columns
        ' are refitted. Actualizar_Labels then runs on the updated table.
        TB.AcceptChanges()
        gvDetalle.RefreshData()
        gvDetalle.BestFitColumns()

        Actualizar_Labels()
    End Sub

    Sub HabilitaIGV()     'CAMBIANDO POR LO NORMAL DE UN CLIENTE
        ' Rows(0) requires that the customer lookup's table holds at least one row. A customer
        ' with idcanal "2" forces the IGV-included option on and locks it; any other channel turns
        ' the option off and lets the user change it.
        If busCliente.Tabla.Rows(0).Item("idcanal") = "2" Then
            chIncluyeIGV.Checked = True
            chIncluyeIGV.Enabled = False
        Else
            chIncluyeIGV.Checked = False
            chIncluyeIGV.Enabled = True
        End If

    End Sub

#End Region

End Class
