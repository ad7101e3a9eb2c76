' Shows a grid of customer SKUs and lets the user mark rows, delete the marked ones, add entries
' through two dialog forms, and export the grid to an Excel file. Loading runs on a
' BackgroundWorker: hilo_inicio fetches the table off the UI thread, and hilo_fin binds it back on
' the UI thread. The two methods share TB and msg_error. Toolbar buttons are shown or hidden from
' the current user's access rights before the first load.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Public Class SkuClientes

    ''' <summary>
    ''' TB holds the rows bound to gcSku and is replaced on each successful load. Its "ok" column
    ''' drives the mark-all toggle and the delete selection.
    ''' </summary>
    Private TB As DataTable = New DataTable()
    Private BL As New SkuClientes_BL()
    Private msg_error As String

    ''' <summary>
    ''' This is true after the last toggle marked every row, so the next click unmarks them.
    ''' </summary>
    Private marca_desmarca As Boolean

#Region "Botones ToolBar"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Permissions are applied before the load starts, and the toggle is reset so the first click
    ''' marks all rows.
    ''' </summary>
    Sub inicio()
 
        validaUsuario()

        Me.marca_desmarca = False
        actualizar()
    End Sub


#Region "    Actualizar BackgroundWorker"
    ''' <summary>
    ''' The IsBusy guard is needed because RunWorkerAsync throws if the worker is already running,
    ''' so a second request only shows a warning.
    ''' </summary>
    Sub actualizar()
        If Me.BackgroundWorker1.IsBusy Then
            Me.AlertControl1.Show(Me, "Denegado", "Exite una consulta en curso, por favor espere.", "", My.Resources.problema)
        Else
            '//Pongo Visible la barra de progreso
            beProgreso.Visibility = BarItemVisibility.Always
            '//Ejecuto el evento DoWork
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' This runs on the worker thread, so it touches no controls. Any failure is kept in msg_error
    ''' for hilo_fin instead of being raised here.
    ''' </summary>
    Sub hilo_inicio()
        Me.msg_error = ""
        Try
            TB = BL.traerSkuClientes()
        Catch ex As Exception
            Me.msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' This runs on the UI thread when the worker completes. The grid is rebound only when
    ''' msg_error is empty; otherwise the previously bound data stays visible.
    ''' </summary>
    Sub hilo_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        If Me.msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Me.msg_error, My.Resources.problema)
        Else
            gcSku.DataSource = TB
            gvSku.BestFitColumns()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

#End Region


    Private Sub SkuClientes_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

#Region "Editar Ordenes de Compras"

    Private Sub btnAgregarVarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregarVarios.ItemClick
        Dim form As New SkuClientesEdit
        form.Padre = Me
        form.ShowDialog()

        If form.Tag = 1 Then
        End If
    End Sub

    Private Sub btnAgregar2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar2.ItemClick
        Dim form As New SkuClientesEditSimple
        form.Padre = Me
        form.ShowDialog()
    End Sub

#End Region

#Region "Marca - Desmarcar"
    ''' <summary>
    ''' Each click flips the flag and writes it into the "ok" field of every row. The caption then
    ''' names the next action.
    ''' </summary>
    Private Sub btnMarcar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcar.ItemClick
        If marca_desmarca Then
            Me.marca_desmarca = False

            For Each row As DataRow In TB.Rows
                row("ok") = Me.marca_desmarca
            Next

            btnMarcar.Caption = "Marcar todo"
        Else
            Me.marca_desmarca = True

            For Each row As DataRow In TB.Rows
                row("ok") = Me.marca_desmarca
            Next

            btnMarcar.Caption = "Desmarcar todo"
        End If

    End Sub
#End Region


    Sub validaUsuario()

        Try

            ' IIf yields 0 or 1, which map to BarItemVisibility Always and Never, so a button is
            ' visible only when access is granted. If a check throws, the buttons after it keep
            ' their designer visibility.
            btnAgregarVarios.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Sku_Clientes, Definiciones.eTipoAcceso.Agregar), 0, 1)
            btnAgregar2.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Sku_Clientes, Definiciones.eTipoAcceso.Agregar), 0, 1)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Sku_Clientes, Definiciones.eTipoAcceso.Eliminar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Sku_Clientes, Definiciones.eTipoAcceso.Exportar), 0, 1)
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

        Try
            Dim skus As New List(Of TelviZo.BusinessEntities.SkuCliente_BE)
            Dim skuCliente As TelviZo.BusinessEntities.SkuCliente_BE
            ' True concatenates as "True", so the filter reads ok='True' and picks only the
            ' checked rows. Each entity carries just the product code.
            For Each row As DataRow In TB.Select("ok='" & True & "'")

                skuCliente = New TelviZo.BusinessEntities.SkuCliente_BE
                skuCliente.Codigo_producto = row.Item("codigo_producto")
                skus.Add(skuCliente)

            Next

            ' With no rows checked, nothing is sent and the user is told to select at least one
            ' item.
            If skus.Count = 0 Then
                Me.AlertControl1.Show(Me, "Denegado", "Debe seleccionar almenos un item.", "", My.Resources.problema)
            Else
                Dim frm As New Mensaje_Confirmacion
                frm.Titulo = "Sku Clientes"
                frm.Mensaje = "¿Esta seguro de eliminar los items seleccionados?"
                frm.ShowDialog()
                If frm.Respuesta Then
                    ' The grid reloads only when eliminar returns True. A False result leaves the
                    ' grid unchanged and shows no message.
                    If BL.eliminar(skus) Then
                        actualizar()
                    End If
                End If
            End If

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

#Region "Exportar"
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Exportar()

        Dim NombreArchivo As String = ""
        ' GetTempFileName creates an empty temp file and returns its path. Appending the suffix
        ' gives a different path, and the export writes to that path.
        NombreArchivo = My.Computer.FileSystem.GetTempFileName + "skuCliente.xls"
        gcSku.ExportToXls(NombreArchivo)
        Me.AlertControl1.Show(Me, _
               "Exportar a Excel", _
               "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", _
               "OK", _
               My.Resources.ok)
        ' Abre el archivo
        System.Diagnostics.Process.Start(NombreArchivo)
    End Sub
#End Region


End Class
