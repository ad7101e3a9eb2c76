' A form for creating or editing one "Linea" record inside a category. On load it shows the
' category and SUNAT segment passed in by the caller and fills the SUNAT family combo for that
' segment. For a new record (empty Id_Registro) it proposes the next sequence number; for an
' existing one it loads the record and its picture from the folder in the ruta_lineas_pos app
' setting. Saving copies the controls into the shared BE entity, checks for a duplicate sequence,
' inserts or updates, and writes the picture file named after the line code. It then sets the
' parent's Id_Registro and its own Tag and closes. The caller must set Codigo_Categoria,
' Id_Registro, TBFamilia and Padre before the form loads.
Imports System.Configuration
Imports System.IO
Imports TelviZo.BusinessLogic

Public Class Man_Familia_Linea_Edit

    ''' <summary>
    ''' Inicio fills BE when editing and Grabar reuses it, so any entity field not overwritten from
    ''' a control keeps its loaded value when the record is updated.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.Familia_Linea_BE
    ''' <summary>
    ''' Audit id read from the loaded record and written back unchanged on save; it stays 0 for a
    ''' new record.
    ''' </summary>
    Private IdAuditoria As Integer
    ''' <summary>
    ''' The sequence the record had when it was loaded. Grabar compares the edited sequence against
    ''' it to decide whether a duplicate check is needed.
    ''' </summary>
    Private secuencia_actual As Integer
    Dim _Codigo_Categoria, _IdSegmento_SUNAT, _Categoria, _Segmento_SUNAT, _Id_Registro As String
    Dim _Padre As Man_Familia
    ''' <summary>
    ''' Table of existing lines that Secuencia reads to find the highest secuencia_linea of the
    ''' current category. It must be assigned before the form loads.
    ''' </summary>
    Public Property TBFamilia As DataTable
#Region "Propiedades"
    Public Property IdSegmento_SUNAT() As String
        Get
            Return _IdSegmento_SUNAT
        End Get
        Set(ByVal Value As String)
            _IdSegmento_SUNAT = Value
        End Set
    End Property
    Public Property Codigo_Categoria() As String
        Get
            Return _Codigo_Categoria
        End Get
        Set(ByVal Value As String)
            _Codigo_Categoria = Value
        End Set
    End Property
    Public Property Segmento_SUNAT() As String
        Get
            Return _Segmento_SUNAT
        End Get
        Set(ByVal Value As String)
            _Segmento_SUNAT = Value
        End Set
    End Property

    Public Property Categoria() As String
        Get
            Return _Categoria
        End Get
        Set(ByVal Value As String)
            _Categoria = Value
        End Set
    End Property
    ''' <summary>
    ''' An empty string means a new line. Otherwise it holds the line code used to load and update
    ''' the record and to name its image file.
    ''' </summary>
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As String)
            _Id_Registro = Value
        End Set
    End Property
    ''' <summary>
    ''' After a successful save, this form's Padre receives "category.line" in its Id_Registro
    ''' property.
    ''' </summary>
    Public Property Padre() As Man_Familia
        Get
            Return _Padre
        End Get
        Set(ByVal Value As Man_Familia)
            _Padre = Value
        End Set
    End Property
#End Region

#Region "Eventos"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    ''' <summary>
    ''' Opens the picture picker. The image only reaches disk when Grabar calls GrabarImagen.
    ''' </summary>
    Private Sub peFoto_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles peFoto.MouseDoubleClick
        peFoto.LoadImage()
    End Sub
    Private Sub Man_Familia_Linea_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
#End Region

#Region "Funciones"
    Public Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Compute returns DBNull when no row matches the category, so the result is 0 and Inicio
    ''' proposes 1. With existing sequences 1, 2 and 5 it returns 5 and Inicio proposes 6. The
    ''' category code is placed inside single quotes in the filter.
    ''' </summary>
    Public Function Secuencia() As Integer
        Return IIf(IsDBNull(TBFamilia.Compute("max(secuencia_linea)", "idcategoria='" + Codigo_Categoria + "'")), 0, TBFamilia.Compute("max(secuencia_linea)", "idcategoria='" + Codigo_Categoria + "'"))
    End Function
    Public Sub Inicio()
        Try
            ValidaUsuario()
            txtCategoria.EditValue = _Categoria
            txtSegmento_SUNAT.EditValue = _Segmento_SUNAT
            cbFamilia_SUNAT.Properties.DataSource = Familia_Familia_SUNAT_BL.Lista_CB(_IdSegmento_SUNAT)
            ' An empty record id selects the new-record path; any other value loads that record by
            ' category and line code.
            If _Id_Registro = "" Then
                lbFPV.Caption = "Linea"
                Me.Text = "Linea"
                txtSecuenciaLinea.EditValue = Secuencia() + 1
            Else
                lbFPV.Caption = "Linea (# " + _Id_Registro + ")"
                Me.Text = "Linea (# " + _Id_Registro + ")"
                ' Besides filling the controls, this keeps the audit id and the original sequence
                ' in fields that Grabar needs later.
                BE = FamiliaLinea_BL.Obtener(Codigo_Categoria, _Id_Registro, False)
                txtDesc.EditValue = BE.Linea
                txtAbrev.EditValue = BE.Abreviado
                chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
                secuencia_actual = BE.Secuencia_linea
                cbFamilia_SUNAT.EditValue = BE.IdFamilia_SUNAT
                ' The buyer combo is only assigned when the record has a buyer, so otherwise it
                ' keeps no selection.
                If BE.Usuario_comprador <> "" Then
                    cboComprador.Codigo = BE.Usuario_comprador
                End If
                txtSecuenciaLinea.EditValue = BE.Secuencia_linea
                ' An empty or "\" setting counts as no image folder, so no picture is loaded. The
                ' path is concatenated directly with the code and ".JPG", so the setting needs its
                ' trailing separator.
                If ConfigurationManager.AppSettings("ruta_lineas_pos") = "" Or ConfigurationManager.AppSettings("ruta_lineas_pos") = "\" Then
                Else
                    Dim Existe_Archivo As Boolean = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_lineas_pos") & _Id_Registro & ".JPG")
                    If Existe_Archivo Then
                        Dim fs As New FileStream(ConfigurationManager.AppSettings("ruta_lineas_pos") & _Id_Registro & ".JPG", FileMode.Open, FileAccess.Read)
                        Try
                            ' The image is copied into a new Bitmap so the displayed picture no
                            ' longer depends on the stream, which the Finally block closes.
                            Using img As Image = Image.FromStream(fs, True, True)
                                peFoto.Image = New Bitmap(img)
                            End Using
                        Finally
                            If Not IsDBNull(fs) Then
                                fs.Close()
                            End If
                        End Try
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try
            ' Saving stops if the validation provider's rules fail. It also stops if the sequence
            ' is zero or non-numeric, because Val then yields 0, and focus returns to the sequence
            ' box.
            If Not DxValidationProvider1.Validate() Then Exit Sub
            If Val(txtSecuenciaLinea.EditValue) = 0 Then
                txtSecuenciaLinea.Focus()
                Exit Sub
            End If
            ' For a new record Idlinea stays empty; the business layer's Nuevo returns the
            ' assigned code.
            BE.Idcategoria = _Codigo_Categoria
            BE.Idlinea = _Id_Registro
            BE.Linea = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Secuencia_linea = txtSecuenciaLinea.EditValue
            BE.IdFamilia_SUNAT = cbFamilia_SUNAT.EditValue
            If cboComprador.Codigo <> "" Then
                BE.Usuario_comprador = cboComprador.Codigo
            Else
                BE.Usuario_comprador = ""
            End If
            ' Three cases are handled. With no previous edit value and a record id whose Val is 0,
            ' the sequence is checked for duplicates. With no previous edit value and a positive
            ' record id, nothing is checked. With a previous value, a check runs only if the
            ' sequence differs from the loaded one: loaded 3 and changed to 4 checks 4, while
            ' leaving it at 3 skips the check.
            If txtSecuenciaLinea.OldEditValue = Nothing And Val(_Id_Registro) = 0 Then
                If FamiliaLinea_BL.buscaSecuencia(Codigo_Categoria, txtSecuenciaLinea.EditValue) Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaLinea.Focus()
                    Exit Sub
                End If
            ElseIf txtSecuenciaLinea.OldEditValue = Nothing And Val(_Id_Registro) > 0 Then

            ElseIf txtSecuenciaLinea.OldEditValue <> Nothing And txtSecuenciaLinea.EditValue <> secuencia_actual Then
                If FamiliaLinea_BL.buscaSecuencia(Codigo_Categoria, txtSecuenciaLinea.EditValue) Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaLinea.Focus()
                    Exit Sub
                End If
            End If
            ' Nuevo returns the new line code, or an empty string when nothing was saved.
            If Id_Registro = "" Then
                Dim _RV As String = FamiliaLinea_BL.Nuevo(BE, False)
                If _RV <> "" Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Linea: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    If ConfigurationManager.AppSettings("ruta_lineas_pos") = "" Or ConfigurationManager.AppSettings("ruta_lineas_pos") = "\" Then
                        If Not IsNothing(peFoto.Image) Then
                            AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Linea en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                        End If
                    Else
                        ' The picture file takes the newly assigned code as its name.
                        GrabarImagen(_RV)
                    End If
                    ' For example, category "01" and new line "005" give "01.005". Tag "1" tells
                    ' the caller a save happened. Padre must have been set before this point.
                    Padre.Id_Registro = _Codigo_Categoria & "." & _RV
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                ' Actualiza reports success as a Boolean; on False the form stays open with its
                ' values.
                If FamiliaLinea_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Linea: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    If ConfigurationManager.AppSettings("ruta_lineas_pos") = "" Or ConfigurationManager.AppSettings("ruta_lineas_pos") = "\" Then
                        If Not IsNothing(peFoto.Image) Then
                            AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Linea en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                        End If
                    Else
                        GrabarImagen(_Id_Registro)
                    End If
                    Padre.Id_Registro = _Codigo_Categoria & "." & _Id_Registro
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
    ''' <summary>
    ''' Any existing file for this code is sent to the recycle bin first, and the current picture is
    ''' then written if there is one. Clearing the picture therefore removes the old file without
    ''' writing a replacement.
    ''' </summary>
    Public Sub GrabarImagen(ByVal Valor As String)
        Dim Existe As Boolean = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_lineas_pos") & Valor & ".JPG")
        If Existe Then
            My.Computer.FileSystem.DeleteFile(ConfigurationManager.AppSettings("ruta_lineas_pos") & Valor & ".JPG", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin)
        End If
        If Not IsNothing(peFoto.Image) Then
            peFoto.Image.Save(ConfigurationManager.AppSettings("ruta_lineas_pos") & Valor & ".JPG", Imaging.ImageFormat.Png)
        End If
    End Sub
#End Region


End Class
