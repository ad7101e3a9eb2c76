' Fills one product row with promotion data: the row is turned into discount parameters by
' ParametrosDescuento and looked up through ProcesaDescuento2. The six NxM offer flags, motor ids
' and descriptions from that result are copied into the row, with defaults for missing values.
' Every other promotion marker, price and discount column is reset to "NO", 0 or an empty string,
' so calling it again on a row discards earlier promotion amounts.
Imports DevExpress.XtraEditors

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Changes the row in place and returns nothing; the row's table must hold every column named
    ''' below, because DataRow throws an ArgumentException for an unknown column name.
    ''' </summary>
    Public Sub ProcesaCodigoProducto2(ByVal Fila As DataRow)

        Dim _Descuento As TelviZo.BusinessEntities.Descuento
        Dim parametros_Descuento As TelviZo.BusinessEntities.ParametrosDescuento = ParametrosDescuento(Fila)
        ' The lookup runs once per call with a fixed second argument of 0, and every value read
        ' from it below comes from this single result.
        _Descuento = ProcesaDescuento2(parametros_Descuento, 0)

        ' Each NxM flag falls back to "N" when the lookup left it Nothing, so a product with only
        ' a 3x2 offer keeps the looked-up PRO_3x2 value and gets "N" in each flag that was
        ' Nothing.
        Fila("PRO_2x1") = IIf(IsNothing(_Descuento.PRO_2x1) = True, "N", _Descuento.PRO_2x1)
        Fila("PRO_3x1") = IIf(IsNothing(_Descuento.PRO_3x1) = True, "N", _Descuento.PRO_3x1)
        Fila("PRO_3x2") = IIf(IsNothing(_Descuento.PRO_3x2) = True, "N", _Descuento.PRO_3x2)
        Fila("PRO_4x1") = IIf(IsNothing(_Descuento.PRO_4x1) = True, "N", _Descuento.PRO_4x1)
        Fila("PRO_4x2") = IIf(IsNothing(_Descuento.PRO_4x2) = True, "N", _Descuento.PRO_4x2)
        Fila("PRO_4x3") = IIf(IsNothing(_Descuento.PRO_4x3) = True, "N", _Descuento.PRO_4x3)

        ' Unlike the NxM flags, these quantity markers are never read from the lookup and are
        ' always "NO" after this call.
        Fila("ORD2") = "NO"
        Fila("ORD3") = "NO"
        Fila("ORD4") = "NO"
        Fila("PRO2") = "NO"
        Fila("PRO3") = "NO"
        Fila("PRO4") = "NO"

        Fila("PRO2DO") = "NO"
        Fila("PRO2DO_1") = "NO"
        Fila("PRO2DO_2") = "NO"

        ' All promotion price columns, P2DO included, are zeroed here, so no price from an earlier
        ' pass survives.
        Fila("P_2x1") = 0.0
        Fila("P_3x1") = 0.0
        Fila("P_4x1") = 0.0
        Fila("P_3x2") = 0.0
        Fila("P_4x2") = 0.0
        Fila("P_4x3") = 0.0
        Fila("P_2") = 0.0
        Fila("P_3") = 0.0
        Fila("P_4") = 0.0
        Fila("P2DO") = 0.0

        ' Only idmotor and glosa for the NxM offers come from the lookup, defaulting to 0 and ""
        ' when Nothing. Their percentage and amount columns are always zeroed.
        Fila("idmotor_2x1") = IIf(IsNothing(_Descuento.idmotor_2x1) = True, 0, _Descuento.idmotor_2x1)
        Fila("proc_descuento_2x1") = 0.0
        Fila("descuento_2x1") = 0.0
        Fila("glosa_descuento_2x1") = IIf(IsNothing(_Descuento.glosa_descuento_2x1) = True, "", _Descuento.glosa_descuento_2x1)
        Fila("idmotor_3x1") = IIf(IsNothing(_Descuento.idmotor_3x1) = True, 0, _Descuento.idmotor_3x1)
        Fila("proc_descuento_3x1") = 0.0
        Fila("descuento_3x1") = 0.0
        Fila("glosa_descuento_3x1") = IIf(IsNothing(_Descuento.glosa_descuento_3x1) = True, "", _Descuento.glosa_descuento_3x1)
        Fila("idmotor_4x1") = IIf(IsNothing(_Descuento.idmotor_4x1) = True, 0, _Descuento.idmotor_4x1)
        Fila("proc_descuento_4x1") = 0.0
        Fila("descuento_4x1") = 0.0
        Fila("glosa_descuento_4x1") = IIf(IsNothing(_Descuento.glosa_descuento_4x1) = True, "", _Descuento.glosa_descuento_4x1)

        Fila("idmotor_3x2") = IIf(IsNothing(_Descuento.idmotor_3x2) = True, 0, _Descuento.idmotor_3x2)
        Fila("proc_descuento_3x2") = 0.0
        Fila("descuento_3x2") = 0.0
        Fila("glosa_descuento_3x2") = IIf(IsNothing(_Descuento.glosa_descuento_3x2) = True, "", _Descuento.glosa_descuento_3x2)
        Fila("idmotor_4x2") = IIf(IsNothing(_Descuento.idmotor_4x2) = True, 0, _Descuento.idmotor_4x2)
        Fila("proc_descuento_4x2") = 0.0
        Fila("descuento_4x2") = 0.0
        Fila("glosa_descuento_4x2") = IIf(IsNothing(_Descuento.glosa_descuento_4x2) = True, "", _Descuento.glosa_descuento_4x2)

        Fila("idmotor_4x3") = IIf(IsNothing(_Descuento.idmotor_4x3) = True, 0, _Descuento.idmotor_4x3)
        Fila("proc_descuento_4x3") = 0.0
        Fila("descuento_4x3") = 0.0
        Fila("glosa_descuento_4x3") = IIf(IsNothing(_Descuento.glosa_descuento_4x3) = True, "", _Descuento.glosa_descuento_4x3)

        ' The plain quantity discounts 2, 3 and 4 take nothing from the lookup: id 0, zero
        ' percentage and amount, and an empty description.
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

        ' The 2DO group, including its separate motor percentage, is reset the same way and
        ' matches the PRO2DO markers set to "NO" above.
        Fila("idmotor_2DO") = 0
        Fila("proc_descuento_2DO") = 0.0
        Fila("proc_descuento_2DO_Motor") = 0.0
        Fila("descuento_2DO") = 0.0
        Fila("glosa_descuento_2DO") = ""

    End Sub

End Class
