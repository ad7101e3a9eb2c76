' Lets the user register a corporate gift card and then generate its accounting voucher. On load
' the inputs are cleared. On save, preparar copies the inputs into the shared BEGiftPos entity,
' including a single detail line, and the business layer stores it. Only after a successful store
' is the voucher requested. The form then marks its Tag and closes.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration

Public Class GCCorporativo_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shared between preparar and Grabar. It is reused on every save attempt, with preparar
    ''' overwriting its fields and replacing Detalles each time.
    ''' </summary>
    Dim BEGiftPos As New TelviZo.BusinessEntities.Gift_Card_Sede_Central_BE
    Dim BL As New TelviZo.BusinessLogic.Gift_Card_Sede_Central_BL
    Dim TB As DataTable
    Public Property Nuevo As Boolean

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any exception from clearing is shown as an alert instead of being thrown to the caller.
    ''' </summary>
    Sub CargarDatos()
        Try
            Limpiar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Sub Limpiar()
        txtBeneficiario.EditValue = Nothing
        txtImporte.EditValue = Nothing
        txtGC.EditValue = Nothing

        ' The cost-center selector is cleared too, so preparar passes Nothing unless the user
        ' picks a center.
        CCostos.Codigo = Nothing
    End Sub


    Sub preparar()

        ' Failed conversions here raise exceptions that Grabar catches and reports, so nothing is
        ' sent to BL.
        BEGiftPos.Ingresos = CDec(txtImporte.EditValue)
        BEGiftPos.idvendedor = CInt("39")
        BEGiftPos.Gift_Card = txtGC.EditValue
        BEGiftPos.Codigo_Estado = "01"
        BEGiftPos.idsucursal = CInt("1")
        BEGiftPos.centro_costos = CCostos.Codigo
        BEGiftPos.idpersona = CInt(BusCliente.Codigo)

        ' Exactly one detail with Secuencia 1 is built, and its Importe repeats the header
        ' Ingresos, both taken from txtImporte.
        Dim BE As Gift_Card_Sede_Central_BE.DetalleBE
        Dim detalles As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)
        BE = New Gift_Card_Sede_Central_BE.DetalleBE

        BE.Secuencia = 1
        BE.Codigo_Gift = txtGC.EditValue
        ' The branch comes from app settings, while the header idsucursal above is fixed at 1, so
        ' the two can differ.
        BE.idsucursal = ConfigurationManager.AppSettings("idsucursal")
        BE.DocRefer = ""
        BE.Beneficiario = txtBeneficiario.EditValue
        BE.Codigo_Movimiento_Caja = 0
        BE.Codigo_Moneda = "01"
        BE.Importe = CDec(txtImporte.EditValue)
        BE.Factor = 1
        BE.Codigo_Estado = "01"
        BE.idtransaccion = 0
        detalles.Add(BE)
        BEGiftPos.Detalles = detalles
    End Sub


    Sub Grabar()

        Try
            preparar()
            ' The voucher is requested by gift card code only after the save succeeds. The form
            ' closes even if voucher generation fails.
            If BL.Nuevo_Corporativo(BEGiftPos, False) Then
                Dim resultado As Boolean = BL.Genera_Voucher_Contable_GC_Corporativo(BEGiftPos.Gift_Card)

                If resultado Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la agencia", "Ok", My.Resources.ok)
                Else
                    AlertControl1.Show(Me, "Error", "Se grabo la gift card pero no se genero el voucher contable", "error", My.Resources.problema)
                End If
                ' Tag "1" tells the caller a record was saved. On a failed save, Tag stays unset
                ' and the form remains open for retry.
                Me.Tag = "1"
                Salir()
            Else
                AlertControl1.Show(Me, "Error", "No se grabó el registro", "error", My.Resources.problema)
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub GCCorporativo_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

End Class
