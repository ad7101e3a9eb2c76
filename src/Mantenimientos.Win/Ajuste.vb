Imports TelviZo.BusinessLogic

''' <summary>
''' The adjustment of a physical count (InventarioEdit's Ajuste): the count's lines (Id_Registro of the warehouse
''' Codigo_Almacen) whose quantity differs from the system stock. Grabar asks in Ajuste_Edit where to adjust (the same
''' warehouse, or against the adjustment warehouse) and with which entry and exit movements, then generates the guides;
''' the lines already adjusted show their guide and are not adjusted again. Tag "1" once generated.
''' </summary>
Public Class Ajuste

    Public Property Codigo_Almacen As Object
    Public Property Id_Registro As Integer

    Private Sub Ajuste_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        Me.Text = "Ajuste de Inventario (# " & Id_Registro.ToString("000") & ")"
        Actualizar()
    End Sub

    Public Sub Actualizar()
        Try
            Dim TB As DataTable = TomaInventario_BL.Listar_Todos_Detalles(Id_Registro, Codigo_Almacen)
            ' Lines without a difference and lines already adjusted (their guide is kept) have nothing left to adjust.
            For Each r As DataRow In TB.Select("diferencia = 0 OR codigo_guia_almacen IS NOT NULL")
                TB.Rows.Remove(r)
            Next
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Dim F As New Ajuste_Edit
        F.Codigo_Alamcen = CStr(Codigo_Almacen)
        F.ShowDialog()
        If F.Tag = "1" Then Generar(F.Codigo_Alamcen, F.Flag_Alamcen_Ajustes, F.Codigo_Movimiento_Ingreso, F.Codigo_Movimiento_Salida)
    End Sub

    ''' <summary>Generates the adjustment with the choices of Ajuste_Edit.</summary>
    Public Sub Generar(ByVal Almacen_Ajuste As Object, ByVal Flag_Almacen_Ajustes As Boolean, ByVal Mov_Ingreso As Integer, ByVal Mov_Salida As Integer)
        Try
            If TomaInventario_BL.Generar_Ajuste(Id_Registro, Codigo_Almacen, Almacen_Ajuste, Flag_Almacen_Ajustes, Mov_Ingreso, Mov_Salida) Then
                AlertControl1.Show(Me, "Éxito", "Se genero el ajuste.", "", My.Resources.accept)
                Me.Tag = "1"
            Else
                AlertControl1.Show(Me, "Denegado", "No hay diferencias pendientes de ajuste.", "", My.Resources.problema)
            End If
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
