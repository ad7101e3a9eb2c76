' Edits the accounting accounts (sale, purchase, asset, expense, cost) and the accounting plan
' tied to one sub-line. The caller identifies the sub-line by setting the category code, line code
' and record id through the properties before the form loads. On load, Inicio sets the save
' button's visibility from the user's permissions. When a record id is given, it also fills the
' pickers from the stored account row and keeps the loaded entity in BE. Grabar later copies the
' pickers and the kept audit id into that same BE, sends it to the business layer, and closes the
' form on success.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.io
Imports System.Configuration
Imports TelviZo.BusinessEntities

Public Class FamiliaSubLineaCuentaEdit
    ''' <summary>
    ''' Entity shared by Inicio, which loads it, and Grabar, which fills its account fields and
    ''' saves it; with no record id it stays a new, unloaded instance.
    ''' </summary>
    Dim BE As New Familia_SubLinea_BE
    Dim TB As New DataTable
    ''' <summary>
    ''' Audit id read in Inicio and written back onto BE in Grabar before the update.
    ''' </summary>
    Dim IdAuditoria As Integer
#Region "Propiedades de Entrada"
    Private _Codigo_Categoria As String
    Public Property Codigo_Categoria() As String
        Get
            Return _Codigo_Categoria
        End Get
        Set(ByVal Value As String)
            _Codigo_Categoria = Value
        End Set
    End Property
    Private _Codigo_Linea As String
    Public Property Codigo_Linea() As String
        Get
            Return _Codigo_Linea
        End Get
        Set(ByVal Value As String)
            _Codigo_Linea = Value
        End Set
    End Property
    Private _Categoria As String
    Public Property Categoria() As String
        Get
            Return _Categoria
        End Get
        Set(ByVal Value As String)
            _Categoria = Value
        End Set
    End Property
    Private _Linea As String
    Public Property Linea() As String
        Get
            Return _Linea
        End Get
        Set(ByVal Value As String)
            _Linea = Value
        End Set
    End Property
    ''' <summary>
    ''' An empty id means a new sub-line: Inicio skips loading and ValidaUsuario checks the create
    ''' right instead of the modify right.
    ''' </summary>
    Private _Id_Registro As String
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As String)
            _Id_Registro = Value
        End Set
    End Property
    Private _Padre As Man_Familia
    Public Property Padre() As Man_Familia
        Get
            Return _Padre
        End Get
        Set(ByVal Value As Man_Familia)
            _Padre = Value
        End Set
    End Property
#End Region
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub Man_Familia_SubLinea_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Public Sub ValidaUsuario()
        Try
            ' Without the matching right the save button is hidden, so Grabar cannot be reached
            ' from the toolbar.
            If _Id_Registro <> "" Then
                btnGrabar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mantenimiento_Productos, Definiciones.eTipoAcceso.Modificar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Mantenimiento_Productos, Definiciones.eTipoAcceso.Crear), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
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
            ' Runs first, so the save button reflects permissions even if the loading below fails
            ' into the catch.
            ValidaUsuario()
            txtCategoria.EditValue = _Categoria
            txtLinea.EditValue = _Linea
            If _Id_Registro = "" Then
                lbFPV.Caption = "Sub Linea"
                Me.Text = "Sub Linea"
            Else
                lbFPV.Caption = "Sub Linea (# " & _Id_Registro & ")"
                Me.Text = "Sub Linea (# " & _Id_Registro & ")"
                BE = TelviZo.BusinessLogic.FamiliaSubLinea_BL.Obtener(Codigo_Categoria, Codigo_Linea, _Id_Registro, False)

                ' The account row is read separately from the entity; with no rows the pickers and
                ' plan stay empty, and Grabar then refuses to save until a plan is chosen.
                TB = TelviZo.BusinessLogic.FamiliaSubLinea_BL.traerCuentaSublinea(Codigo_Categoria, Codigo_Linea, _Id_Registro)
                If TB.Rows.Count > 0 Then
                    ' An account is in the plan once a year: the pickers find the saved accounts in the saved plan (year).
                    For Each c As UC_Buscador_Nuevo In New UC_Buscador_Nuevo() {cboCuentaVenta, cboCuentaCompra, cboCuentaActivo, cboCuentaGasto, cboCuentaCosto} : c.Filtro = "a.idplancontable=" & Val(TB.Rows(0).Item("idplancontable")) : Next
                    cboCuentaVenta.Codigo = TB.Rows(0).Item("cuenta_venta")
                    cboCuentaCompra.Codigo = TB.Rows(0).Item("cuenta_compra")
                    cboCuentaActivo.Codigo = TB.Rows(0).Item("cuenta_activo")
                    cboCuentaCosto.Codigo = TB.Rows(0).Item("cuenta_costo")
                    cboCuentaGasto.Codigo = TB.Rows(0).Item("cuenta_gasto")
                    cboPlanContable.Codigo = TB.Rows(0).Item("idplancontable")
                End If

                txtDesc.EditValue = BE.SubLinea
                IdAuditoria = BE.IdAuditoria
                ' An empty or lone-backslash setting turns image handling off; otherwise the
                ' setting is joined directly to the id and ".JPG", so it must end with a
                ' separator, e.g. "imgs\" and id "15" give "imgs\15.JPG".
                If ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                Else
                    'cargamos imagenes
                    Dim bln_arch_existe As Boolean
                    Dim stream As System.IO.FileStream
                    bln_arch_existe = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_sublineas_pos") & _Id_Registro & ".JPG")
                    If bln_arch_existe Then
                        ' The file is only opened read-only and closed again with nothing read,
                        ' but a failure to open it lands in the catch and shows the support alert.
                        stream = New System.IO.FileStream(ConfigurationManager.AppSettings("ruta_sublineas_pos") & _Id_Registro & ".JPG", IO.FileMode.Open, System.IO.FileAccess.Read)
                        If Not IsDBNull(stream) Then
                            stream.Close()
                        End If
                    End If
                End If
            End If
            Exit Sub
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try

            ' Val returns 0 for an empty or non-numeric code, so a missing plan blocks the save,
            ' while a code of "12" passes.
            If Val(cboPlanContable.Codigo) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar el Año contable.", "", My.Resources.problema)
                Exit Sub
            End If

            ' Restores the audit id read in Inicio, so the update carries the value loaded with
            ' the record.
            BE.IdAuditoria = IdAuditoria

            BE.Cuenta_activo = cboCuentaActivo.Codigo
            BE.Cuenta_compra = cboCuentaCompra.Codigo
            BE.Cuenta_venta = cboCuentaVenta.Codigo
            BE.Cuenta_gasto = cboCuentaGasto.Codigo
            ' An unset cost account or plan is sent as an empty string rather than Nothing.
            BE.Cuenta_costo = IIf(cboCuentaCosto.Codigo = Nothing, "", cboCuentaCosto.Codigo)
            BE.Idplancontable = IIf(cboPlanContable.Codigo = Nothing, "", cboPlanContable.Codigo)

            ' Only a True result closes the form; False leaves it open with a denial so the user
            ' can retry.
            If TelviZo.BusinessLogic.FamiliaSubLinea_BL.ActualizaCuentaSubLinea(BE) Then
                AlertControl1.Show(Me, "Actualización de Registro", "Se actualizo la Sub Linea: " & txtDesc.EditValue, "Ok", My.Resources.ok)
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
        ' Builds the image path from the same setting and ".JPG" suffix as Inicio; a missing file
        ' is left alone, and an existing one goes to the recycle bin with only error dialogs
        ' shown.
        If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_sublineas_pos") & Valor & ".JPG") Then
            My.Computer.FileSystem.DeleteFile(ConfigurationManager.AppSettings("ruta_sublineas_pos") & Valor & ".JPG", _
                                              Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                                              Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
    End Sub

    Private Sub LabelControl3_Click(sender As Object, e As EventArgs) Handles LabelControl3.Click

    End Sub
End Class
