' Shows a grid of records loaded through CentrosComerciales_BL.Listar_Todos, with toolbar actions
' to add, edit, refresh and export them. On load, Inicio applies the user's access rights to the
' toolbar buttons and then fills the grid. The DataTable in TB is shared state: Actualizar
' replaces it, and Nuevo and Editar pass it to the edit dialog before reloading the grid when that
' dialog closes. Editing checks the edit button's visibility and enabled state, so both the button
' and a grid double-click obey the same permission.
Imports TelviZo
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars

Public Class Man_CentrosComerciales

   Private _idmodulo As Integer
   ''' <summary>
   ''' Holds the last list loaded by Actualizar; each refresh swaps in a new table, so the edit
   ''' dialog only sees the table that was current when it opened.
   ''' </summary>
   Private TB As New DataTable

   Public Property Idmodulo() As Integer
      Get
         Return _idmodulo
      End Get
      Set(ByVal value As Integer)
         _idmodulo = value
      End Set
   End Property

   ''' <summary>
   ''' Runs Inicio, so button visibility is settled before the first grid fill.
   ''' </summary>
   Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
      Inicio()
   End Sub

   Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
      Salir()
   End Sub

   Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
      Salir()
   End Sub

   Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
      Nuevo()
   End Sub

   Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
      Editar()
   End Sub

   Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
      Editar()
   End Sub

   Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
      Exportar()
   End Sub

   Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
      Actualizar()
   End Sub

   Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
   End Sub

#Region "Metodos"

   ''' <summary>
   ''' The Auditoria and Imprimir buttons are always hidden here. Idmodulo 22 and 28 pick which
   ''' program's rights decide the Nuevo, Editar and Exportar buttons. Any other value leaves those
   ''' three buttons as they were designed.
   ''' </summary>
   Sub Valida_Usuario()
      Try
         btnAuditoria.Visibility = BarItemVisibility.Never
         btnImprimir.Visibility = BarItemVisibility.Never

         Select Case Me.Idmodulo
            Case 22
               btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.ALMACENES, BusinessEntities.Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
               btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.ALMACENES, BusinessEntities.Definiciones.eTipoAcceso.Modificar), BarItemVisibility.Always, BarItemVisibility.Never)
               btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.ALMACENES, BusinessEntities.Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)

            Case 28
               ' Under 28 the Nuevo button is checked against the Insertar access type, while
               ' under 22 it is checked against Nuevo.
               btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.RUBROS_DEL_CIELO, BusinessEntities.Definiciones.eTipoAcceso.Insertar), BarItemVisibility.Always, BarItemVisibility.Never)
               btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.RUBROS_DEL_CIELO, BusinessEntities.Definiciones.eTipoAcceso.Modificar), BarItemVisibility.Always, BarItemVisibility.Never)
               btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.RUBROS_DEL_CIELO, BusinessEntities.Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)

         End Select
      Catch ex As Exception
         AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
      End Try
   End Sub

   Sub Salir()
      Me.Close()
   End Sub

   Sub Inicio()
      Try
         Valida_Usuario()
         Actualizar()
      Catch ex As Exception
         AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
      End Try
   End Sub

   Sub Actualizar()
      Try
         ' The empty filter string passed to Listar_Todos is the argument used for the full list.
         TB = CentrosComerciales_BL.Listar_Todos("")
         GridControl1.DataSource = TB
         GridView2.BestFitColumns()
      Catch ex As Exception
         AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
      End Try
   End Sub

   Sub Nuevo()
      Dim Frm As New Mantenimientos.Win.Man_CentrosComerciales_Edit
      ' An Id_Registro of 0 is the value this form passes for a new record; Editar only opens the
      ' dialog for ids above 0.
      Frm.Id_Registro = 0
      Frm.TBCentroComercial = TB
      Frm.ShowDialog()
      ' Reloading after the modal dialog closes brings any saved change into the grid.
      Actualizar()
   End Sub

   Sub Editar()
      ' This guard makes a double-click do nothing when the user lacks edit rights or the button
      ' is disabled.
      If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled Then
         ' The focused row's key must be positive. Otherwise the user gets a "no record selected"
         ' alert.
         If GridView2.GetFocusedRowCellValue("idcentro_comercial") > 0 Then
            Dim Frm As New Mantenimientos.Win.Man_CentrosComerciales_Edit
            Frm.Id_Registro = CType(GridView2.GetFocusedRowCellValue("idcentro_comercial"), Integer)
            Frm.TBCentroComercial = TB
            Frm.ShowDialog()
            Actualizar()
         Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
         End If

      End If
   End Sub

   Sub Exportar()
      Dim NombreArchivo As String
      ' GetTempFileName creates an empty file with a unique name. That name plus a suffix becomes
      ' the export path, and the placeholder file is then deleted.
      Dim ArchivoTemporal As String = My.Computer.FileSystem.GetTempFileName
      NombreArchivo = ArchivoTemporal & "_CentroComerciales.xls"
      My.Computer.FileSystem.DeleteFile(ArchivoTemporal)
      GridView2.ExportToXls(NombreArchivo)
      AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
      ' Opens the exported file with the program the shell associates with .xls.
      Process.Start(NombreArchivo)
   End Sub
#End Region

   Private Sub btImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
      Dim ds As DataSet
      Dim R As DataRow
      If GridView2.GetFocusedRowCellValue("idcentro_comercial") > 0 Then
         ds = New DataSet
         Dim dt As DataTable

         ' Asks Zonas_BL for rows filtered by the focused record's key, e.g.
         ' "idcentro_comercial=5" for id 5.
         dt = Zonas_BL.Listar_Todos("idcentro_comercial=" & CInt(GridView2.GetFocusedRowCellValue("idcentro_comercial")))
      Else
         AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
      End If

   End Sub
End Class
