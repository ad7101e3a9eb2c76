' Resets the promotion and discount columns of a sales-line DataRow to a baseline.
' ProcesaCodigoProducto2 builds discount parameters from the row and asks ProcesaDescuento2 for a
' Descuento. It copies only that result's multi-buy flags, motor ids and descriptions into the
' row, and writes zero, "NO" or empty values into every other promotion column. The row is the
' only shared state. Its table must already define each column named here, because assigning to an
' unknown column name on a DataRow throws.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.Math
Partial Class VentaRapidaRetailEC : Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Changes Fila in place and returns nothing, overwriting any discount values already held in
    ''' these columns.
    ''' </summary>
    Public Sub ProcesaCodigoProducto2(ByVal Fila As DataRow)

        Dim parametrosProceso As ParametrosDescuento
        Dim desc As Descuento
        ' Parameters are built from Fila before any of its promotion columns are overwritten
        ' below, so they see the row's prior values.
        parametrosProceso = ParametrosDescuento(Fila)
        ' desc must not be Nothing, since every assignment below reads its members.
        desc = ProcesaDescuento2(parametrosProceso, 0)

        ' IIf returns Object. A missing flag becomes "N", while any value desc supplies, including
        ' an empty string, is stored unchanged.
        Fila("PRO_2x1") = IIf(IsNothing(desc.PRO_2x1), "N", desc.PRO_2x1)
        Fila("PRO_3x1") = IIf(IsNothing(desc.PRO_3x1), "N", desc.PRO_3x1)
        Fila("PRO_3x2") = IIf(IsNothing(desc.PRO_3x2), "N", desc.PRO_3x2)
        Fila("PRO_4x1") = IIf(IsNothing(desc.PRO_4x1), "N", desc.PRO_4x1)
        Fila("PRO_4x2") = IIf(IsNothing(desc.PRO_4x2), "N", desc.PRO_4x2)
        Fila("PRO_4x3") = IIf(IsNothing(desc.PRO_4x3), "N", desc.PRO_4x3)

        ' These flags use "NO", not the "N" default of the multi-buy flags, so code comparing
        ' these columns must use the matching spelling.
        Fila("ORD2") = "NO"
        Fila("ORD3") = "NO"
        Fila("ORD4") = "NO"
        Fila("PRO2") = "NO"
        Fila("PRO3") = "NO"
        Fila("PRO4") = "NO"
        Fila("PRO2DO") = "NO"
        Fila("PRO2DO_1") = "NO"
        Fila("PRO2DO_2") = "NO"
        Fila("PRO_GRUPO") = "NO"

        ' Multi-buy prices are cleared even when their flags above come from desc.
        Fila("P_2x1") = 0.0
        Fila("P_3x1") = 0.0
        Fila("P_4x1") = 0.0
        Fila("P_3x2") = 0.0
        Fila("P_4x2") = 0.0
        Fila("P_4x3") = 0.0

        ' Quantity-tier, second-unit and group prices also start at zero.
        Fila("P_2") = 0.0
        Fila("P_3") = 0.0
        Fila("P_4") = 0.0
        Fila("P2DO") = 0.0
        Fila("P_GRUPO") = 0.0

        Fila("idmotor_2x1") = IIf(IsNothing(desc.idmotor_2x1), 0, desc.idmotor_2x1)
        ' For each multi-buy, the percentage and amount are always zeroed. Only the motor id and
        ' description carry over from desc, with 0 or an empty description when missing.
        Fila("proc_descuento_2x1") = 0.0
        Fila("descuento_2x1") = 0.0
        Fila("glosa_descuento_2x1") = IIf(IsNothing(desc.glosa_descuento_2x1), "", desc.glosa_descuento_2x1)
        Fila("idmotor_3x1") = IIf(IsNothing(desc.idmotor_3x1), 0, desc.idmotor_3x1)
        Fila("proc_descuento_3x1") = 0.0
        Fila("descuento_3x1") = 0.0
        Fila("glosa_descuento_3x1") = IIf(IsNothing(desc.glosa_descuento_3x1), "", desc.glosa_descuento_3x1)
        Fila("idmotor_4x1") = IIf(IsNothing(desc.idmotor_4x1), 0, desc.idmotor_4x1)
        Fila("proc_descuento_4x1") = 0.0
        Fila("descuento_4x1") = 0.0
        Fila("glosa_descuento_4x1") = IIf(IsNothing(desc.glosa_descuento_4x1), "", desc.glosa_descuento_4x1)
        Fila("idmotor_3x2") = IIf(IsNothing(desc.idmotor_3x2), 0, desc.idmotor_3x2)
        Fila("proc_descuento_3x2") = 0.0
        Fila("descuento_3x2") = 0.0
        Fila("glosa_descuento_3x2") = IIf(IsNothing(desc.glosa_descuento_3x2), "", desc.glosa_descuento_3x2)
        Fila("idmotor_4x2") = IIf(IsNothing(desc.idmotor_4x2), 0, desc.idmotor_4x2)
        Fila("proc_descuento_4x2") = 0.0
        Fila("descuento_4x2") = 0.0
        Fila("glosa_descuento_4x2") = IIf(IsNothing(desc.glosa_descuento_4x2), "", desc.glosa_descuento_4x2)
        Fila("idmotor_4x3") = IIf(IsNothing(desc.idmotor_4x3), 0, desc.idmotor_4x3)
        Fila("proc_descuento_4x3") = 0.0
        Fila("descuento_4x3") = 0.0
        Fila("glosa_descuento_4x3") = IIf(IsNothing(desc.glosa_descuento_4x3), "", desc.glosa_descuento_4x3)

        ' Quantity-tier discounts ignore desc entirely: motor id 0, percentage and amount 0.0, and
        ' an empty description.
        Fila("idmotor_2") = 0
        Fila("proc_descuento_2") = 0.0
        Fila("descuento_2") = 0.0
        Fila("glosa_descuento_2") = ""
        Fila("idmotor_3") = 0
        Fila("proc_descuento_3") = 0.0
        Fila("descuento_3") = 0.0
        Fila("glosa_descuento_3") = ""
        Fila("idmotor_4") = 0
        Fila("proc_descuento_4") = 0.0
        Fila("descuento_4") = 0.0
        Fila("glosa_descuento_4") = ""

        ' The second-unit block has an extra motor percentage column, and it is zeroed too.
        Fila("idmotor_2DO") = 0
        Fila("proc_descuento_2DO") = 0.0
        Fila("proc_descuento_2DO_Motor") = 0.0
        Fila("descuento_2DO") = 0.0
        Fila("glosa_descuento_2DO") = ""

        ' Once the group block is cleared, every discount amount column written by this method
        ' holds 0.0.
        Fila("idmotor_GRUPO") = 0
        Fila("proc_descuento_GRUPO") = 0.0
        Fila("descuento_GRUPO") = 0.0
        Fila("glosa_descuento_GRUPO") = ""

    End Sub
End Class
