' Loads a sales sheet picked in ImportarVentasXLS, works on a copy of it, and shows that copy in
' the grid. On the copy, each row's text labels for document type, payment form and currency are
' turned into codes, and its customer number is resolved to a person id, creating the person
' through Persona_BL when none is found. A second button then groups the rows by series and number
' and builds one DocumentoVenta_BE per group, holding its item and payment rows. Each document is
' recorded through DocumentoVenta_BL. relacionar has to run first, because llenaDocumento and the
' recording loop read columns that only TBTemp holds.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class importarVentas
    ''' <summary>
    ''' TB keeps the sheet as the dialog returned it; TBTemp is the working copy with the added code
    ''' columns, bound to the grid and read by llenaDocumento and the recording loop.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBTemp As New DataTable
    Dim msg_error As String
    Dim BL

    Public Sub inicio()
        actualizar()
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' RunWorkerAsync throws InvalidOperationException if hiloDatos is still busy, so calling
        ' actualizar again before the worker finishes fails.
        hiloDatos.RunWorkerAsync()
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        ' ShowDialog blocks until the dialog closes, so Tabla is read afterwards and replaces the
        ' previous sheet in TB.
        Dim f As New ImportarVentasXLS
        f.ShowDialog()
        TB = f.Tabla
        relacionar()
    End Sub

    Public Sub relacionar()
        ' Copying rebuilds TBTemp from the untouched sheet on every call, so the added codes never
        ' reach TB and the Columns.Add calls below never meet columns that already exist.
        TBTemp = TB.Copy

        TBTemp.Columns.Add("codigo_documento", GetType(String))
        TBTemp.Columns.Add("codigo_auxiliar", GetType(Integer))
        TBTemp.Columns.Add("idpersona", GetType(Integer))

        TBTemp.Columns.Add("codigo_forma_pago", GetType(String))
        TBTemp.Columns.Add("codigo_moneda", GetType(String))

        TBTemp.Columns.Add("codigo_punto_emision", GetType(Integer))

        Dim i As Integer = 0
        For Each fila As DataRow In TBTemp.Rows
            i = i + 1
            If i = 11 Then Exit For

            ' Only series "004" gets an emission point (5); rows of every other series keep DBNull
            ' in codigo_punto_emision.
            If fila("nro_serie") = "004" Then fila("codigo_punto_emision") = 5

            ' A type not in this list, or a missing one, leaves codigo_documento as DBNull; "003"
            ' is what later marks a document as a credit note.
            If Not IsDBNull(fila("tipo_doc")) Then
                If fila("tipo_doc") = "BMANUAL" Then
                    fila("codigo_documento") = "002"
                ElseIf fila("tipo_doc") = "TB" Then
                    fila("codigo_documento") = "028"
                ElseIf fila("tipo_doc") = "TF" Then
                    fila("codigo_documento") = "027"
                ElseIf fila("tipo_doc") = "NC" Then
                    fila("codigo_documento") = "003"
                End If
            End If

            If Not IsDBNull(fila("dniruc")) Then
                Dim CodTipoIdentidad As String
                ' For example, "20123456789" gives "20" and is looked up as "01", while "45678912"
                ' gives "45" and is looked up as "02".
                Dim text_numero As String = fila("dniruc").ToString.Substring(0, 2)
                ' A number starting with 10 or 20 is looked up as identity type 01 (RUC), anything else
                ' as 02 (DNI), the types a new customer is created with. Substring needs at least two characters.
                If text_numero = "10" Or text_numero = "20" Then
                    CodTipoIdentidad = "01"
                Else
                    CodTipoIdentidad = "02"
                End If

                Dim idpersona As Integer = 0
                ' A result of 0 means no person matched this type and number, and that is the
                ' signal to create one below.
                idpersona = Persona_BL.Obtener_IdPersona(1, "N", CodTipoIdentidad, fila("dniruc"))

                If idpersona = 0 Then
                    Dim Persona As New Persona_BE
                    If text_numero = "10" Or text_numero <> "20" Then
                        Persona.Flag_PNatural = "S"
                        Persona.Tipo_Identidad = CodTipoIdentidad
                        Dim nombre_separado() As String
                        ' The trimmed name is split at single spaces: "PEREZ GOMEZ ANA" gives
                        ' PEREZ, GOMEZ and ANA. With four or more words, the fourth replaces the
                        ' third as Nombres. Fewer than three words makes the indexing throw.
                        nombre_separado = RTrim(fila("rsnombre")).ToString.Split(CChar(" "))
                        Persona.Apellido_Paterno = nombre_separado(0)
                        Persona.Apellido_Materno = nombre_separado(1)
                        Persona.Nombres = nombre_separado(2)
                        If nombre_separado.Length > 3 Then Persona.Nombres = nombre_separado(3)

                    ElseIf text_numero = "20" Then 'Persona Juridica
                        Persona.Tipo_Identidad = "01"
                        Persona.Flag_PNatural = "N"
                    End If

                    Persona.Numero_Identidad = fila("dniruc")
                    Persona.Persona = fila("rsnombre")

                    ' A missing address is stored as an empty string; IIf evaluates both branches,
                    ' which is harmless here because neither of them can throw.
                    Persona.Direccion = IIf(IsDBNull(fila("direccion")), "", fila("direccion"))
                    Persona.Flag_PNatural = "S"
                    Persona.Flag_Extranjero = "N"
                    Persona.Flag_Multiple = "N"
                    Persona.Codigo_Estado = "01"
                    ' Nuevo returns the id of the new person, which is stored just like a found
                    ' id.
                    idpersona = Persona_BL.Nuevo(Persona, 1)
                End If

                ' Rows without dniruc keep DBNull here, and the recording loop passes that value
                ' to llenaDocumento as the person id.
                fila("idpersona") = idpersona
            End If

            ' The full sheet label picks the code, so "VI VISA" becomes "002". "AE AMERICAN
            ' EXPRESS" is given an empty code, and any other label leaves DBNull.
            If Not IsDBNull(fila("formapago")) Then
                If fila("formapago") = "EF EFECTIVO" Then
                    fila("codigo_forma_pago") = "001"
                ElseIf fila("formapago") = "VI VISA" Then
                    fila("codigo_forma_pago") = "002"
                ElseIf fila("formapago") = "MC MASTERCARD" Then
                    fila("codigo_forma_pago") = "003"
                ElseIf fila("formapago") = "DD DINERS" Then
                    fila("codigo_forma_pago") = "009"
                ElseIf fila("formapago") = "AE AMERICAN EXPRESS" Then
                    fila("codigo_forma_pago") = ""
                ElseIf fila("formapago") = "NC NOTA CREDITO" Then
                    fila("codigo_forma_pago") = "004"
                End If
            End If

            ' "S SOLES" becomes "01" and "D DOLARES" becomes "02"; any other value leaves
            ' codigo_moneda as DBNull.
            If Not IsDBNull(fila("moneda_de_pago")) Then
                If fila("moneda_de_pago") = "S SOLES" Then
                    fila("codigo_moneda") = "01"
                ElseIf fila("moneda_de_pago") = "D DOLARES" Then
                    fila("codigo_moneda") = "02"
                End If
            End If
        Next

        gcPrincipal.DataSource = TBTemp
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub BarLargeButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem3.ItemClick
        relacionar()
    End Sub

    ''' <summary>
    ''' The header comes from the given row, the items from every row with the same series and
    ''' number, and the payments from those same rows whose formapago is not empty. On an exception
    ''' the alert is shown and the document is still returned as filled so far, so the caller
    ''' records it anyway.
    ''' </summary>
    Function llenaDocumento(ByVal fila As DataRow, ByVal idpersona As Integer) As DocumentoVenta_BE
        Dim Documento As New DocumentoVenta_BE
        Try
            'Llena Documento padre
            Documento.Numero_Serie = fila("nro_serie")
            Documento.Numero_Documento = fila("numerodoc")

            Documento.Codigo_Documento = fila("codigo_documento")
            Documento.Importe_SubTotal = fila("montobase")
            Documento.Importe_igv = fila("igv")
            Documento.Importe_Total = fila("monto_neto")
            ' A missing discount percentage or discount amount becomes 0.
            Documento.Porc_descuento = IIf(IsDBNull(fila("desc")), 0, fila("desc"))
            Documento.Importe_Descuento = IIf(IsDBNull(fila("descuento")), 0, fila("descuento"))
            Documento.Idpersona = idpersona
            Documento.Flag_Venta_Personal = "N"
            Documento.Nombre = fila("rsnombre")
            Documento.Fecha = fila("emision")

            ' The 18 percent rate here matches the 1.18 divisor and the 0.18 factor used on each
            ' item below.
            Documento.Porc_impuesto = 18
            Documento.Tipo_Cambio = fila("tc")
            Documento.Codigo_punto_emision = fila("codigo_punto_emision")

            Documento.Flag_pos = "S"
            Documento.Codigo_Moneda = fila("codigo_moneda")

            ' Only document code "003" (mapped from "NC") is flagged as a credit note.
            If Documento.Codigo_Documento = "003" Then
                Documento.Flag_notacredito = "S"
            Else
                Documento.Flag_notacredito = "N"
            End If

            '========Llena detalle=============
            Dim DetalleBE As DocumentoVenta_BE.DetalleBE
            Dim ListadoDetalle As New List(Of DocumentoVenta_BE.DetalleBE)
            Dim Articulos() As DataRow
            Articulos = TBTemp.Select("nro_serie='" & fila("nro_serie") & "' and numerodoc='" & fila("numerodoc") & "'")
            For y = 0 To Articulos.Length - 1
                Dim RowArticulo As DataRow = Articulos(y)

                DetalleBE = New DocumentoVenta_BE.DetalleBE
                DetalleBE.Cantidad = RowArticulo("cant")
                DetalleBE.Precio_Unitario = RowArticulo("pu")
                DetalleBE.Porcentaje_Descuento = RowArticulo("dcto")
                ' The item value is treated as tax-included: a valor of 118 gives a subtotal of
                ' 100, tax of 18 and a total of 118.
                DetalleBE.Importe_SubTotal = RowArticulo("valor") / 1.18
                DetalleBE.Importe_Impuesto = DetalleBE.Importe_SubTotal * 0.18
                DetalleBE.Importe_Total = RowArticulo("valor")

                DetalleBE.Codigo_Producto = RowArticulo("articulo")
                DetalleBE.Glosa = ""

                ListadoDetalle.Add(DetalleBE)
            Next
            Documento.Detalles = ListadoDetalle
            '========================

            'llena movimiento
            Dim MovimientoBE As DocumentoVenta_BE.MovimientoBE
            Dim ListadoMovimiento As New List(Of DocumentoVenta_BE.MovimientoBE)
            Dim Pagos() As DataRow
            ' The filter uses formapago, the sheet label, not the mapped code, so a row whose
            ' label had no code mapped still becomes a payment.
            Pagos = TBTemp.Select("nro_serie='" & fila("nro_serie") & "' and numerodoc='" & fila("numerodoc") & "' and formapago<>''")
            For x = 0 To Pagos.Length - 1
                Dim RowPagos As DataRow = Pagos(x)

                MovimientoBE = New DocumentoVenta_BE.MovimientoBE
                MovimientoBE.Codigo_Forma_PagoVenta = RowPagos("codigo_forma_pago")
                MovimientoBE.Importe_Total = RowPagos("cantpago")
                Dim nota_credito_referencia As String = ""
                If Not IsDBNull(RowPagos("documento_referencia")) Then
                    ' The "C*" marker is removed, and anything shorter than 11 characters
                    ' afterwards counts as no reference: "C*F001-123456" keeps "F001-123456",
                    ' which is exactly 11 characters.
                    nota_credito_referencia = RowPagos("documento_referencia").ToString.Replace("C*", "")

                    If nota_credito_referencia.Length < 11 Then nota_credito_referencia = ""
                End If
                MovimientoBE.NC_Documento = nota_credito_referencia
                ' The credit-note balance, gift card, bank and reference fields are all sent as
                ' zero or empty.
                MovimientoBE.NC_Saldo = 0
                MovimientoBE.NC_Origen = ""
                MovimientoBE.Codigo_Movimiento_Caja_Ref = 0
                MovimientoBE.Codigo_Transaccion_Ref = 0
                MovimientoBE.Flag_NC_Otro_Pos = ""
                MovimientoBE.Gift_Card = ""
                MovimientoBE.Gift_Saldo = 0
                ' The payment currency comes from the payment row's own mapped code, not from the
                ' header row's.
                MovimientoBE.Codigo_Moneda = RowPagos("codigo_moneda")
                MovimientoBE.Codigo_banco = ""

                MovimientoBE.Fecha = RowPagos("emision")

                MovimientoBE.Cuenta_banco = ""
                MovimientoBE.Codigo_banco = ""

                ListadoMovimiento.Add(MovimientoBE)
            Next
            Documento.Movimientos = ListadoMovimiento
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        Return Documento
    End Function

    Sub llenaPersona()

    End Sub
    ''' <summary>
    ''' Records each sale once, at the first row of its series and number (llenaDocumento takes all its rows),
    ''' skipping rows with no net amount.
    ''' </summary>
    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem2.ItemClick
        Try
            Dim i As Integer = 0
            Dim DocumentoVentaBE As New DocumentoVenta_BE
            For Each fila As DataRow In TBTemp.Rows
                i = i + 1
                If i = 11 Then Exit For

                '************Validaciones de datos ***********
                If IsDBNull(fila("monto_neto")) Then Continue For
                If TBTemp.Select("nro_serie='" & fila("nro_serie") & "' and numerodoc='" & fila("numerodoc") & "'")(0) IsNot fila Then Continue For

                '***************************
                DocumentoVentaBE = llenaDocumento(fila, fila("idpersona"))
                ' Documents are sent one at a time. An exception in any call jumps to the Catch,
                ' so none of the rows after it are sent.
                Dim msg_error As String = DocumentoVenta_BL.NuevoComercialMF(DocumentoVentaBE, Nothing, Nothing, Nothing, Nothing, False)
            Next
        Catch ex As Exception
            ' The alert pairs a fixed support message with the exception text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
