''' <summary>Purchasing settings of the company (table parametros_compras, one row per company).</summary>
Public Class ParametrosCompras_BL

    ''' <summary>The company's settings; Nothing when they were never created.</summary>
    Public Shared Function Obtener() As ParametrosCompras_BE
        ' There is no fallback entity here. A company that was never set up gets Nothing, and
        ' nuevo creates its row.
        Return Datos.Obtener(Of ParametrosCompras_BE)("SELECT * FROM parametros_compras WHERE idempresa = @e", "@e", Datos.IdEmpresa())
    End Function

    ''' <summary>Creates the company's settings with their defaults.</summary>
    Public Shared Sub nuevo()
        ' The NOT EXISTS guard makes repeated calls harmless: the company keeps one row, and the
        ' columns not named take the table's defaults.
        Datos.Ejecutar("INSERT INTO parametros_compras (idempresa) SELECT @e WHERE NOT EXISTS (SELECT 1 FROM parametros_compras WHERE idempresa = @e)", "@e", Datos.IdEmpresa())
    End Sub

    Public Shared Function Actualiza(ByVal BE As ParametrosCompras_BE) As Boolean
        ' The company is always the configured one (@e), not any value on BE. Returns False until
        ' nuevo has created the row.
        Return Datos.Ejecutar("UPDATE parametros_compras SET dias_vencimiento_local = @dias_vencimiento_local, dias_vencimiento_exterior = @dias_vencimiento_exterior, " &
            "flag_atiende_oc_completo = @flag_atiende_oc_completo, idtipo_costeo_importacion = @idTipo_Costeo_importacion, idtipo_embarque = @idtipo_embarque, flag_partidaoc = @Flag_partidaOC, " &
            "flag_partidasc = @Flag_partidaSC, ruta_gestor = @Ruta_gestor, idgestor = @Idgestor, idempresa_aprobacion = @Idempresa_aprobacion, flag_cuentacontableoc = @Flag_cuentaContableOC, " &
            "flag_cuentacontablesc = @Flag_cuentaContableSC, flag_proyectooc = @Flag_proyectoOC, flag_proyectosc = @Flag_proyectoSC, flag_verdetalleoc = @Flag_verDetalleOC, " &
            "flag_verdetallesc = @Flag_verDetalleSC, flag_verdetalleap = @Flag_verDetalleAP, flag_requiere_ccproveedor = @Flag_requiere_ccproveedor WHERE idempresa = @e",
            Datos.DeBE(BE, "@e", Datos.IdEmpresa())) > 0
    End Function

End Class
