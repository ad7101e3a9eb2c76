' Shows audit movement records in a grid and can export them to Excel. The caller sets one of the
' key properties before the form loads, and the Load handler calls Inicio once to pick the
' matching business-layer query. Exportar writes the grid as currently shown to an .xls file in
' the temp folder and opens it.
Imports TelviZo.BusinessLogic

Public Class Ver_Auditoria
    Public Property idkardex As Integer
    Public Property idtransaccion As Integer
    Public Property gift_card As String
    Private _Id_Registro As Integer
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' The properties are read only here, so changing them after the form loads does not reload the
    ''' grid.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Inicio()
        Try
            ' Id_Registro wins when nonzero; otherwise the first positive idkardex, then
            ' idtransaccion, then a non-empty gift_card picks the query. With idkardex=0 and
            ' idtransaccion=5, the transaction list loads; with none set, the grid gets no data.
            If Id_Registro = 0 Then
                If idkardex > 0 Then
                    Me.GridControl2.DataSource = Auditoria_BL.Listar_Todos_Movimientos_IdKardex(idkardex)
                ElseIf idtransaccion > 0 Then
                    Me.GridControl2.DataSource = Auditoria_BL.Listar_Todos_Movimientos_IdTransaccion(idtransaccion)
                ElseIf Not gift_card = "" Then
                    ' CInt throws on a non-numeric card text, and the Catch shows that as an
                    ' alert.
                    Me.GridControl2.DataSource = Auditoria_BL.Listar_Todos_Movimientos_Gift_Card(CInt(gift_card))
                End If
            Else
                Me.GridControl2.DataSource = Auditoria_BL.Listar_Todos_Movimientos(_Id_Registro)
            End If

            GridView1.BestFitColumns()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Exportar()
        Dim RutaADJ_1 As String
        ' The appended suffix gives an .xls extension, so Process.Start opens it with the program
        ' registered for that type.
        RutaADJ_1 = My.Computer.FileSystem.GetTempFileName + "_Auditoria.xls"
        'NOMBRE CON EL CUAL SE GUARDARA EL DOCUMENTO EN EXCEL
        GridView1.ExportToXls(RutaADJ_1)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        'SE ABRE EL DOCUMENTO 
        Process.Start(RutaADJ_1)
    End Sub
End Class
