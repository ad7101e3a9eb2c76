' Edits one sub-line record that belongs to a given category and line, and optionally its picture.
' The calling form sets the code, name, SUNAT, TBFamilia, Padre and Id_Registro properties before
' showing the form. On load, Inicio fills the controls and, for a new record, proposes the next
' sequence from TBFamilia; for an existing one it loads the record and its picture from the
' configured folder. Grabar validates the input, rejects duplicate sequences, inserts or updates
' the record, writes the picture through GrabarImagen, reports the composite id to Padre and
' closes. BE, IdAuditoria and secuencia_actual carry loaded values from Inicio to Grabar.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Familia_SubLinea_Edit
    ''' <summary>
    ''' For an existing record Inicio replaces this with the object returned by Obtener, so Grabar
    ''' updates that loaded object and keeps any fields the form does not set.
    ''' </summary>
    Dim BE As New Familia_SubLinea_BE
    ''' <summary>
    ''' Copied from the loaded record and sent back on update; it stays 0 for a new record.
    ''' </summary>
    Dim IdAuditoria As Integer
    Private _Codigo_Categoria As String
    ''' <summary>
    ''' Sequence as loaded; Grabar compares the edited sequence against it to decide whether the
    ''' duplicate check is needed.
    ''' </summary>
    Dim secuencia_actual As Integer
    Public Property Segmento_Sunat As String
    Public Property IdFamilia_SUNAT As String
    Public Property Familia_SUNAT As String
    ''' <summary>
    ''' Rows that Secuencia searches for the current maximum; the caller must set it before Load
    ''' when Id_Registro is empty, or the Compute call throws and Inicio shows the error alert.
    ''' </summary>
    Public Property TBFamilia As DataTable
    ''' <summary>
    ''' The bar button and the plain button both just close the form without saving.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Double-clicking the picture opens the editor's load-image dialog; the chosen image is saved
    ''' only when Grabar succeeds.
    ''' </summary>
    Private Sub peFoto_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles peFoto.MouseDoubleClick
        peFoto.LoadImage()
    End Sub

    Private Sub Man_Familia_SubLinea_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#Region "Codigo Propertys"
    Private _Codigo_Linea As String
    Public Property Codigo_Categoria() As String
        Get
            Return _Codigo_Categoria
        End Get
        Set(ByVal Value As String)
            _Codigo_Categoria = Value
        End Set
    End Property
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
    ''' An empty value means a new record; it selects the branch taken in both Inicio and Grabar.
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

    ''' <summary>
    ''' Receives the composite id of the saved record so the calling form can locate it.
    ''' </summary>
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

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the highest secuencia_sublinea among TBFamilia rows with the current category and
    ''' line, or 0 when none match, because Compute returns DBNull then. The codes pass through Val,
    ''' so "03" is filtered as 3. Inicio adds 1 to the result.
    ''' </summary>
    Public Function Secuencia() As Integer
        Dim Secuencia_sublinea As Integer = 0
        If General.CredencialSistema = 168 Then
            If Codigo_Categoria = "1" Then
                Secuencia_sublinea = IIf(IsDBNull(TBFamilia.Compute("max(secuencia_sublinea)", "idcategoria='" & Val(Codigo_Categoria) & "' and idlinea='" & Val(Codigo_Linea) & "'")), 0, TBFamilia.Compute("max(secuencia_sublinea)", "idcategoria='" & Val(Codigo_Categoria) & "' and idlinea='" & Val(Codigo_Linea) & "'"))
                For Each lfila As DataRow In TBFamilia.Select("idcategoria='" & Codigo_Categoria & "' and idlinea='" & Codigo_Linea & "'")
                    ' Only for this credential and category "1": a max of 1000 or less that does not
                    ' already carry the line prefix is prefixed with the first matching row's line
                    ' sequence, e.g. secuencia_linea 3 and max 5 give 305. If no row matches, the
                    ' plain max is kept.
                    If Secuencia_sublinea > 1000 Or Secuencia_sublinea >= lfila.Item("secuencia_linea") * 100 Then
                    Else
                        Secuencia_sublinea = lfila.Item("secuencia_linea") * 100 + Secuencia_sublinea
                    End If
                    Exit For
                Next
            Else
                Secuencia_sublinea = IIf(IsDBNull(TBFamilia.Compute("max(secuencia_sublinea)", "idcategoria='" & Val(Codigo_Categoria) & "' and idlinea='" & Val(Codigo_Linea) & "'")), 0, TBFamilia.Compute("max(secuencia_sublinea)", "idcategoria='" & Val(Codigo_Categoria) & "' and idlinea='" & Val(Codigo_Linea) & "'"))
            End If
        Else
            Secuencia_sublinea = IIf(IsDBNull(TBFamilia.Compute("max(secuencia_sublinea)", "idcategoria='" & Val(Codigo_Categoria) & "' and idlinea='" & Val(Codigo_Linea) & "'")), 0, TBFamilia.Compute("max(secuencia_sublinea)", "idcategoria='" & Val(Codigo_Categoria) & "' and idlinea='" & Val(Codigo_Linea) & "'"))
        End If
        Return Secuencia_sublinea
    End Function

    ''' <summary>
    ''' Fills the read-only category, line and SUNAT fields and loads the SUNAT class list for
    ''' IdFamilia_SUNAT before branching on new versus existing record. Any exception ends loading
    ''' with an error alert.
    ''' </summary>
    Public Sub Inicio()
        Try
            ValidaUsuario()
            txtCategoria.EditValue = _Categoria
            txtLinea.EditValue = _Linea
            txtSegmento_SUNAT.EditValue = Segmento_Sunat
            txtFamilia_SUNAT.EditValue = Familia_SUNAT
            cbClase_SUNAT.Properties.DataSource = Familia_Clase_SUNAT_BL.Lista_CB(IdFamilia_SUNAT)

            If _Id_Registro = "" Then
                lbFPV.Caption = "Sub Linea"
                Me.Text = "Sub Linea"
                ' A new record is offered max + 1; for example, a current maximum of 305 proposes
                ' 306.
                txtSecuenciaSublinea.EditValue = Secuencia() + 1
            Else
                lbFPV.Caption = "Sub Linea" & " (# " & _Id_Registro & ")"
                Me.Text = "Sub Linea" & " (# " & _Id_Registro & ")"

                ' Loads the stored record by category, line and id; its sequence and audit id are
                ' kept for Grabar.
                BE = FamiliaSubLinea_BL.Obtener(Codigo_Categoria, Codigo_Linea, _Id_Registro, False)
                txtDesc.EditValue = BE.SubLinea
                txtAbrev.EditValue = BE.Abreviado
                chEstado.EditValue = BE.Codigo_Estado
                If BE.Usuario_comprador <> "" Then
                    cboComprador.Codigo = BE.Usuario_comprador
                End If

                txtSecuenciaSublinea.EditValue = BE.Secuencia_sublinea
                IdAuditoria = BE.IdAuditoria
                secuencia_actual = BE.Secuencia_sublinea
                cbClase_SUNAT.EditValue = BE.IdClase_SUNAT

                ' The picture folder comes from the ruta_sublineas_pos app setting, where empty or
                ' "\" means no folder. The id and ".JPG" are appended directly, so the setting
                ' must end with a path separator.
                If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                Else
                    If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & _Id_Registro & ".JPG") Then
                        Dim iFile1 As System.IO.FileStream = New System.IO.FileStream(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & _Id_Registro & ".JPG", IO.FileMode.Open, IO.FileAccess.Read)
                        Using imgTmp As System.Drawing.Image = System.Drawing.Image.FromStream(iFile1, True, True)
                            ' Copying into a new Bitmap detaches the shown image from the stream,
                            ' which is closed right after.
                            peFoto.Image = New System.Drawing.Bitmap(imgTmp)
                        End Using
                        ' Closing the stream releases the file so GrabarImagen can later delete
                        ' and rewrite the same path.
                        If Not IsDBNull(iFile1) Then
                            iFile1.Close()
                        End If
                    End If

                End If


            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the form: it validates, checks the sequence for duplicates, calls Nuevo or Actualiza,
    ''' stores the picture, then informs Padre and closes. Every failure path leaves the form open.
    ''' </summary>
    Public Sub Grabar()
        Try

            Dim iResultado As String

            If DxValidationProvider1.Validate = False Then
                Exit Sub
            End If
            ' A sequence of 0 or a non-numeric one (Val gives 0) blocks saving without a message;
            ' only the focus moves to the field.
            If Val(txtSecuenciaSublinea.EditValue) = 0 Then
                txtSecuenciaSublinea.Focus()
                Exit Sub
            End If
            BE.Idcategoria = _Codigo_Categoria
            BE.Idlinea = _Codigo_Linea
            BE.IdsubLinea = _Id_Registro
            BE.SubLinea = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue

            BE.Codigo_Estado = chEstado.EditValue

            BE.IdAuditoria = IdAuditoria
            BE.Secuencia_sublinea = txtSecuenciaSublinea.EditValue
            BE.IdClase_SUNAT = cbClase_SUNAT.EditValue

            If cboComprador.Codigo <> "" Then
                BE.Usuario_comprador = cboComprador.Codigo
            Else
                BE.Usuario_comprador = ""
            End If


            ' There are three cases. A new record whose sequence OldEditValue is Nothing is always
            ' checked with buscaSecuencia. An existing record with OldEditValue Nothing skips the
            ' check. Otherwise the check runs only when the sequence differs from the value
            ' loaded. Val of an empty id is 0, so a new record falls in the first case.
            If txtSecuenciaSublinea.OldEditValue = Nothing And Val(_Id_Registro) = 0 Then

                If FamiliaSubLinea_BL.buscaSecuencia(Codigo_Categoria, Codigo_Linea, txtSecuenciaSublinea.EditValue) = True Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaSublinea.Focus()
                    Exit Sub
                End If
            ElseIf txtSecuenciaSublinea.OldEditValue = Nothing And Val(_Id_Registro) > 0 Then

            ElseIf txtSecuenciaSublinea.OldEditValue <> Nothing And txtSecuenciaSublinea.EditValue <> secuencia_actual Then
                If FamiliaSubLinea_BL.buscaSecuencia(Codigo_Categoria, Codigo_Linea, txtSecuenciaSublinea.EditValue) = True Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaSublinea.Focus()
                    Exit Sub
                End If
            End If


            ' Nuevo returns the new sub-line id as a string; an empty string is treated as
            ' failure.
            If Id_Registro = "" Then 'Nuevo Registro

                iResultado = FamiliaSubLinea_BL.Nuevo(BE, False)

                If iResultado <> "" Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Sub Linea: " & txtDesc.EditValue, "Ok", My.Resources.ok)


                    ' Without a configured folder the picture is not saved, and the warning
                    ' appears only when a picture is actually present; the record itself is
                    ' already stored.
                    If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                        If Not IsNothing(peFoto.Image) Then
                            AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Sub Linea en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                        End If
                    Else


                        GrabarImagen(iResultado)
                    End If
                    ' Composite id "category.line.subline", for example "1.3.12". Tag becomes "1"
                    ' only after a successful save, letting the caller tell a save from a cancel.
                    Padre.Id_Registro = _Codigo_Categoria & "." & _Codigo_Linea & "." & iResultado
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                    Exit Sub
                End If

            Else

                ' Actualiza returns True on success; the picture and Padre are updated only after
                ' that.
                If FamiliaSubLinea_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Sub Linea: " & txtDesc.EditValue, "Ok", My.Resources.ok)

                    If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                        If Not IsNothing(peFoto.Image) Then
                            AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Sub Linea en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                        End If
                    Else

                        GrabarImagen(_Id_Registro)
                    End If
                    Padre.Id_Registro = _Codigo_Categoria & "." & _Codigo_Linea & "." & _Id_Registro
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Sends any existing file for this id to the recycle bin, then writes the current picture if
    ''' there is one, so clearing the picture removes the stored file. The data is written in PNG
    ''' format under the .JPG name that Inicio reads back.
    ''' </summary>
    Public Sub GrabarImagen(ByVal Valor As String)
        If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & Valor & ".JPG") Then
            My.Computer.FileSystem.DeleteFile(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & Valor & ".JPG",
                Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs,
                Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
        If Not IsNothing(peFoto.Image) Then
            peFoto.Image.Save(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") & Valor & ".JPG", System.Drawing.Imaging.ImageFormat.Png)
        End If
    End Sub

    Private Sub peFoto_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles peFoto.EditValueChanged

    End Sub

End Class
