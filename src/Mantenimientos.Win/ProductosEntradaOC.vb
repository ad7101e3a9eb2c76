' A receiving form that counts scanned product codes against the pending quantities in a
' DataTable, then hands the table back to a parent form. The caller sets TB and Padre before the
' form loads, and Load binds the table to the grid. Each scan adds one to the "recepcionar" column
' of the matching rows, capped at "porRecepcionar", and records the code in Ultimo. LimpiarUltimo
' uses Ultimo to take one unit back off. Aceptar gives the table to Padre.TBCC and sets Tag to "1"
' before closing, which sets an accepted close apart from Salir.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities.General

Public Class ProductosEntradaOC
    ''' <summary>
    ''' Rows must have the columns codigo_producto, recepcionar and porRecepcionar, because the
    ''' scan, undo and reset code reads them by name.
    ''' </summary>
    Private _TB As DataTable
    ''' <summary>
    ''' Holds the over-limit message for the current scan only, and is reset to empty at the end of
    ''' each scan.
    ''' </summary>
    Private _msjError As String = ""
    ''' <summary>
    ''' Code of the last scan that was counted; it stays Nothing until a scan succeeds.
    ''' </summary>
    Dim _ultimo1 As String

    Public Property Ultimo() As String
        Get
            Return _ultimo1
        End Get
        Set(ByVal value As String)
            _ultimo1 = value
        End Set
    End Property
    Public Property TB() As DataTable
        Get
            Return _TB
        End Get
        Set(ByVal value As DataTable)
            _TB = value
        End Set
    End Property

    Public Property Padre As ProductosOC


    Public Sub Inicio()
        Try
            cboCodigo.Focus()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try
            gcPrincipal.DataSource = Me.TB
            gvPrincipal.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Aceptar()
        Try
            cboCodigo.Focus()
            ' Passes the same DataTable reference, so the parent sees the edited rows directly.
            Me.Padre.TBCC = Me.TB
            ' Tag "1" marks an accepted close; Salir closes without setting Tag.
            Me.Tag = "1"
            Me.Salir()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub LimpiarTodo()
        ' Sets every count back to zero, but does not call AcceptChanges or refresh the grid here.
        For Each dr As DataRow In Me.TB.Rows
            dr.Item("recepcionar") = 0
        Next
    End Sub
    Public Sub LimpiarUltimo()
        Dim _Mensaje As New Mensaje_Confirmacion With {.Titulo = "Pregunta", .Mensaje = "¿Está seguro de limpiar la última escaneada?"}
        _Mensaje.ShowDialog()

        If _Mensaje.Respuesta Then
            ' Single quotes are doubled so that a code containing ' cannot break the Select filter
            ' expression.
            Dim data() As DataRow = Me.TB.Select("codigo_producto='" & Replace(Ultimo, "'", "''") & "'")
            For Each dr As DataRow In data
                ' A row already at zero is not decremented, so counts never go below zero; the
                ' notice appears once for each such row.
                If dr("recepcionar") = 0 Then
                    Dim msg As New MensajeSimple With {.Titulo = "Aviso", .Mensaje = "No hay registros por limpiar."}
                    msg.ShowDialog()
                Else
                    dr("recepcionar") -= 1
                End If

            Next

            ' Commits the edits so the rows no longer show as modified.
            Me.TB.AcceptChanges()
            Me.gvPrincipal.RefreshData()
        Else
            ' Declining the confirmation shows the same "nothing to clear" notice.
            Dim msg As New MensajeSimple With {.Titulo = "Aviso", .Mensaje = "No hay registros por limpiar."}
            msg.ShowDialog()
        End If

    End Sub

    Private Sub ProductosEntradaOC_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Salir()
    End Sub

    Private Sub btnLimpiar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLimpiar.ItemClick
        Me.LimpiarTodo()
    End Sub

    Private Sub btnLimpiarUltimo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLimpiarUltimo.ItemClick
        Me.LimpiarUltimo()
    End Sub

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Me.Aceptar()
    End Sub

    Private Sub cboCodigo_Actualizado(ByVal Valor As String) Handles cboCodigo.Actualizado
        ' An empty result means the scanned code is not in the table; the same filter is then run
        ' again to get the rows.
        If DevExpress.XtraPrinting.Native.Helper.IsEmpty(Me.TB.Select("codigo_producto='" & Replace(cboCodigo.Codigo, "'", "''") & "'")) = False Then
            txtMensajee.EditValue = ""
            Dim data() As DataRow = Me.TB.Select("codigo_producto='" & Replace(cboCodigo.Codigo, "'", "''") & "'")
            For Each dr As DataRow In data
                ' Example: with porRecepcionar 3 and recepcionar 3, only the message is set; at 2
                ' the count becomes 3 and Ultimo is updated.
                If dr("recepcionar") >= dr("porRecepcionar") Then
                    _msjError = "El código " & dr("codigo_producto") & " a superado la cantidad solicitada"
                Else
                    dr("recepcionar") += 1
                    Ultimo = dr("codigo_producto")
                    txtMensajee.EditValue = "OK => " & cboCodigo.Codigo
                End If
            Next

            ' If any matching row reached its limit, the warning replaces the OK text, even when
            ' another row was incremented.
            If _msjError = "" Then
            Else
                txtMensajee.EditValue = _msjError
                AlertControl1.Show(Me, "Denegado", _msjError, "", My.Resources.warning)
            End If
            _msjError = ""
            ' Clears the scanner input so the next code can be read.
            cboCodigo.ActivaLimpiarSinBusqueda = True
            cboCodigo.Codigo = Nothing
            cboCodigo.Descripcion = Nothing
            cboCodigo.Limpiar()
        Else
            Me.txtMensajee.EditValue = "ERROR => Codigo no encontrado"
        End If

    End Sub
End Class
