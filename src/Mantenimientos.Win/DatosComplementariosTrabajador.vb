' Lists workers' complementary data in a read-only grid, filtered by an optional entry-date range
' and a company picked from a combo box. On load, Inicio runs ValidaUsuario against Idmodulo,
' fills the company combo and calls Actualizar. Actualizar builds a filter string, gets a table
' from Persona_BL.ListarDatosComplementarios and binds it to gcPrincipal. Rows are changed only
' through DatosComplementariosTrabajadorEdit, after which the grid is reloaded, and errors in
' loading are shown through AlertControl1 rather than raised.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class DatosComplementariosTrabajador
    ''' <summary>
    ''' Holds the table last returned by Actualizar; each reload replaces it.
    ''' </summary>
    Private TB As New DataTable
    Private _idmodulo As Integer
    ''' <summary>
    ''' Must be set before the form loads to have any effect, since Load reaches ValidaUsuario
    ''' through Inicio.
    ''' </summary>
    Public Property Idmodulo As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

#Region "Subrutinas"

    Public Sub ValidaUsuario()

        Try

            Select Case Idmodulo

                Case Is = 5005

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


    Public Sub Inicio()
        Try

            ValidaUsuario()

            ' Company names fill the combo in the order Listar_Todos returns them, and Actualizar
            ' relies on that order to turn a selected index back into an id.
            Dim items = (From d In Empresa_BL.Listar_Todos).Select(Function(d) d("EMPRESA").ToString).ToArray
            cbEmpresa.Properties.Items.AddRange(items)

            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Actualizar()
        Try

            ' Each condition begins with " and ", so the result is a run of extra conditions, and
            ' it stays empty when no filter is chosen.
            Dim fecha As String = String.Empty
            If Not IsNothing(dateDesde.EditValue) Then
                fecha &= " and FECHA_INGRESO >= '" & Definiciones.MiFechaDDMMYYY(dateDesde.EditValue) & "'"
            End If

            If Not IsNothing(dateHasta.EditValue) Then
                fecha &= " and FECHA_INGRESO <= '" & Definiciones.MiFechaDDMMYYY(dateHasta.EditValue) & "'"
            End If

            ' Ids are read in the same order as the names in Inicio, so SelectedIndex 2, the third
            ' name, picks the third IDEMPRESA, but only while both calls return companies in the
            ' same order.
            Dim itemsEmpresa = (From d In Empresa_BL.Listar_Todos).Select(Function(d) d("IDEMPRESA").ToString).ToArray


            If cbEmpresa.EditValue <> "" Then
                fecha &= " and c.IDEMPRESA= '" & itemsEmpresa.GetValue(cbEmpresa.SelectedIndex) & "' "
            End If

            TB = Persona_BL.ListarDatosComplementarios(fecha)

            ' Rebinding and then calling BestFitColumns sizes the columns to the new data, and
            ' editing is turned off so rows change only through the edit form.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
            gvPrincipal.OptionsBehavior.Editable = False

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Editar()
        ' The edit path runs only while the toolbar button is visible, so a double-click on the
        ' grid obeys the same restriction.
        If btnEditarr.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("IDPERSONA") > 0 Then

                Dim frm As New DatosComplementariosTrabajadorEdit
                frm.Id_Registro = gvPrincipal.GetFocusedRowCellValue("IDPERSONA")
                ' A DBNull SECUENCIA is passed as 0, so the edit form's Secuencia always gets a
                ' number.
                If Not gvPrincipal.GetFocusedRowCellValue("SECUENCIA").Equals(DBNull.Value) Then
                    frm.Secuencia = gvPrincipal.GetFocusedRowCellValue("SECUENCIA")
                Else
                    frm.Secuencia = 0
                End If


                ' The dialog is modal, so disposal and the reload happen only after it closes, and
                ' the reload shows any saved change.
                frm.ShowDialog()
                frm.Dispose()
                Actualizar()

            End If
        End If
    End Sub


    Public Sub Auditoria()

        ' SECUENCIA is checked to tell whether a row is focused, but the key passed on is
        ' IDAUDITORIA.
        If gvPrincipal.GetFocusedRowCellValue("SECUENCIA") <> Nothing Then

            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA"))

        Else

            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)

        End If

    End Sub

    Public Sub Exportar()

        ' GetTempFileName creates an empty temp file, and the suffix makes a new name ending in
        ' .xls, so Process.Start opens it with the program registered for that extension.
        Dim archivotemp As String = My.Computer.FileSystem.GetTempFileName & "_DatosComplementariosTrabajador.xls"
        gvPrincipal.ExportToXls(archivotemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivotemp)

    End Sub


#End Region

#Region "Eventos"


    Private Sub DatosComplementariosTrabajador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnEditarr_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditarr.ItemClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
    End Sub

    Private Sub btnSalirr_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalirr.ItemClick
        Salir()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub gcPrincipal_DoubleClick(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        Editar()
    End Sub

#End Region
End Class
