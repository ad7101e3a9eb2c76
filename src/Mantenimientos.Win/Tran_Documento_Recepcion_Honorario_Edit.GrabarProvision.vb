' Builds a provision record from a received fee document identified by _Id_Registro so that it can
' be posted to the accounting period passed in. Grabar_Provision reads the document header and its
' detail rows through Documento_Recepcion_BL, then copies the header into the form-level BE_Prov.
' It then calls Grabar_Voucher and turns each detail row into a provision detail line. Any failure
' is shown to the user in an alert rather than raised to the caller.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors

Partial Public Class Tran_Documento_Recepcion_Honorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Metodos"
    Public Sub Grabar_Provision(ByVal Anio_Contable As Integer, ByVal Mes_Contable As Integer, ByVal Obs_Procesado As String)

        Try
            ' Header and details are reloaded from the business layer here, so BE and TB_Det
            ' overwrite whatever the form held before.
            BE = Documento_Recepcion_BL.Obtener_Cabecera(_Id_Registro)
            TB_Det = Documento_Recepcion_BL.Listar_Todos_Detalles(_Id_Registro)

            BE_Prov.IdVoucher = IdVoucher
            BE_Prov.Codigo_Recepcion = BE.Codigo_Recepcion
            BE_Prov.Tipo_Persona = BE.Tipo_Persona
            BE_Prov.IdPersona = BE.IdPersona
            BE_Prov.Codigo_Documento = BE.Codigo_Documento
            BE_Prov.Documento = BE.Documento
            BE_Prov.IdProyecto = BE.IdProyecto
            BE_Prov.Fecha = BE.Fecha_Emision
            BE_Prov.Vencimiento = BE.Fecha_Vencimiento
            BE_Prov.Recepcion = BE.Fecha_Recepcion
            BE_Prov.Glosa = BE.Glosa
            ' With "n4" the rate gets four decimals, so 3.7 becomes "3.7000". The "n" amounts
            ' below get two decimals and group separators, so 1234.5 becomes "1,234.50" under a
            ' culture that uses commas.
            BE_Prov.Tipo_Cambio = Format(BE.Tipo_Cambio, "n4")
            BE_Prov.Porcentaje_IGV = BE.Porcentaje_IGV
            BE_Prov.Tiene_Detraccion = BE.Tiene_Detraccion
            BE_Prov.Porcentaje_Detraccion = BE.Porcentaje_Detraccion
            BE_Prov.Flag_Fondo_Garantia = BE.Flag_Fondo_Garantia
            BE_Prov.Porcentaje_Fondo_Garantia = BE.Porcentaje_Fondo_Garantia
            BE_Prov.Calculo_Manual = BE.Calculo_Manual
            ' Only code "01" maps to "S". Any other currency code, including an empty one, maps to
            ' "$".
            If BE.Codigo_Moneda = "01" Then
                BE_Prov.Moneda = "S"
            Else
                BE_Prov.Moneda = "$"
            End If
            BE_Prov.Detraccion_Soles = Format(BE.Detraccion_Soles, "n")
            BE_Prov.Detraccion_Dolares = Format(BE.Detraccion_Dolares, "n")
            BE_Prov.Fondo_Garantia_Soles = Format(BE.Fondo_Garantia_Soles, "n")
            BE_Prov.Fondo_Garantia_Dolares = Format(BE.Fondo_Garantia_Dolares, "n")
            BE_Prov.Valor_Venta_Soles = Format(BE.Valor_Venta_Soles, "n")
            BE_Prov.Valor_Venta_Dolares = Format(BE.Valor_Venta_Dolares, "n")
            BE_Prov.IGV_Soles = Format(BE.IGV_Soles, "n")
            BE_Prov.IGV_Dolares = Format(BE.IGV_Dolares, "n")
            BE_Prov.No_Afecto_Soles = Format(BE.No_Afecto_Soles, "n")
            BE_Prov.No_Afecto_Dolares = Format(BE.No_Afecto_Dolares, "n")
            BE_Prov.Total_Soles = Format(BE.Total_Soles, "n")
            BE_Prov.Total_Dolares = Format(BE.Total_Dolares, "n")
            BE_Prov.Neto_Pagar_Soles = Format(BE.Neto_Pagar_Soles, "n")
            BE_Prov.Neto_Pagar_Dolares = Format(BE.Neto_Pagar_Dolares, "n")
            BE_Prov.Aplicar_Retencion = BE.Aplicar_Retencion
            BE_Prov.Porc_Renta = BE.Porc_Renta
            BE_Prov.Imp_Renta_Soles = BE.Imp_Renta_Soles
            BE_Prov.Imp_Renta_Dolares = BE.Imp_Renta_Dolares
            BE_Prov.Codigo_Moneda = BE.Codigo_Moneda
            BE_Prov.Forma_Pago = BE.Codigo_ForPag
            BE_Prov.Anio_Contable = Anio_Contable
            BE_Prov.Mes_Contable = Mes_Contable
            BE_Prov.Obs_Aprobado = Obs_Procesado
            ' The reference document fields are cleared, so the provision is not linked to any
            ' other document.
            BE_Prov.Codigo_Documento_Ref = ""
            BE_Prov.Numero_Documento_Ref = ""
            BE_Prov.IdProvision_Ref = 0
            BE_Prov.Flag_NoIGV = "N" '<-- No Aplica a Recepciones
            BE_Prov.Programacion = BE.Fecha_Programacion

            ' Grabar_Voucher runs after the header fields are set and before the detail list below
            ' is attached to BE_Prov.Detalles.
            Grabar_Voucher()

            'Grabando Detalle
            Dim rDet As DataRow
            Dim Det As Provision_BE.DetalleBE
            Dim ln As Integer = 0
            Dim LDetalles As New List(Of Provision_BE.DetalleBE)
            For Each rDet In TB_Det.Rows
                Det = New Provision_BE.DetalleBE
                ' ln is incremented before it is assigned, so sequences are 1-based. Three detail
                ' rows give 1, 2 and 3.
                ln += 1
                Det.Secuencia = ln
                Det.DH = rDet.Item("dh")
                Det.Glosa = rDet.Item("glosa")
                Det.Importe_Soles = Format(rDet.Item("importe_soles"), "n")
                Det.Importe_Dolares = Format(rDet.Item("importe_dolares"), "n")
                Det.No_Afecto_Soles = Format(rDet.Item("no_afecto_soles"), "n")
                Det.No_Afecto_Dolares = Format(rDet.Item("no_afecto_dolares"), "n")
                ' Cost center and partida are stripped of leading and trailing spaces. The other
                ' text columns are copied as read.
                Det.Centro_Costo = Trim(rDet.Item("centro_costo"))
                Det.Tipo_Calculo = rDet.Item("tipo_calculo")
                Det.Partida = Trim(rDet.Item("partida"))
                Det.Cantidad = rDet.Item("cantidad")
                Det.PU_Soles = rDet.Item("pu_soles")
                Det.PU_Dolares = rDet.Item("pu_dolares")
                ' No concept or account is set on the line. Both are left as 0 and an empty
                ' string.
                Det.Codigo_Concepto = 0
                Det.Cuenta = ""
                ' Every line takes the identity number from the first row of busProveedor.Tabla.
                ' An empty table throws here, which ends in the catch block.
                Det.Analitico_Contable = busProveedor.Tabla.Rows(0).Item("numero_identidad")
                Det.Tipo_Persona = BE.Tipo_Persona
                Det.IdPersona = BE.IdPersona
                Det.Codigo_Documento = ""
                Det.Documento = ""
                Det.Codigo_Banco_Ref = ""
                Det.Cuenta_Banco_Ref = ""
                Det.Transferencia = "N"
                Det.Adelanto = "N"

                LDetalles.Add(Det)
            Next
            BE_Prov.Detalles = LDetalles

        Catch ex As Exception
            ' The exception is shown and not rethrown, so the caller continues. BE_Prov may be
            ' left only partly filled.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try

    End Sub
#End Region

End Class
