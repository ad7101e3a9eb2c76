' Collapses sales-document line items into one row per parent product code and sums their
' quantities and amounts. In the Ropero credential mode the parent code and colour code are joined
' into one key. GroupByMultiple is a general helper: it finds the distinct combinations of the
' given columns and sums one column for each. agrupa builds its own key list first, then computes
' totals per key into a table with the source schema.
Imports System.Drawing.Drawing2D
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Services
Imports Newtonsoft.Json
Imports System.Net.Sockets
Imports Compresor
Imports System.Configuration
Imports TelviZo.BusinessEntities
Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Codigo Generador"

    ''' <summary>
    ''' Each distinct combination of the group columns gets one output row holding the sum of the
    ''' aggregate column over the matching source rows.
    ''' </summary>
    Function GroupByMultiple(ByVal i_sGroupByColumns As String(), ByVal i_sAggregateColumn As String, ByVal i_dSourceTable As DataTable) As DataTable
        Dim dv As New DataView(i_dSourceTable)
        'getting distinct values for group column
        Dim dtGroup As DataTable = dv.ToTable(True, i_sGroupByColumns)
        ' Despite its name, this column receives a sum, not a row count.
        dtGroup.Columns.Add("Count", GetType(Integer))
        'looping thru distinct values for the group, counting
        For Each dr As DataRow In dtGroup.Rows
            Dim sRowFilter As String = ""
            For i = 0 To i_sGroupByColumns.Length - 1
                ' For columns {"a","b"} with values 1 and X, the filter becomes "a = '1'  AND b =
                ' 'X' ".
                sRowFilter &= (i_sGroupByColumns(i) & " = '") & dr(i_sGroupByColumns(i)) & "' "
                If Not i = i_sGroupByColumns.Length - 1 Then
                    sRowFilter += " AND "
                End If
            Next

            dr("Count") = i_dSourceTable.Compute("sum(" & i_sAggregateColumn & ")", sRowFilter)

        Next
        Return dtGroup
    End Function

#End Region

    ''' <summary>
    ''' Returns one row per key with summed cantidad, subtotal, tax and total, built from the first
    ''' source row for that key.
    ''' </summary>
    Function agrupa(Tabla As DataTable) As DataTable
        Dim Tabla1 As New DataTable
        Dim TablaResumen As New DataTable
        Dim sTipo As String
        TablaResumen.Columns.Add("codigo_padre", GetType(String))
        TablaResumen.Columns.Add("descripcion", GetType(String))
        TablaResumen.AcceptChanges()
        Dim codigopadre As String
        Dim DtRow1 As DataRow = Nothing
        For Each DtRow As DataRow In Tabla.Rows
            If General.CredencialSistema = General.eCredencial.Ropero Then
                ' Parent "A10" with colour "05" gives the key "A1005".
                codigopadre = DtRow("codigo_padre") & DtRow("codigo_color")
            Else
                codigopadre = DtRow("codigo_padre")
            End If
            ' Only the first row seen for each key adds a summary row, so its description is the
            ' one kept.
            If TablaResumen.Select("codigo_padre='" & codigopadre & "'").Length = 0 Then
                DtRow1 = TablaResumen.NewRow()
                DtRow1("codigo_padre") = codigopadre
                DtRow1("descripcion") = DtRow("descripcion")
                TablaResumen.Rows.Add(DtRow1)
            End If
        Next
        TablaResumen.AcceptChanges()
        ' Clone copies only the schema, so the result starts empty.
        Tabla1 = Tabla.Clone()
        If General.CredencialSistema = General.eCredencial.Ropero Then
            sTipo = "(codigo_padre+codigo_color)"
        Else
            sTipo = "codigo_padre"
        End If
        For Each DtRow As DataRow In TablaResumen.Rows
            ' The filter expression "(codigo_padre+codigo_color)" concatenates the two strings the
            ' same way the key was built, so the sums match the summary rows.
            Dim cantidad As Decimal = Tabla.Compute("sum(cantidad)", sTipo & "='" & DtRow("codigo_padre") & "'")
            Dim cantidadsuma As Decimal = Tabla.Compute("sum(importe_subtotal_item)", sTipo & "='" & DtRow("codigo_padre") & "'")
            Dim cantidadsumaimpuesto As Decimal = Tabla.Compute("sum(importe_impuesto_item)", sTipo & "='" & DtRow("codigo_padre") & "'")
            Dim cantidadsumatotal As Decimal = Tabla.Compute("sum(importe_total_item)", sTipo & "='" & DtRow("codigo_padre") & "'")
            ' The first matching row of the input table is overwritten in place, then copied into
            ' the result by ImportRow.
            Dim DtRowrese As DataRow = Tabla.Select(sTipo & "='" & DtRow("codigo_padre") & "'")(0)
            If General.CredencialSistema = General.eCredencial.Ropero Then
                If Not IsDBNull(DtRowrese("talla")) AndAlso CStr(DtRowrese("talla")) <> "" Then
                    ' Removes the size text from the description so the grouped row is not tied to
                    ' one size.
                    DtRowrese("descripcion") = DtRowrese("descripcion").ToString.Replace(CStr(DtRowrese("talla")), "")
                End If
            Else
                DtRowrese("descripcion") = DtRow("descripcion")
            End If
            DtRowrese("codigo_producto") = DtRow("codigo_padre")
            DtRowrese("cantidad") = cantidad
            DtRowrese("importe_subtotal_item") = cantidadsuma
            DtRowrese("importe_impuesto_item") = cantidadsumaimpuesto
            DtRowrese("importe_total_item") = cantidadsumatotal
            Tabla1.ImportRow(DtRowrese)
        Next
        Tabla1.AcceptChanges()
        Return Tabla1
    End Function
    Public Sub ImprimirFacturaElectronica(ByVal NroDocumentoSunat As String)
        If ConfigurationManager.AppSettings("IsFacElectronica").ToString.Equals("1") Then 'Verificar si es factura electrónica

        End If

    End Sub

End Class
