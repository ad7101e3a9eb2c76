' Shows the list of location types in a read-only grid and opens a modal edit form to add or
' change one. On load, the toolbar buttons are shown or hidden according to the current user's
' rights for the module chosen in Idmodulo, and then the list is fetched into TB and bound to the
' grid. Adding or editing hands TB and a record id to the edit form, waits for it to close, and
' reloads the list. Export writes the grid to a temporary Excel file and opens it.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

Public Class Man_Tipo_Localizacion

#Region "Campos"

    ''' <summary>
    ''' Holds the latest list from the business layer. It is replaced on each reload and passed to
    ''' the edit form, so that form works on the same rows the grid shows.
    ''' </summary>
    Dim TB As New DataTable
    Dim _idmodulo As Integer

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Must be set before the form loads, because the Load handler reads it once to choose which
    ''' program's rights control the buttons.
    ''' </summary>
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property


#End Region

#Region "Metodos"

    Sub Valida_Usuario()
        Try

            ' Only modules 22 and 28 are handled. With any other value no visibility is changed,
            ' so the buttons keep their designer setting. Each button becomes Always when its
            ' access check returns True and Never otherwise.
            Select Case Idmodulo
                Case 22
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ZONA_DE_DESPACHO, eTipoAcceso.Agregar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ZONA_DE_DESPACHO, eTipoAcceso.Editar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ZONA_DE_DESPACHO, eTipoAcceso.Exportar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
                Case 28
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TIPO_DE_LOCALIZACION, eTipoAcceso.Nuevo) = True, BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TIPO_DE_LOCALIZACION, eTipoAcceso.Editar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TIPO_DE_LOCALIZACION, eTipoAcceso.Exportar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ' Rights are applied before the data loads, so the buttons are already set when the
            ' list appears.
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()

        Try

            ' Replaces TB instead of filling it, so the next Nuevo or Editar passes this fresh
            ' table to the edit form.
            TB = Tipo_Localizacion_BL.Listar_Tipo_Localizacion()
            GridControl1.DataSource = TB

            TipoLocalizacion.BestFitColumns()

            ' Keeps the grid read-only so changes go only through the edit dialog, and a
            ' double-click reaches Editar instead of an in-cell editor.
            TipoLocalizacion.OptionsBehavior.Editable = False
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Nuevo()

        Dim f As New Man_Tipo_Localizacion_Edit

        ' Id 0 is the value Editar rejects as no selection. ShowDialog blocks, so the reload after
        ' it runs only once the edit form closes.
        f.Id_Registro = 0
        f.TBTipoLocalizacion = TB
        f.ShowDialog()
        Actualizar()
    End Sub

    Public Sub Editar()


        ' Double-clicking the grid also lands here, so this check makes it follow the same rights
        ' and enabled state as the Edit button.
        If btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled = True Then

            ' A focused row id that is not above zero is treated as no selection and only raises
            ' an alert.
            If TipoLocalizacion.GetFocusedRowCellValue("IDTIPO_LOCALIZACION") > 0 Then
                Dim f As New Man_Tipo_Localizacion_Edit
                f.Id_Registro = TipoLocalizacion.GetFocusedRowCellValue("IDTIPO_LOCALIZACION")
                f.TBTipoLocalizacion = TB
                f.ShowDialog()
                Actualizar()
            Else

                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

            End If
        End If

    End Sub

    Public Sub Exportar()

        ' GetTempFileName gives a unique temporary path. The suffix gives the workbook an .xls
        ' extension, so Process.Start opens it with the program associated with that extension.
        Dim ubicacion As String = My.Computer.FileSystem.GetTempFileName + "_TipoLocalizacion.xls"

        TipoLocalizacion.ExportToXls(ubicacion)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(ubicacion)

    End Sub


#End Region

#Region "Eventos"

    Private Sub Man_Tipo_Localizacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicio()

    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick

        Nuevo()


    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick

        Editar()

    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()

    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    ''' <summary>
    ''' Routes the double-click through Editar, so it gets the same rights and selection checks as
    ''' the Edit button.
    ''' </summary>
    Private Sub GridControl1_DoubleClick_1(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick

        Editar()

    End Sub

#End Region


End Class
