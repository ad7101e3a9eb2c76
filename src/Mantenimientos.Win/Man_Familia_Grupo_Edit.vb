' Edits one group under a given category, line and subline. The caller sets the context
' properties, TBFamilia and Padre, then shows the form. On load it either proposes the next
' sequence number for a new group or loads the stored group and its picture. Saving validates the
' form and rejects a sequence already used in the same subline. It then inserts or updates the
' group through FamiliaGrupos_BL, writes the picture and passes the four-part key back to Padre
' before closing.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Familia_Grupo_Edit
    ''' <summary>
    ''' For a new group this stays a fresh entity. When editing, Inicio replaces it with the loaded
    ''' one, so fields the form does not touch keep their stored values when Actualiza sends it
    ''' back.
    ''' </summary>
    Dim BE As New Familia_Grupo_BE
    Dim BLGrupo As New FamiliaGrupos_BL
    ''' <summary>
    ''' Taken from the loaded group and copied back into BE on save. For a new group it stays 0.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim _Codigo_Categoria As String
    Dim _Codigo_Linea As String
    Dim _Categoria As String
    Dim _Linea As String
    ''' <summary>
    ''' An empty string means a new group. Otherwise it holds the group id, which Inicio passes
    ''' through CInt, so it must be numeric.
    ''' </summary>
    Dim _Id_Registro As String
    Dim _Padre As Man_Familia
    Dim _idsublinea As Integer
    Dim _sublinea As String
    ''' <summary>
    ''' The sequence as loaded. Grabar compares against it so that keeping the same sequence on edit
    ''' does not count as a duplicate of itself.
    ''' </summary>
    Dim secuencia_actual As Integer
    ''' <summary>
    ''' Must be filled before the form loads. Secuencia reads its secuencia_grupo, idcategoria,
    ''' idlinea and idsublinea columns.
    ''' </summary>
    Property TBFamilia As DataTable

    Public Property Sublinea() As String
        Get
            Return _sublinea
        End Get
        Set(ByVal Valor As String)
            _sublinea = Valor
        End Set
    End Property
    Public Property IdsubLinea() As Integer
        Get
            Return _idsublinea
        End Get
        Set(ByVal Valor As Integer)
            _idsublinea = Valor
        End Set
    End Property

    Public Property Codigo_Categoria() As String
        Get
            Return _Codigo_Categoria
        End Get
        Set(ByVal Valor As String)
            _Codigo_Categoria = Valor
        End Set
    End Property
    Public Property Codigo_Linea() As String
        Get
            Return _Codigo_Linea
        End Get
        Set(ByVal Valor As String)
            _Codigo_Linea = Valor
        End Set
    End Property
    Public Property Categoria() As String
        Get
            Return _Categoria
        End Get
        Set(ByVal Valor As String)
            _Categoria = Valor
        End Set
    End Property
    Public Property Linea() As String
        Get
            Return _Linea
        End Get
        Set(ByVal Valor As String)
            _Linea = Valor
        End Set
    End Property
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Valor As String)
            _Id_Registro = Valor
        End Set
    End Property
    ''' <summary>
    ''' Must be set before saving, because Grabar writes the saved group's key into
    ''' Padre.Id_Registro.
    ''' </summary>
    Public Property Padre() As Man_Familia
        Get
            Return _Padre
        End Get
        Set(ByVal Valor As Man_Familia)
            _Padre = Valor
        End Set
    End Property
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub peFoto_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles peFoto.MouseDoubleClick
        peFoto.LoadImage()
    End Sub

    Private Sub Man_Familia_SubLinea_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Takes the highest secuencia_grupo among TBFamilia rows of this category, line and subline.
    ''' It returns 0 when no row matches and Compute yields DBNull. For example, with sequences 1, 2
    ''' and 5 it returns 5, and Inicio proposes 6.
    ''' </summary>
    Function Secuencia() As Integer
        Return IIf(IsDBNull(TBFamilia.Compute("max(secuencia_grupo)", "idcategoria='" & Codigo_Categoria & "' and idlinea='" & Codigo_Linea & "' and idsublinea='" & IdsubLinea & "'")), 0, TBFamilia.Compute("max(secuencia_grupo)", "idcategoria='" & Codigo_Categoria & "' and idlinea='" & Codigo_Linea & "' and idsublinea='" & IdsubLinea & "'"))
    End Function

    Sub Inicio()
        Try

            ValidaUsuario()
            txtCategoria.EditValue = _Categoria
            txtLinea.EditValue = _Linea
            txtSublinea.EditValue = Sublinea

            ' Empty id is the new-group path: only the next free sequence is proposed. The else
            ' path loads the stored group by its four ids.
            If _Id_Registro = "" Then
                lbFPV.Caption = "Grupo"
                Me.Text = "GRupo"
                txtSecuenciaGrupo.EditValue = Secuencia() + 1
            Else
                lbFPV.Caption = "Grupo (# " & _Id_Registro & ")"
                Me.Text = "Grupo (# " & _Id_Registro & ")"
                ' ID CATEGORIA,LINEA,SUB LINEA Y GRUPO
                BE = BLGrupo.traerGrupoPorID(CInt(Codigo_Categoria), CInt(Codigo_Linea), IdsubLinea, CInt(Id_Registro))
                txtDesc.EditValue = BE.Grupo
                txtAbrev.EditValue = BE.Abreviado
                chEstado.EditValue = BE.Codigo_Estado
                If BE.Usuario_comprador <> "" Then cboComprador.Codigo = BE.Usuario_comprador
                txtSecuenciaGrupo.EditValue = BE.Secuencia_grupo
                IdAuditoria = BE.IdAuditoria
                secuencia_actual = BE.Secuencia_grupo

                ' An empty setting or a bare "\" means no picture folder is configured, so no
                ' picture is loaded.
                If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                Else
                    ' The path is the setting followed directly by the group id and ".JPG", so the
                    ' setting must end with its own separator.
                    If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & _Id_Registro & ".JPG") Then
                        Dim s As New System.IO.FileStream(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & _Id_Registro & ".JPG", System.IO.FileMode.Open, System.IO.FileAccess.Read)
                        ' A copy, so the picture outlives the stream closed below and GrabarImagen can
                        ' save it after the file is removed.
                        Using img As System.Drawing.Image = System.Drawing.Image.FromStream(s, True, True)
                            peFoto.Image = New System.Drawing.Bitmap(img)
                        End Using
                        If Not IsDBNull(s) Then s.Close()
                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Grabar()
        Try
            If Not DxValidationProvider1.Validate() Then
                Exit Sub
            End If
            ' A sequence of 0, or text that Val reads as 0, is refused silently by moving focus
            ' back to the box.
            If Val(txtSecuenciaGrupo.EditValue) = 0 Then
                txtSecuenciaGrupo.Focus()
                Exit Sub
            End If

            BE.Idcategoria = _Codigo_Categoria
            BE.Idlinea = _Codigo_Linea
            BE.IdsubLinea = IdsubLinea
            BE.Idgrupo = Id_Registro
            BE.Grupo = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Secuencia_grupo = txtSecuenciaGrupo.EditValue
            If cboComprador.Codigo <> "" Then BE.Usuario_comprador = cboComprador.Codigo

            ' A duplicate check runs in two cases: a new group whose sequence box had no previous
            ' value, or any group whose sequence now differs from secuencia_actual. An existing
            ' group whose box had no previous value skips the check.
            If txtSecuenciaGrupo.OldEditValue = Nothing And Val(_Id_Registro) = 0 Then
                If BLGrupo.buscaSecuencia(CInt(Codigo_Categoria), CInt(Codigo_Linea), IdsubLinea, CInt(txtSecuenciaGrupo.EditValue)) Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaGrupo.Focus()
                    Exit Sub
                End If
            ElseIf txtSecuenciaGrupo.OldEditValue = Nothing And Val(_Id_Registro) > 0 Then

            ElseIf txtSecuenciaGrupo.OldEditValue <> Nothing And txtSecuenciaGrupo.EditValue <> secuencia_actual Then
                If BLGrupo.buscaSecuencia(CInt(Codigo_Categoria), CInt(Codigo_Linea), IdsubLinea, CInt(txtSecuenciaGrupo.EditValue)) Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaGrupo.Focus()
                    Exit Sub
                End If
            End If
            ' An empty id inserts. Any other value updates the group already loaded into BE.
            If Id_Registro = "" Then
                Dim IdGrupo As Integer = BLGrupo.Nuevo(BE)
                ' Nuevo returns the new group id. Zero or less counts as a failed insert, and the
                ' form stays open.
                If IdGrupo > 0 Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Grupo: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                        If Not IsNothing(peFoto.Image) Then AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Sub Linea en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                    Else
                        ' The picture is named after the id just returned, since a new group has
                        ' no id before the insert.
                        GrabarImagen(IdGrupo)
                    End If
                    Padre.Id_Registro = _Codigo_Categoria & "." & _Codigo_Linea & "." & IdsubLinea & "." & IdGrupo
                    ' Tag "1" is set only after a successful save, so a caller can tell a saved
                    ' close from a plain exit.
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If BLGrupo.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualización de Registro", "Se actualizo el Grupo: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                        If Not IsNothing(peFoto.Image) Then AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Sub Linea en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                    Else
                        GrabarImagen(_Id_Registro)
                    End If
                    ' The key has four parts, as for a new group: "category.line.subline.group", for example "3.7.2.15".
                    Padre.Id_Registro = _Codigo_Categoria & "." & _Codigo_Linea & "." & IdsubLinea & "." & _Id_Registro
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
        ' Any earlier picture for this group goes to the recycle bin first. If the picture box is
        ' now empty, the group is left without a file.
        If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & Valor & ".JPG") Then
            My.Computer.FileSystem.DeleteFile(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & Valor & ".JPG", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
        ' The image held in peFoto is written under the same name Inicio reads, so the next edit
        ' of this group loads it back.
        If Not IsNothing(peFoto.Image) Then
            peFoto.Image.Save(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & Valor & ".JPG", System.Drawing.Imaging.ImageFormat.Png)
        End If
    End Sub

    Private Sub peFoto_EditValueChanged(sender As Object, e As EventArgs) Handles peFoto.EditValueChanged

    End Sub
End Class
