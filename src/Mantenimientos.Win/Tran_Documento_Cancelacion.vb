' Registers and annuls collections against one sales document. Load reads the header into BE by
' IdRegistro and calls Actualizar, which loads the collections and derives Saldo. Grabar checks a
' new amount against BE and Saldo, saves one movement in the document's currency, and calls
' Actualizar again. Eliminar annuls the focused collection and also refreshes. IdRegistro must be
' set before the form loads.
Imports System.Collections.Generic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>
''' Collections (cancelación) of a sales document: shows the document IdRegistro with its total, what was collected and
''' the balance, registers a new collection of at most the balance (movimiento_documento) and annuls the focused one.
''' </summary>
Public Class Tran_Documento_Cancelacion

    Public Property IdRegistro As Integer

    ''' <summary>
    ''' BE holds the header loaded once in Load, and Saldo is the cap that Grabar enforces until the
    ''' next Actualizar.
    ''' </summary>
    Dim BE As New Documento_Transaccion_BE
    Dim TB As New DataTable
    Dim Saldo As Decimal

    Private Sub Tran_Documento_Cancelacion_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            cbFormaPago.Properties.DataSource = New FormaPagoComercial_BL().Lista_CB()
            cbFormaPago.EditValue = "001"
            deFecha.EditValue = Now.Date
            ' The header must load before Actualizar, which reads BE.Codigo_Moneda and
            ' BE.Importe_Total.
            BE = Documento_Transaccion_BL.Obtener_Cabecera_Light(IdRegistro)
            txtDocumento.EditValue = BE.Codigo_Documento & " " & BE.Numero_Serie & "-" & BE.Numero_Documento
            txtCliente.EditValue = BE.Nombre
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Reloads the collections and recomputes the balance in the document's currency.</summary>
    Sub Actualizar()
        TB = Documento_Transaccion_BL.Listar_Todos_Movimientos(IdRegistro)
        gcMovimientos.DataSource = TB
        gvMovimientos.BestFitColumns()
        Dim cobrado As Decimal = 0
        For Each dr As DataRow In TB.Rows
            ' IIf evaluates both arguments, so TB must have both columns. For example, with
            ' currency "02", a total of 500 and importe_me rows of 200 and 100, cobrado is 300 and
            ' Saldo is 200.
            cobrado += IIf(BE.Codigo_Moneda = "02", dr("importe_me"), dr("importe_mn"))
        Next
        Saldo = BE.Importe_Total - cobrado
        txtTotal.EditValue = BE.Importe_Total
        txtACuenta.EditValue = cobrado
        txtSaldo.EditValue = Saldo
        ' The amount is prefilled with the full balance, so saving without editing collects the
        ' remainder.
        txtImporte.EditValue = Saldo
    End Sub

    Public Sub Grabar()
        ' Val turns non-numeric text into 0, which the zero check below rejects.
        Dim importe As Decimal = Val(txtImporte.EditValue)
        ' A header with no IdTransaccion or with status "05" is refused before any amount checks.
        If BE.IdTransaccion = 0 Or BE.Codigo_Estado = "05" Then
            AlertControl1.Show(Me, "Denegado", "El documento no existe o está anulado.", "", My.Resources.problema)
            Exit Sub
        End If
        If importe <= 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un importe mayor a cero.", "", My.Resources.problema)
            txtImporte.Focus()
            Exit Sub
        End If
        ' An amount equal to Saldo is accepted. With Saldo 200, 200 passes and 200.01 is refused.
        If importe > Saldo Then
            AlertControl1.Show(Me, "Denegado", "El importe supera el saldo del documento (" & Format(Saldo, "n2") & ").", "", My.Resources.problema)
            txtImporte.Focus()
            Exit Sub
        End If
        If cbFormaPago.EditValue Is Nothing Or Not IsDate(deFecha.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la fecha y la forma de pago.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            Dim mov As New Documento_Transaccion_BE.MovimientoBE
            mov.idtransaccion = IdRegistro
            mov.fecha = CDate(deFecha.EditValue)
            mov.codigo_forma_pagoventa = cbFormaPago.EditValue
            mov.codigo_moneda = BE.Codigo_Moneda
            mov.tipo_cambio = BE.Tipo_Cambio
            mov.importe = importe
            ' The other currency is converted at the document's exchange rate.
            If BE.Codigo_Moneda = "02" Then
                mov.importe_me = importe
                ' The foreign branch does not round. For example, 100 in "02" at 3.5 gives
                ' importe_mn 350. The local branch rounds to two decimals, so 350 at 3.5 gives
                ' importe_me 100, and a rate of zero gives 0.
                mov.importe_mn = importe * BE.Tipo_Cambio
            Else
                mov.importe_mn = importe
                mov.importe_me = If(BE.Tipo_Cambio > 0, Math.Round(importe / BE.Tipo_Cambio, 2), 0)
            End If
            mov.documento_referencia = CStr(If(txtReferencia.EditValue, ""))
            mov.glosa = CStr(If(txtGlosa.EditValue, ""))
            mov.idauditoria = 0
            ' The movement is sent as a one-item list.
            Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE) From {mov})
            AlertControl1.Show(Me, "Éxito", "Se registró la cancelación.", "", My.Resources.accept)
            txtReferencia.EditValue = ""
            txtGlosa.EditValue = ""
            ' Refreshing after saving lowers Saldo, so the next save is capped by the reduced
            ' balance.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Eliminar()
        ' With no focused row the value is Nothing and nothing is annulled.
        If gvMovimientos.GetFocusedRowCellValue("movimiento") Is Nothing Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim FM As New Mensaje_Confirmacion
        FM.Titulo = "Pregunta"
        FM.Mensaje = "¿Esta seguro de anular la cancelación " & gvMovimientos.GetFocusedRowCellValue("movimiento") & "?"
        FM.ShowDialog()
        ' Only a positive answer annuls. Any other close of the dialog leaves the movement in
        ' place.
        If FM.Respuesta = True Then
            Try
                ' The document id and the focused movement number identify what is annulled, and
                ' Actualizar then raises Saldo again.
                Documento_Transaccion_BL.EliminaMovimiento(IdRegistro, gvMovimientos.GetFocusedRowCellValue("movimiento"))
                Actualizar()
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try
        End If
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
