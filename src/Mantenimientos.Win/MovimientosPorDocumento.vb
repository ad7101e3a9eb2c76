' Lists the movements of one document transaction in a grid and lets the user delete the selected
' one. The caller sets Documento, Cliente and Idtransaccion before the form loads. On Load, inicio
' copies the first two into labels, then actualizar fetches the movements for Idtransaccion and
' binds them to the grid. Deleting asks for confirmation, removes the focused movement and reloads
' the grid. Any exception is shown in an alert, not thrown.
Imports TelviZo.BusinessLogic

Public Class MovimientosPorDocumento
    Dim TB As New DataTable
    Private _documento As String
    Private _cliente As String
    ''' <summary>
    ''' Key passed to the business layer to choose which movements are listed; it must be set before
    ''' Load.
    ''' </summary>
    Private _idtransaccion As Integer

    Public Property Documento As String
        Get
            Return _documento
        End Get
        Set(ByVal value As String)
            _documento = value
        End Set
    End Property

    Public Property Cliente As String
        Get
            Return _cliente
        End Get
        Set(ByVal value As String)
            _cliente = value
        End Set
    End Property

    Public Property Idtransaccion As Integer
        Get
            Return _idtransaccion
        End Get
        Set(ByVal value As Integer)
            _idtransaccion = value
        End Set
    End Property
    
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub


    Sub inicio()
        lblCliente.Text = Cliente
        lblDocumento.Text = Documento
        actualizar()
    End Sub

    Sub actualizar()
        Try

            ' Each call replaces the table, so the grid always shows a fresh list after a
            ' deletion.
            TB = Documento_Transaccion_BL.Listar_Todos_Movimientos(Idtransaccion)
            gcMovimientos.DataSource = TB
            gvMovimientos.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub eliminar()
        Try
            ' Goes on only when the focused row gives a movement value.
            If gvMovimientos.GetFocusedRowCellValue("movimiento") <> Nothing Then

                Dim mensaje As New Mensaje_Confirmacion
                mensaje.Titulo = "Pregunta"
                mensaje.Mensaje = "¿Esta seguro de eliminar el movimiento seleccionado?"
                mensaje.ShowDialog()
                If mensaje.Respuesta = True Then
                    ' The key comes from the focused row's idtransaccion column, not from the
                    ' Idtransaccion property. The grid is reloaded only when the business layer
                    ' returns True.
                    If Documento_Transaccion_BL.EliminaMovimiento(gvMovimientos.GetFocusedRowCellValue("idtransaccion"), gvMovimientos.GetFocusedRowCellValue("movimiento")) Then
                        AlertControl1.Show(Me, "Éxito", "se elimino el movimiento.", "", My.Resources.accept)
                        actualizar()
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Private Sub MovimientosPorDocumento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
End Class
