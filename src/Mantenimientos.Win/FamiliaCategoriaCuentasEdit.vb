' Edits the five accounting accounts (sales, purchase, asset, expense, cost) and the
' chart-of-accounts year linked to one category. On Load, Inicio runs ValidaUsuario to show or
' hide the save button. When Id_Registro is set, Inicio then reads the category entity and its
' account row through FamiliaCategoria_BL and fills the pickers. Grabar writes the picker codes
' back onto that same entity, along with the audit id captured at load, and closes the form on
' success. Errors in the access check, loading and saving are shown through AlertControl1 instead
' of being thrown.
Option Explicit On
Option Infer Off
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic


Public Class FamiliaCategoriaCuentasEdit

    ''' <summary>
    ''' Entity loaded in Inicio and reused by Grabar, so fields not set from the pickers keep their
    ''' loaded values. For a new record it stays a fresh entity.
    ''' </summary>
    Dim BE As New Familia_Categoria_BE

    Dim TB As New DataTable

    ''' <summary>
    ''' Audit id taken from the loaded entity and copied back onto BE before saving. It stays 0 when
    ''' no record was loaded.
    ''' </summary>
    Dim IdAuditoria As Integer

    ''' <summary>
    ''' Empty means a new category: the Insertar permission is checked instead of Actualizar, and
    ''' all loading is skipped.
    ''' </summary>
    Public Property Id_Registro() As String
    Public Property Padre() As Man_Familia

    Private Sub Man_Familia_Categoria_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Public Sub ValidaUsuario()
        Try
            If Id_Registro <> "" Then
                ' The access check chooses 0 or 1 as the button's visibility. 0 (Always) is used
                ' when access is allowed and 1 (Never) otherwise, so users without the permission
                ' cannot save.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Familia, Definiciones.eTipoAcceso.Actualizar), 0, 1)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Familia, Definiciones.eTipoAcceso.Insertar), 0, 1)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try

            ValidaUsuario()
            If Id_Registro = "" Then
                lbFPV.Caption = "Categoria"
                Me.Text = "Categoria"
            Else
                lbFPV.Caption = "Categoria (# " + Id_Registro + ")"
                Me.Text = "Categoria (# " + Id_Registro + ")"

                BE = FamiliaCategoria_BL.Obtener(Id_Registro, False)
                TB = FamiliaCategoria_BL.traerCuentaCategoria(Id_Registro)
                ' Only the first row is read. With no rows, the pickers and the plan keep their
                ' defaults.
                If TB.Rows.Count > 0 Then
                    ' An account is in the plan once a year: the pickers find the saved accounts in the saved plan (year).
                    For Each c As UC_Buscador_Nuevo In New UC_Buscador_Nuevo() {cboCuentaVenta, cboCuentaCompra, cboCuentaActivo, cboCuentaGasto, cboCuentaCosto} : c.Filtro = "a.idplancontable=" & Val(TB.Rows(0).Item("idplancontable")) : Next
                    cboCuentaVenta.Codigo = TB.Rows(0).Item("cuenta_venta")
                    cboCuentaCompra.Codigo = TB.Rows(0).Item("cuenta_compra")
                    cboCuentaActivo.Codigo = TB.Rows(0).Item("cuenta_activo")
                    cboCuentaGasto.Codigo = TB.Rows(0).Item("cuenta_gasto")
                    cboCuentaCosto.Codigo = TB.Rows(0).Item("cuenta_costo")
                    cboPlanContable.Codigo = TB.Rows(0).Item("idplancontable")
                End If
                txtDesc.EditValue = BE.Categoria
                ' Kept apart from BE so Grabar can restore it on the entity before saving.
                IdAuditoria = BE.IdAuditoria

                ' With no image folder configured (empty or just a backslash), loading stops here;
                ' every field is already filled.
                If ConfigurationManager.AppSettings("ruta_categorias_pos") = "" Or ConfigurationManager.AppSettings("ruta_categorias_pos") = "\" Then
                    Exit Sub
                End If


                Dim image_file As Boolean = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_categorias_pos") & Id_Registro & ".JPG")

                If image_file = True Then
                    ' The image, named after the id plus .JPG, is opened for reading and closed
                    ' again. A locked or unreadable file raises into the Catch and shows the error
                    ' alert.
                    Dim fs As New System.IO.FileStream(ConfigurationManager.AppSettings("ruta_categorias_pos") & Id_Registro & ".JPG", IO.FileMode.Open, IO.FileAccess.Read)
                    If Not IsDBNull(fs) Then
                        fs.Close()
                    End If

                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try


            ' Val gives 0 for an empty or non-numeric code, so saving is blocked until a plan year
            ' is chosen. The account pickers themselves are not checked.
            If Val(cboPlanContable.Codigo) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar el Año contable.", "", My.Resources.problema)
                Exit Sub
            End If

            BE.IdAuditoria = IdAuditoria
            BE.Cuenta_activo = cboCuentaActivo.Codigo
            BE.Cuenta_compra = cboCuentaCompra.Codigo
            BE.Cuenta_venta = cboCuentaVenta.Codigo
            BE.Cuenta_gasto = cboCuentaGasto.Codigo
            BE.Cuenta_costo = cboCuentaCosto.Codigo
            BE.Idplancontable = cboPlanContable.Codigo
            ' On False the form stays open with the entered values, so the user can retry.
            If FamiliaCategoria_BL.ActualizaCuentaCategoria(BE) = True Then
                AlertControl1.Show(Me, "Éxito", "Se actualizoron las cuentas contables", "", My.Resources.ok)
                Salir()
            Else
                AlertControl1.Show(Me, "Denegado", "No se actualizo el registro", "", My.Resources.problema)
            End If
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub GrabarImagen(ByVal Valor As String)
        ' This only deletes: <folder><Valor>.JPG goes to the recycle bin when it exists, and a
        ' dialog appears only if the delete fails. It has no Try, so exceptions reach the caller.
        If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_categorias_pos") & Valor & ".JPG") Then
            My.Computer.FileSystem.DeleteFile(ConfigurationManager.AppSettings("ruta_categorias_pos") & Valor & ".JPG", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
    End Sub

End Class
