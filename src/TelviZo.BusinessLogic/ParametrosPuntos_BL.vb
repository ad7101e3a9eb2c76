' Keeps a company's loyalty-points settings row in parametros_puntos and the branches it applies
' to in parametros_puntos_sucursal. nuevo and actualizar each work inside one Datos.Lote: they
' write an audit record, then the settings row, then rebuild the branch links through Sucursales,
' and reach Confirmar only after every step has returned. Reads go by the configured company.
' traerPorID orders that company's rows by idparametro, and traerSucursales takes the company's
' MIN(idparametro), so the branches listed belong to the lowest-numbered settings row.
Imports System.Collections.Generic

''' <summary>The company's loyalty-points settings (parametros_puntos) and the branches where they apply.</summary>
Public Class ParametrosPuntos_BL

    ''' <summary>
    ''' This is the shared SELECT prefix, and callers append their own WHERE and ORDER BY.
    ''' </summary>
    Private Const Columnas As String = "SELECT idparametro, idempresa, nombre_tarjeta, tipo_cambio, factor_importacion, porcentaje_puntos, idauditoria FROM parametros_puntos"

    Public Function nuevo(ByVal BE As ParametrosPuntos_BE) As Boolean
        Using l As New Datos.Lote()
            ' The audit always starts from 0, so a new audit record is made whatever
            ' BE.idauditoria holds.
            BE.idauditoria = l.Auditar(0, "CREACION")
            ' The company is taken from Datos.IdEmpresa, not from BE. The returned id is stored on
            ' BE for Sucursales.
            BE.idparametro = l.Insertar("INSERT INTO parametros_puntos (idempresa, nombre_tarjeta, tipo_cambio, factor_importacion, porcentaje_puntos, idauditoria) VALUES " &
                                        "(@e, @nombre_tarjeta, @tipo_Cambio, @factor_importacion, @porcentaje_puntos, @idauditoria)", Datos.DeBE(BE, "@e", Datos.IdEmpresa()))
            ' Must follow the insert, because the links need the new idparametro.
            Sucursales(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Function actualizar(ByVal BE As ParametrosPuntos_BE) As Boolean
        Using l As New Datos.Lote()
            BE.idauditoria = l.Auditar(BE.idauditoria, "MODIFICACION")
            ' When no row has idparametro, the method returns False before both Sucursales and
            ' Confirmar.
            If l.Ejecutar("UPDATE parametros_puntos SET nombre_tarjeta = @nombre_tarjeta, tipo_cambio = @tipo_Cambio, factor_importacion = @factor_importacion, " &
                          "porcentaje_puntos = @porcentaje_puntos, idauditoria = @idauditoria WHERE idparametro = @idparametro", Datos.DeBE(BE)) = 0 Then Return False
            Sucursales(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>The settings of the company (an empty entity, idparametro 0, when it has none).</summary>
    Public Function traerPorID(ByVal IdEmpresa As Object) As ParametrosPuntos_BE
        ' Nothing becomes 0. Val reads the leading number of text, so "12abc" gives 12.
        Return If(Datos.Obtener(Of ParametrosPuntos_BE)(Columnas & " WHERE idempresa = @e ORDER BY idparametro", "@e", CInt(Val(If(IdEmpresa, 0)))), New ParametrosPuntos_BE)
    End Function

    ''' <summary>The settings of the configured company.</summary>
    Public Function traerParametros() As ParametrosPuntos_BE
        Return traerPorID(Datos.IdEmpresa())
    End Function

    ''' <summary>The branches where the company's settings apply (the screen ticks each one returned).</summary>
    Public Function traerSucursales() As DataTable
        ' Only branches linked to the company's lowest idparametro come back, each with ok set to
        ' TRUE, so the screen shows them ticked.
        Return Datos.Tabla("SELECT s.idsucursal, s.sucursal, TRUE AS ok FROM m_sucursales s JOIN parametros_puntos_sucursal x ON x.idsucursal = s.idsucursal " &
                           "AND x.idparametro = (SELECT MIN(idparametro) FROM parametros_puntos WHERE idempresa = @e) ORDER BY s.idsucursal", "@e", Datos.IdEmpresa())
    End Function

    Private Shared Sub Sucursales(l As Datos.Lote, BE As ParametrosPuntos_BE)
        ' Nothing leaves the stored links untouched, but an empty list deletes them all. The
        ' delete and re-insert rebuild the set, so a repeated idsucursal in the list is inserted
        ' twice.
        If BE.sucursales Is Nothing Then Return
        l.Ejecutar("DELETE FROM parametros_puntos_sucursal WHERE idparametro = @id", "@id", BE.idparametro)
        For Each s In BE.sucursales
            l.Ejecutar("INSERT INTO parametros_puntos_sucursal (idparametro, idsucursal) VALUES (@id, @s)", "@id", BE.idparametro, "@s", s.idsucursal)
        Next
    End Sub

End Class
