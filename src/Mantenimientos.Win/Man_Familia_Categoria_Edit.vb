' Edits one category record. On load, the form fills the lookup combos. For a new record it
' proposes the next sequence number from a table the caller supplies; for an existing record it
' loads the stored entity and an optional picture from a configured folder. Saving copies the
' controls back into the shared entity, checks the sequence for duplicates in some cases, inserts
' or updates through the business layer, writes the picture, passes the resulting key to the
' parent form and closes. The caller must set Padre, and must set TBFamilia when Id_Registro is
' empty.
Imports System.Configuration
Imports System.IO
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Familia_Categoria_Edit
    ''' <summary>
    ''' Inicio and Grabar share this entity. When editing, it is replaced by the loaded object, so
    ''' properties not shown on the form keep their stored values when Actualiza receives it.
    ''' </summary>
    Private BE As New Familia_Categoria_BE

    ' Incluyendo propiedades Id_Registro
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Holds the sequence stored at load time. Grabar compares the typed value with it to decide
    ''' whether the duplicate lookup is needed.
    ''' </summary>
    Dim secuencia_actual As Integer
    Private _Id_Registro As String
    ''' <summary>
    ''' Only Secuencia reads this table, through its secuencia_categoria column. It is needed only
    ''' for a new record.
    ''' </summary>
    Public Property TBFamilia As DataTable
    ''' <summary>
    ''' An empty key selects the new-record path in both Inicio and Grabar. The key is also the
    ''' picture's file name.
    ''' </summary>
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As String)
            _Id_Registro = value
        End Set
    End Property
    Private _Padre As Man_Familia
    ''' <summary>
    ''' Grabar writes the saved key into this form's Id_Registro, so it must be set before a save
    ''' succeeds.
    ''' </summary>
    Public Property Padre() As Man_Familia
        Get
            Return _Padre
        End Get
        Set(ByVal value As Man_Familia)
            _Padre = value
        End Set
    End Property

    Private Sub Man_Familia_Categoria_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
            If _Id_Registro <> "" Then
            Else
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            'Validando Usuario__________________________________________________________________________________
            ValidaUsuario()
            '________________________________________________________________________________________________________
            cbUbicacion.Properties.DataSource = Ubicacion_BL.Lista_CB()
            cbSegmento_SUNAT.Properties.DataSource = Familia_Segmento_SUNAT_BL.Lista_CB()
            ' The default sequence is the highest existing one plus one. For example, a maximum of
            ' 7 gives 8, and an empty table gives 1.
            If _Id_Registro = "" Then
                lbFPV.Caption = "Categoria"
                Me.Text = "Categoria"
                txtSecuenciaCategoria.EditValue = Secuencia() + 1

            Else
                lbFPV.Caption = "Categoria (# " + _Id_Registro + ")"
                Me.Text = "Categoria (# " + _Id_Registro + ")"
                BE = FamiliaCategoria_BL.Obtener(_Id_Registro, False)
                txtDesc.EditValue = BE.Categoria
                chPredeterminado.EditValue = BE.Flag_Predeterminado
                chExisteciaAlmacen.EditValue = BE.Flag_Existencia
                chEstado.EditValue = BE.Codigo_Estado
                cbUbicacion.EditValue = BE.Codigo_Ubicacion
                txtAbrev.EditValue = BE.Abreviado
                Me.IdAuditoria = BE.IdAuditoria
                Me.secuencia_actual = BE.Secuencia_categoria
                cbSegmento_SUNAT.EditValue = BE.IdSegmento_Sunat
                ' The buyer combo is set only for a non-empty stored value; otherwise it keeps its
                ' default.
                If BE.Usuario_comprador <> "" Then
                    cboComprador.Codigo = BE.Usuario_comprador
                End If
                txtSecuenciaCategoria.EditValue = BE.Secuencia_categoria

                'Carga de imagenes
                If ConfigurationManager.AppSettings("ruta_categorias_pos") = "" Or ConfigurationManager.AppSettings("ruta_categorias_pos") = "\" Then
                Else
                    ' The path is the folder setting joined directly to the key and ".JPG", so the
                    ' setting must end with a path separator. An empty setting or a bare "\" skips
                    ' loading.
                    If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_categorias_pos") + _Id_Registro + ".JPG") Then
                        Using file As New FileStream(ConfigurationManager.AppSettings("ruta_categorias_pos") + _Id_Registro + ".JPG", FileMode.Open, FileAccess.Read)
                            Using img As System.Drawing.Image = System.Drawing.Image.FromStream(file, True, True)
                                ' The picture is copied into a new Bitmap, so the stream and
                                ' source image can be disposed without the editor holding the
                                ' file. This lets GrabarImagen delete or overwrite the file later.
                                peFoto.Image = New System.Drawing.Bitmap(img)
                            End Using
                            If Not IsDBNull(file) Then
                                file.Close()
                            End If
                        End Using


                    End If
                End If

            End If


        Catch ex As Exception
            ' Any load failure only raises an alert. The form stays open with whatever was already
            ' filled.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Function Secuencia() As Integer
        ' Compute returns DBNull when the table has no rows, and that case maps to 0. IIf
        ' evaluates both branches, so Compute always runs twice.
        Return IIf(IsDBNull(TBFamilia.Compute("max(secuencia_categoria)", "")), 0, TBFamilia.Compute("max(secuencia_categoria)", ""))
    End Function


    Sub Grabar()
        Try
            Dim dato As String
            ' When the validation provider's rules fail, the method stops without showing its own
            ' message.
            If Not DxValidationProvider1.Validate() Then
                Exit Sub
            End If
            ' Val turns empty or non-numeric text into 0, which is rejected here.
            If Val(txtSecuenciaCategoria.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una secuencia.", "", My.Resources.problema)
                txtSecuenciaCategoria.Focus()
                Exit Sub
            End If
            BE.Codigo_Categoria = _Id_Registro
            BE.Categoria = txtDesc.EditValue
            BE.Flag_Predeterminado = chPredeterminado.EditValue
            BE.Flag_Existencia = chExisteciaAlmacen.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdSegmento_Sunat = cbSegmento_SUNAT.EditValue
            If cboComprador.Codigo <> "" Then
                BE.Usuario_comprador = cboComprador.Codigo
            Else
                BE.Usuario_comprador = ""
            End If

            ' An unselected location is stored as 0.
            If cbUbicacion.EditValue = Nothing Then
                BE.Codigo_Ubicacion = 0
            Else
                BE.Codigo_Ubicacion = cbUbicacion.EditValue
            End If

            BE.Abreviado = txtAbrev.EditValue
            BE.IdAuditoria = Me.IdAuditoria
            BE.Secuencia_categoria = txtSecuenciaCategoria.EditValue

            ' The duplicate lookup runs for a new record whose sequence box has no previous value.
            ' It also runs for any record whose box has a previous value and now differs from
            ' secuencia_actual. An existing record whose box has no previous value is saved
            ' without the lookup.
            If txtSecuenciaCategoria.OldEditValue = Nothing And Val(Me._Id_Registro) = 0 Then

                Dim Encontrado As Boolean = FamiliaCategoria_BL.buscaSecuencia((txtSecuenciaCategoria.EditValue))
                If Encontrado Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaCategoria.Focus()
                    Exit Sub
                End If
            ElseIf txtSecuenciaCategoria.OldEditValue = Nothing And Val(Me._Id_Registro) > 0 Then

            ElseIf txtSecuenciaCategoria.OldEditValue <> Nothing And txtSecuenciaCategoria.EditValue <> secuencia_actual Then

                Dim Encontrado As Boolean = FamiliaCategoria_BL.buscaSecuencia((txtSecuenciaCategoria.EditValue))
                If Encontrado Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaCategoria.Focus()
                    Exit Sub
                End If
            End If

            ' Nuevo returns the new key; an empty string means the insert failed.
            If Id_Registro = "" Then
                dato = FamiliaCategoria_BL.Nuevo(BE, False)
                If dato <> "" Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Categoria: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    EnviarCategoriaEC()
                    ' The picture is written only when the folder is configured. Otherwise the
                    ' user is warned, but only if a picture is present; the record itself is still
                    ' saved.
                    If ConfigurationManager.AppSettings("ruta_categorias_pos") = "" Or ConfigurationManager.AppSettings("ruta_categorias_pos") = "\" Then
                        If Not IsNothing(peFoto.Image) Then
                            AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Categoria en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)

                        End If
                    Else
                        ' The freshly returned key becomes the picture's file name.
                        GrabarImagen(dato)
                    End If


                    Me.Padre.Id_Registro = dato
                    ' Tag is set to "1" only on the two successful save paths, just before the
                    ' form closes.
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                ' Actualiza signals success with a Boolean. On failure the form stays open with
                ' the user's edits.
                If FamiliaCategoria_BL.Actualiza(BE) Then
                    UdpCategoriaEC()
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Categoria: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    If ConfigurationManager.AppSettings("ruta_categorias_pos") = "" Or ConfigurationManager.AppSettings("ruta_categorias_pos") = "\" Then
                        If Not IsNothing(peFoto.Image) Then
                            AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Categoria en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                        End If
                    Else
                        GrabarImagen(_Id_Registro)
                    End If

                    Me.Padre.Id_Registro = _Id_Registro
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub GrabarImagen(ByVal Valor As String)
        ' Any existing file for this key goes to the recycle bin first. If the editor has no
        ' picture, the old file is removed and nothing replaces it.
        If My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_categorias_pos") + Valor + ".JPG") Then
            My.Computer.FileSystem.DeleteFile(ConfigurationManager.AppSettings("ruta_categorias_pos") + Valor + ".JPG", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If

        If Not IsNothing(peFoto.Image) Then
            ' The image is encoded as Png under the .JPG name. Inicio reads it back with
            ' Image.FromStream, which detects the format from the content.
            peFoto.Image.Save(ConfigurationManager.AppSettings("ruta_categorias_pos") + Valor + ".JPG", System.Drawing.Imaging.ImageFormat.Png)
        End If

    End Sub


    Private Sub peFoto_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles peFoto.MouseDoubleClick
        ' Double-clicking opens the editor's load dialog. The chosen image reaches disk only when
        ' Grabar succeeds.
        peFoto.LoadImage()
    End Sub

    Private Sub peFoto_EditValueChanged(sender As Object, e As EventArgs) Handles peFoto.EditValueChanged

    End Sub


    ''' <summary>
    ''' Called only after a successful insert. Its body is empty, so the call has no effect.
    ''' </summary>
    Private Sub EnviarCategoriaEC()

    End Sub
    ''' <summary>
    ''' Called only after a successful update, before the confirmation alert. Its body is empty.
    ''' </summary>
    Private Sub UdpCategoriaEC()

    End Sub
End Class
