' A Windows edit form that assigns five accounting accounts (sales, purchase, asset, expense,
' cost) and an accounting plan to one product line of a category. The caller sets
' Codigo_Categoria, Categoria and Id_Registro before the form loads. Load then runs Inicio, which
' checks the user's rights, loads the line entity and its saved account row, and fills the
' pickers. Grabar copies the picker codes into that same entity and hands it to the business
' layer, closing the form on success. Exceptions in these steps are shown in an alert rather than
' raised to the caller.
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports System.Configuration
Imports Utilitarios
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class FamiliaLineaCuentaEdit

    ''' <summary>
    ''' Starts as an empty entity and is replaced by the loaded one in Inicio when Id_Registro is
    ''' set. Grabar overwrites only the account fields and IdAuditoria, so any other loaded values
    ''' go back to the business layer as they were read.
    ''' </summary>
    Private BE As New Familia_Linea_BE
    ''' <summary>
    ''' Only the first row is ever read.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Copied from the loaded entity and written back in Grabar, so it stays 0 when no record was
    ''' loaded.
    ''' </summary>
    Private IdAuditoria As Integer

    Private _Codigo_Categoria As String
    Public Property Codigo_Categoria() As String
        Get
            Return _Codigo_Categoria
        End Get
        Set(ByVal Value As String)
            _Codigo_Categoria = Value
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

    ''' <summary>
    ''' An empty value (or Nothing, which Visual Basic compares equal to "") chooses the "add" path
    ''' in both ValidaUsuario and Inicio. Any other value is treated as the line id, so "7" gives
    ''' the caption "Linea (# 7)".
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

#Region "Eventos Barra "

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region

#Region "Eventos I/O "

    Private Sub Man_Familia_Linea_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

#End Region

#Region "Metodos Privados "

    ''' <summary>
    ''' Needs Editar access to save an existing line and Agregar access to save a new one. Without
    ''' that access the save button is hidden, but the form still opens.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            If _Id_Registro <> "" Then
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Frm_Familia_Linea_edit, eTipoAcceso.Editar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Frm_Familia_Linea_edit, eTipoAcceso.Agregar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the properties set by the caller, so it must run after they are assigned, which is why
    ''' it is called from Load.
    ''' </summary>
    Public Sub Inicio()
        Try
            ValidaUsuario()
            txtCategoria.EditValue = _Categoria
            If _Id_Registro = "" Then
                lbFPV.Caption = "Linea"
                Me.Text = "Linea"
            Else
                lbFPV.Caption = "Linea (# " + _Id_Registro + ")"
                Me.Text = "Linea (# " + _Id_Registro + ")"
                ' Both lookups take the category key together with the line id.
                BE = FamiliaLinea_BL.Obtener(Codigo_Categoria, _Id_Registro, False)
                TB = FamiliaLinea_BL.traerCuentaLinea(Codigo_Categoria, _Id_Registro)
                ' When there is no account row, the pickers stay empty and Grabar refuses to save
                ' until a plan is chosen.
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
                txtDesc.EditValue = BE.Linea

                IdAuditoria = BE.IdAuditoria

                ' An empty setting or a lone "\" means no image folder is configured. Otherwise
                ' the path is the setting plus the id plus ".JPG", so "C:\img\" with id 7 gives
                ' "C:\img\7.JPG". The setting therefore has to end with a separator.
                If System.Configuration.ConfigurationManager.AppSettings("ruta_lineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_lineas_pos") = "\" Then

                Else
                    If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_lineas_pos") & _Id_Registro & ".JPG") = True Then
                        Dim SourceStream As New System.IO.FileStream(System.Configuration.ConfigurationManager.AppSettings("ruta_lineas_pos") & _Id_Registro & ".JPG", System.IO.FileMode.Open, System.IO.FileAccess.Read)
                        If Not IsDBNull(SourceStream) Then
                            SourceStream.Close()
                        End If
                    End If
                End If

            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try


    End Sub

    Public Sub Grabar()
        Try
            ' Val returns 0 for an empty or non-numeric code, so the save is blocked until an
            ' accounting plan is picked.
            If (Val(Me.cboPlanContable.Codigo) = 0) Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar el Año contable.", "", My.Resources.Resources.problema)
                Exit Sub
            End If


            BE.IdAuditoria = IdAuditoria
            BE.Cuenta_activo = cboCuentaActivo.Codigo
            BE.Cuenta_compra = cboCuentaCompra.Codigo
            BE.Cuenta_venta = cboCuentaVenta.Codigo
            BE.Cuenta_gasto = cboCuentaGasto.Codigo
            BE.Cuenta_costo = cboCuentaCosto.Codigo
            BE.Idplancontable = cboPlanContable.Codigo

            ' A False result keeps the form open so the user can change the accounts and try
            ' again.
            If (FamiliaLinea_BL.ActualizaCuentaLinea(BE)) Then

                AlertControl1.Show(Me, "Éxito", "Se actualizoron las cuentas contables", "", My.Resources.Resources.ok)
                Salir()
            Else
                AlertControl1.Show(Me, "Denegado", "No se actualizo el registro", "", My.Resources.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same image path as Inicio and sends that file to the recycle bin. A missing file
    ''' is skipped, and errors from the delete are not caught here.
    ''' </summary>
    Public Sub GrabarImagen(ByVal Valor As String)
        If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_lineas_pos") & Valor & ".JPG") = True Then
            My.Computer.FileSystem.DeleteFile(System.Configuration.ConfigurationManager.AppSettings("ruta_lineas_pos") & Valor & ".JPG", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin)

        End If


    End Sub


#End Region

    Private Sub cboPlanContable_Load(sender As Object, e As EventArgs) Handles cboPlanContable.Load

    End Sub

    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles LabelControl2.Click

    End Sub
End Class
