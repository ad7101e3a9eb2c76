''' <summary>The register's sales queries under the name some screens use; written once in ConsultasVentasCaja_BL.</summary>
Public Class Consultas_Ventas_Caja_BL
    Inherits ConsultasVentasCaja_BL
End Class
