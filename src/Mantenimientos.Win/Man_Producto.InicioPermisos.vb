' Product maintenance form: toolbar buttons, the search button and a grid double-click all lead to
' the shared routines Nuevo, Editar, Actualizar, Exportar and Auditoria. Loading runs Inicio,
' which sets button visibility from the user's permissions for the current Idmodulo, fills the
' category combo, refreshes only when a filter is already typed, adjusts columns for the system
' credential and loads brands. Choosing a category reloads the line combo. BackgroundWorker1 runs
' Actualizar_Inicio in the background and then Actualizar_Fin, and closing the form while it is
' busy asks whether to cancel.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Public Class Man_Producto
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"
    ''' <summary>
    ''' Module number that ValidaUsuario switches on to pick the permission program. Only 22, 28 and
    ''' 29 are handled there; any other value leaves every toolbar button at its designer
    ''' visibility.
    ''' </summary>
    Public Property Idmodulo() As Integer
        Get
            Return Me._idmodulo
        End Get
        Set(ByVal Value As Integer)
            Me._idmodulo = Value
        End Set
    End Property

    Public Property ManProductos() As Boolean
        Get
            Return Me._manProductos
        End Get
        Set(ByVal Value As Boolean)
            Me._manProductos = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The prompt appears only while BackgroundWorker1 is busy, and otherwise the form closes
    ''' directly. Yes requests cancellation and lets the close go ahead, while No or Cancel set
    ''' e.Cancel and keep the form open. CancelAsync only raises CancellationPending, so the work
    ''' stops only if the running code checks that flag.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Man_Plan_Cuentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' Passes the codigo_producto cell of GridView1's focused row as an Object, with no
        ' conversion or check here.
        Editar(GridView1.GetFocusedRowCellValue("codigo_producto"))
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so Actualizar_Inicio executes off the UI thread.
    ''' RunWorkerCompleted, and with it Actualizar_Fin, is raised only after DoWork returns.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    ''' <summary>
    ''' The search button and the toolbar refresh button share the same Actualizar path.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' For each handled module, each of seven toolbar buttons becomes Always when
    ''' UsuarioBL.EsAccesible grants that access type for the module's program, and Never otherwise.
    ''' For example, with Idmodulo 28 and a user holding Crear but not Eliminar, btnNuevo shows and
    ''' btnEliminar hides. IIf returns Object, which is converted to BarItemVisibility on
    ''' assignment. An exception from any check stops the remaining assignments and shows the alert,
    ''' so later buttons keep whatever visibility they had.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            Select Case Idmodulo
                Case 22
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto, Definiciones.eTipoAcceso.Crear) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto, Definiciones.eTipoAcceso.Editar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto, Definiciones.eTipoAcceso.Exportar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto, Definiciones.eTipoAcceso.Auditoria) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto, Definiciones.eTipoAcceso.Anular) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto, Definiciones.eTipoAcceso.Eliminar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnClonar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto, Definiciones.eTipoAcceso.Clonar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                    ' The price history button is not permission-checked, and module 22 is the
                    ' only case that shows it.
                    btnHistorialPrecios.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

                Case 28
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma, Definiciones.eTipoAcceso.Crear) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma, Definiciones.eTipoAcceso.Editar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma, Definiciones.eTipoAcceso.Exportar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma, Definiciones.eTipoAcceso.Auditoria) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma, Definiciones.eTipoAcceso.Anular) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma, Definiciones.eTipoAcceso.Eliminar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnClonar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma, Definiciones.eTipoAcceso.Clonar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                    ' The price history button is hidden unconditionally for module 28.
                    btnHistorialPrecios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

                Case 29
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma_Transferencia, Definiciones.eTipoAcceso.Crear) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma_Transferencia, Definiciones.eTipoAcceso.Editar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma_Transferencia, Definiciones.eTipoAcceso.Exportar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma_Transferencia, Definiciones.eTipoAcceso.Auditoria) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma_Transferencia, Definiciones.eTipoAcceso.Anular) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma_Transferencia, Definiciones.eTipoAcceso.Eliminar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnClonar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Nuevo_Producto_Farma_Transferencia, Definiciones.eTipoAcceso.Clonar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                    ' The price history button is hidden unconditionally for module 29, the same
                    ' as module 28.
                    btnHistorialPrecios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Permissions are applied first, so button visibility is settled before any data is loaded.
    ''' All steps share one Try, so a failure in any step skips the steps after it, such as
    ''' personaliza and CargarMarca, and only shows the alert.
    ''' </summary>
    Public Sub Inicio()
        Try
            ValidaUsuario()

            Dim dr() As DataRow = General.TB_Estados.Select("codigo_estado='01'")
            Dim dr0() As DataRow = General.TB_Estados.Select("codigo_estado='02'")

            ' The category list is requested with an empty string argument.
            cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")

            ' EditValue is an Object compared late-bound with a String. A Nothing filter compares
            ' equal to "", so no automatic refresh happens on an empty or unset filter.
            If txtFiltro.EditValue <> "" Then
                Actualizar()
            End If

            ' These run after the optional refresh, so column and brand setup happens whether or
            ' not data was loaded.
            personaliza()
            CargarMarca()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Only the Activo credential changes anything here, by hiding colFlagPadre. Other credentials
    ''' leave that column as it was.
    ''' </summary>
    Public Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.Activo
                colFlagPadre.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Lines are filtered by the category's current EditValue, which is passed as-is together with
    ''' a fixed False argument.
    ''' </summary>
    Public Sub Cargar_Linea()
        Try

            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Every category change reloads the line list, which keeps cbLinea's choices tied to the
    ''' selected category.
    ''' </summary>
    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub

    ''' <summary>
    ''' A double-click anywhere on GridControl2 does the same as btnEditar and edits the row focused
    ''' in GridView1.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar(GridView1.GetFocusedRowCellValue("codigo_producto"))
    End Sub

End Class
