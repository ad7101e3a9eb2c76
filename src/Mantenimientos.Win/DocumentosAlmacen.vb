' Lists the warehouse kardex document headers tied to one transaction and warehouse, and lets the
' user open a selected one in an editor form. On load, inicio shows a progress item and starts a
' background worker. The worker fetches the table through Kardex_BL and keeps any error text in
' msg_error. When it finishes, ActualizarFin hides the progress item and either alerts with that
' text or binds the table to the grid. Callers set idalmacen, idtransaccion and padre before
' showing the form, because the query and the editor's MDI parent depend on them.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Public Class DocumentosAlmacen
    Private BE As Object
    ''' <summary>
    ''' Filled on the worker thread by actualizarInicio and read on the UI thread by ActualizarFin;
    ''' the worker's completion event keeps that order.
    ''' </summary>
    Private TB As New DataTable
    Private BL As New TelviZo.BusinessLogic.Kardex_BL
    Private _id As Integer
#Region "Atributos"
    ''' <summary>
    ''' Carries an exception message from the worker thread to ActualizarFin; Nothing compares equal
    ''' to an empty string in VB, so an untouched value counts as success.
    ''' </summary>
    Private msg_error As String
    Public Property idtransaccion As Integer

    Public Property idalmacen As Integer

    Public Property padre As Tran_Documento_Venta_Edit
#End Region

    Public Property Id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            Me._id = value
        End Set
    End Property

    Public Sub inicio()
        Try
            actualizar()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub actualizar()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' RunWorkerAsync throws if the worker is still busy, and inicio's catch reports that as an
        ' alert.
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub actualizarInicio()

        Try

            ' The filter is built as text: for example, idtransaccion 15 becomes
            ' a.idtransaccion='15'.
            TB = Kardex_BL.Listar_Todos_Cabecera(idalmacen, Nothing, Nothing, "a.idtransaccion='" & idtransaccion & "'")

        Catch ex As Exception
            ' The message is stored rather than shown because this runs off the UI thread, where
            ' controls must not be touched.
            msg_error = ex.Message

        End Try
    End Sub
    Public Sub ActualizarFin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)

        Else
            gcDocumentos.DataSource = TB

            gvDocumentos.BestFitColumns()

        End If

    End Sub
    Public Sub producto()
    End Sub

    Public Sub eliminar()

    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Function validar() As Boolean
        Return False
    End Function

    Public Sub guardar()
        Try
            ' Saving continues only when validar returns False.
            If validar() = True Then Exit Sub
            preparar()

            ' An Id of zero inserts through nuevo; any other Id updates through actualizar.
            If Me.Id = 0 Then


                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)

                    Me.Tag = "1"
                    Me.Close()

                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)

                End If
            Else
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)

                    Me.Tag = "1"
                    Me.Close()

                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)

                End If
            End If
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    Public Sub preparar()
    End Sub

    Public Sub validarUsuario()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub plantilla_editar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub



    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        guardar()
    End Sub

    Private Sub btnVerDocumento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        Editar()
    End Sub

    Public Sub Editar()

        ' Only a positive idkardex on the focused row opens the editor; otherwise the denial alert
        ' is shown.
        If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then


        Dim ParteEdit As New ParteEdit
        ParteEdit.IdRegistro = gvDocumentos.GetFocusedRowCellValue("idkardex")
            ParteEdit.Codigo_Documento = gvDocumentos.GetFocusedRowCellValue("codigo_documento")
        ' The tag combines a fixed prefix with the id, so idkardex 42 gives PARTE-ENTRADA-42.
        ParteEdit.Tag = "PARTE-ENTRADA-" & gvDocumentos.GetFocusedRowCellValue("idkardex")
            ' The editor opens inside the same MDI parent as padre, so padre must be set before
            ' this runs.
            ParteEdit.MdiParent = padre.MdiParent
        ParteEdit.Show()

        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)

        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        actualizarInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The completion event is raised back on the UI thread, so ActualizarFin may update the
        ' grid and the bar items.
        ActualizarFin()
    End Sub
End Class
