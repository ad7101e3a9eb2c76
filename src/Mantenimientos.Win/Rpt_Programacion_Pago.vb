' The payment schedule report that Tran_Documento_Recepcion_Programacion_Edit fills and shows: the
' project's fields, one line per document to pay, the amounts to pay summed (see Reportes.Win.ReporteBase).
Public Class Rpt_Programacion_Pago
    Inherits Reportes.Win.ReporteBase

    Public Sub New()
        Disenar("Programación de pago", "empresa,ruc,proyecto,responsable_proyecto,semana_proyecto,fecha_entrega,fecha_pago",
                "item,proveedor,doc,partida_nombre,concepto,moneda,total_soles,total_dolares,neto_pagar_soles,neto_pagar_dolares",
                "neto_pagar_soles,neto_pagar_dolares", "aprueba_proyecto,entrega_proyecto,recibe_proyecto")
    End Sub
End Class
