''' <summary>General lookups: accounts for automatic entries and bank accounts by year, e-invoicing of a document type,
''' and the small lists (currencies, account kinds, calculation kinds, template kinds, mail senders).</summary>
Public Class General_BL

    ''' <summary>The account of the automatic entry (by its description) in the year's chart of accounts; "" when none.</summary>
    Public Shared Function Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(ByVal Cuenta_Automatica As String, ByVal Anio As Integer) As String
        Return CStr(If(Datos.Escalar("SELECT d.cuenta FROM cuenta_automatica a INNER JOIN cuenta_automatica_detalle d ON d.idcuentaauto = a.idcuentaauto " &
                                     "INNER JOIN plan_contable p ON p.idplancontable = d.idplancontable WHERE a.cuenta_automatica = @c AND p.anio = @anio",
                                     "@c", Cuenta_Automatica, "@anio", Anio), ""))
    End Function

    ''' <summary>The ledger account of the bank account in the year's chart of accounts; "" when none.</summary>
    Public Shared Function Obtener_Cuenta_CuentaBanco_Cuenta(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Anio As Integer) As String
        Return CStr(If(Datos.Escalar("SELECT d.cuenta FROM cuenta_banco_detalle d INNER JOIN plan_contable p ON p.idplancontable = d.idplancontable " &
                                     "WHERE d.codigo_banco = @b AND d.cuenta_banco = @c AND p.anio = @anio", "@b", Codigo_Banco, "@c", Cuenta_Banco, "@anio", Anio), ""))
    End Function

    ''' <summary>"1" when the document type is issued electronically (documento.flag_fact_electronica 'S'), else "0".</summary>
    Public Shared Function EsDocumentoconFacturaElectronica(ByVal Codigo_Documento As Object) As String
        Return If(Documento_BL.Obtener_Flag(Codigo_Documento, "flag_fact_electronica") = "S", "1", "0")
    End Function

    Public Shared Function Lista_CB_Monedas() As DataTable
        Return Varios_BL.ListaCBMonedas("", "")
    End Function

    ''' <summary>Kinds of bank account (tipo_cuenta, descripcion).</summary>
    Public Shared Function Lista_CB_Tipo_Cuenta() As DataTable
        Return Datos.Tabla("SELECT tipo_cuenta, descripcion FROM tipo_cuenta ORDER BY tipo_cuenta")
    End Function

    ''' <summary>Kinds of tax calculation of a purchase (codigo, descripcion).</summary>
    Public Shared Function Lista_CB_Tipos_Calculo() As DataTable
        Return Datos.Tabla("SELECT codigo, descripcion FROM tipo_calculo ORDER BY codigo")
    End Function

    ''' <summary>Kinds of print template (idplantilla, plantilla).</summary>
    Public Shared Function Lista_CB_Plantillas() As DataTable
        Return Datos.Tabla("SELECT idtipo AS idplantilla, tipo_plantilla AS plantilla FROM tipo_plantilla ORDER BY idtipo")
    End Function

    ''' <summary>Mail senders (idgestor, gestor, email).</summary>
    Public Shared Function traerGestorCorreos() As DataTable
        Return Datos.Tabla("SELECT idgestor, gestor, email FROM gestor_correos ORDER BY gestor")
    End Function

End Class
