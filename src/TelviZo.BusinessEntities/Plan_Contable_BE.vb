''' <summary>
''' Describes one chart-of-accounts entry: its numeric IdPlanContable, the Cuenta code, the
''' Cuenta_Padre code, and string flags such as the group of Obligatorio properties. Two nested
''' classes describe annex types and annexes, and IdTipoAnexo links them to each other and to the
''' account.
''' </summary>
Public Class Plan_Contable_BE
    Public Property IdPlanContable As Integer
    Public Property Cuenta As String
    Public Property Descripcion As String
    Public Property Monetaria As String
    Public Property CC_Obligatorio As String
    Public Property Auxiliar_Obligatorio As String
    Public Property Documento_Obligatorio As String
    Public Property Codigo_Funcion As String
    Public Property Codigo_Naturaleza As String
    Public Property Flag_UltimoNivel As String
    Public Property FecVen_Obligatorio As String
    ''' <summary>
    ''' Moneda and Codigo_Moneda are both strings, and nothing in this class keeps them consistent
    ''' with each other.
    ''' </summary>
    Public Property Moneda As String
    Public Property Codigo_Moneda As String
    Public Property Cuenta_PDT As String
    Public Property Cuenta_Padre As String
    Public Property Flag_Automatico As String
    Public Property Tipo_Cuenta As Integer
    Public Property IdAuditoria As Integer
    Public Property Debe_Auto As String
    Public Property Haber_Auto As String
    Public Property Anexo_Obligatorio As String
    Public Property IdTipoAnexo As Integer
    ''' <summary>
    ''' Annex types are defined independently of any account; an account refers to one only through
    ''' IdTipoAnexo.
    ''' </summary>
    Public Class TipoAnexoBE
        Public Property IdTipoAnexo As Integer
        Public Property TipoAnexo As String
        Public Property Abreviado As String
        Public Property Codigo_Estado As String
        Public Property IdAuditoria As Integer
    End Class
    ''' <summary>
    ''' Each annex names its type through IdTipoAnexo, the same key used by TipoAnexoBE and by the
    ''' account.
    ''' </summary>
    Public Class AnexoBE
        Public Property IdAnexo As Integer
        Public Property IdTipoAnexo As Integer
        Public Property Anexo As String
        Public Property Abreviado As String
        Public Property Codigo_Estado As String
        Public Property IdAuditoria As Integer
    End Class

End Class
