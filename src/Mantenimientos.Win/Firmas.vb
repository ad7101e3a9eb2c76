' Lists signature records in a grid and gates the new, edit and delete buttons by the user's
' permissions for the module given in Idmodulo. On load the buttons are checked first, then the
' grid is filled from Firmas_BL. New and edit both open FirmasEdit modally, and the grid is
' reloaded once it closes so changes show at once. Errors while loading or checking access appear
' in an alert instead of propagating.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars

Public Class Firmas

    Dim TB As New DataTable
    Dim BLFirmas As New Firmas_BL

    ''' <summary>
    ''' Must be set before the form loads, because valida_usuario reads it from the Load handler.
    ''' </summary>
    Private _idmodulo As Integer


    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal Value As Integer)
            _idmodulo = Value
        End Set
    End Property

    Private Sub btnSalir2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir2.ItemClick
        Me.Close()
    End Sub

    Sub actualizar()
        Try
            TB = BLFirmas.traerFirmas
            gcFirmas.DataSource = TB
            gvFirmas.BestFitColumns()
            ' Set after BestFitColumns so the auto-fit does not overwrite the fixed width of the
            ' image column.
            colImagen.Width = 100
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
   
    Private Sub Firmas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub valida_usuario()
        Try

            ' Each button is shown only if EsAccesible grants that access type for the module's
            ' program. Any other module value matches no case, so the buttons keep their designer
            ' visibility.
            Select Case Me.Idmodulo
                Case eModulo.Compras

                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FIMAGEN1, eTipoAcceso.Add), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FIMAGEN1, eTipoAcceso.Edit), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FIMAGEN1, eTipoAcceso.Delete), BarItemVisibility.Always, BarItemVisibility.Never)
                Case eModulo.Inventarios
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FIGEN, eTipoAcceso.Add), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FIGEN, eTipoAcceso.Edit), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FIGEN, eTipoAcceso.Delete), BarItemVisibility.Always, BarItemVisibility.Never)

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub inicio()
        valida_usuario()
        actualizar()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    ''' <summary>
    ''' A click anywhere on the grid control opens the editor for whichever row is focused.
    ''' </summary>
    Private Sub gcFirmas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcFirmas.Click
        editar()
    End Sub

    Sub editar()
        ' Val turns an empty or null cell into 0, so nothing opens when no row is focused. Any id
        ' above 0 opens the editor.
        If Val(gvFirmas.GetFocusedRowCellValue("idfirma")) > 0 Then
            Dim fr As New FirmasEdit
            fr.Idfirma = CInt(gvFirmas.GetFocusedRowCellValue("idfirma"))
            fr.ShowDialog()
            fr.Dispose()
            actualizar()
        End If

    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' No Idfirma is set here, unlike in editar, so FirmasEdit starts without an existing
        ' record.
        Dim fr As New FirmasEdit
        fr.ShowDialog()
        fr.Dispose()
        actualizar()
    End Sub

End Class
