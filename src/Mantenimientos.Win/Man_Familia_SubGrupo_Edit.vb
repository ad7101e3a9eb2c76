' Edits a single sub-line record that belongs to a category and a line, and can attach a picture
' stored as a file named after the record id. The caller sets Codigo_Categoria, Codigo_Linea,
' Categoria, Linea, Id_Registro and Padre before the form loads. On Load, Inicio fills the
' controls, and for an existing record it reads the record through FamiliaSubLinea_BL.Obtener and
' the picture from the folder in the "ruta_sublineas_pos" app setting. Grabar validates the input,
' rejects duplicate sequences, inserts or updates, writes the picture, hands the saved key to
' Padre and closes the form. BE and IdAuditoria carry the loaded record from Inicio to Grabar.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Imaging
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Familia_SubGrupo_Edit
    ''' <summary>
    ''' For an existing record this is replaced by the object from Obtener, so any field that Grabar
    ''' does not assign keeps its loaded value when saved. A new record starts from a fresh
    ''' instance.
    ''' </summary>
    Dim BE As New Familia_SubLinea_BE
    ''' <summary>
    ''' Taken from the loaded record and written back in Grabar. For a new record it stays at the
    ''' Integer default of 0.
    ''' </summary>
    Dim IdAuditoria As Integer
    Public Property Codigo_Categoria As String
    Public Property Codigo_Linea As String

    Public Property Categoria As String
    Public Property Linea As String
    ''' <summary>
    ''' An empty value marks a new record. Any other value is the sub-line id used in the title, in
    ''' Obtener, in Actualiza and as the picture file name.
    ''' </summary>
    Public Property Id_Registro As String
    ''' <summary>
    ''' After each successful save it receives the dotted key of the saved record, so it must be
    ''' assigned before Grabar runs.
    ''' </summary>
    Public Property Padre As Man_Familia

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub peFoto_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles peFoto.MouseDoubleClick
        ' Only fills the picture editor. Nothing reaches disk until Grabar calls GrabarImagen.
        peFoto.LoadImage()
    End Sub
    Private Sub Man_Familia_SubLinea_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            Dim existeImagen As Boolean
            Dim FE As FileStream
            ValidaUsuario()
            txtCategoria.EditValue = _Categoria
            txtLinea.EditValue = _Linea
            ' In VB, a String that is Nothing compares equal to "", so an unset Id_Registro also
            ' takes the new-record branch.
            If Id_Registro = "" Then
                lbFPV.Caption = "Sub Linea"
                Me.Text = "Sub Linea"

            Else
                lbFPV.Caption = "Sub Linea (# " + _Id_Registro + ")"
                Me.Text = "Sub Linea (# " + _Id_Registro + ")"
                BE = FamiliaSubLinea_BL.Obtener(Codigo_Categoria, Codigo_Linea, _Id_Registro, False)
                txtDesc.EditValue = BE.SubLinea
                txtAbrev.EditValue = BE.Abreviado
                chEstado.EditValue = BE.Codigo_Estado
                ' The combo is set only when a buyer exists, so an empty value leaves the combo's
                ' default in place.
                If BE.Usuario_comprador <> "" Then
                    cboComprador.Codigo = BE.Usuario_comprador
                End If
                txtSecuenciaSublinea.EditValue = BE.Secuencia_sublinea
                IdAuditoria = BE.IdAuditoria

                ' A setting that is empty or just "\" turns off picture loading. The id is
                ' appended directly to the folder, so "C:\img\" with id "12" gives
                ' "C:\img\12.JPG".
                If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                Else
                    existeImagen = My.Computer.FileSystem.FileExists((System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") + _Id_Registro + ".JPG"))
                    If existeImagen = True Then
                        FE = New FileStream((System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") + _Id_Registro + ".JPG"), FileMode.Open, FileAccess.Read)
                        ' The Finally closes the file stream even when the picture cannot be
                        ' decoded.
                        Try
                            Me.peFoto.Image = Image.FromStream(FE, True, True)
                        Finally
                            If Not IsDBNull(FE) Then
                                FE.Close()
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

            Dim mensaje As String

            ' Any failed rule on DxValidationProvider1 ends the save here without a message.
            If Not DxValidationProvider1.Validate() Then
                Exit Sub
            End If

            ' Val returns 0 for an empty, zero or non-numeric sequence. In each of these cases
            ' focus moves to the field and nothing is saved.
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
            If cboComprador.Codigo <> "" Then
                BE.Usuario_comprador = cboComprador.Codigo
            End If

            ' A duplicate check runs in two cases: a new record (Val of the id is 0) whose
            ' OldEditValue is Nothing, or any record whose OldEditValue is not Nothing. For id "7"
            ' with OldEditValue Nothing, Val gives 7, so the check is skipped. A True result from
            ' buscaSecuencia is treated as a duplicate.
            If txtSecuenciaSublinea.OldEditValue = Nothing And Val(_Id_Registro) = 0 Then
                If FamiliaSubLinea_BL.buscaSecuencia(Codigo_Categoria, Codigo_Linea, txtSecuenciaSublinea.EditValue) = True Then
                    AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                    txtSecuenciaSublinea.Focus()
                    Exit Sub
                End If
            Else
                If txtSecuenciaSublinea.OldEditValue = Nothing And Val(_Id_Registro) > 0 Then
                Else
                    If txtSecuenciaSublinea.OldEditValue <> Nothing Then
                        If FamiliaSubLinea_BL.buscaSecuencia(Codigo_Categoria, Codigo_Linea, txtSecuenciaSublinea.EditValue) = True Then
                            AlertControl1.Show(Me, "Denegado", "La secuencia ingresada se encuentra duplicada.", "", My.Resources.problema)
                            txtSecuenciaSublinea.Focus()
                            Exit Sub
                        End If
                    End If
                End If
            End If

            If Id_Registro = "" Then
                ' Nuevo returns the new sub-line id as text, and an empty string means the insert
                ' failed. That id then names the picture file and forms Padre's key.
                mensaje = FamiliaSubLinea_BL.Nuevo(BE, False)
                If mensaje <> "" Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Sub Linea: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    ' Without a picture folder, a loaded picture only triggers a warning. The
                    ' record itself stays saved and the form still closes.
                    If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                        If IsNothing(peFoto.Image) = False Then
                            AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Sub Linea en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                        End If
                    Else
                        GrabarImagen(mensaje)
                    End If
                    ' The key joins category, line and sub-line with dots, for example "01.02.15".
                    Padre.Id_Registro = _Codigo_Categoria + "." + _Codigo_Linea + "." + mensaje
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                ' Actualiza reports success as a Boolean, unlike Nuevo, which returns an id.
                If FamiliaSubLinea_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Sub Linea: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    If System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") = "\" Then
                        If IsNothing(peFoto.Image) = False Then
                            AlertControl1.Show(Me, "Error", "No ha definido la ruta de imagenes de Sub Linea en Parametros Punto de Venta,no se guardara la imagen", "error", My.Resources.problema)
                        End If
                    Else
                        GrabarImagen(_Id_Registro)
                    End If
                    Padre.Id_Registro = _Codigo_Categoria + "." + _Codigo_Linea + "." + _Id_Registro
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
    ''' Replaces the picture file for the given id. Any existing file goes to the recycle bin first,
    ''' then the current picture is written to the same path. If the editor is empty, the old file
    ''' is removed and no new one is written, which clears the record's picture. Callers check the
    ''' folder setting before calling.
    ''' </summary>
    Public Sub GrabarImagen(Valor As String)
        Dim existeImagen As Boolean
        existeImagen = My.Computer.FileSystem.FileExists((System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") + Valor + ".JPG"))
        If existeImagen = True Then
            ' OnlyErrorDialogs means a failed delete can show a system error dialog. That failure
            ' is not caught here, so it propagates to Grabar's handler.
            My.Computer.FileSystem.DeleteFile((System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") + Valor + ".JPG"), Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
        If IsNothing(peFoto.Image) = False Then
            peFoto.Image.Save(System.Configuration.ConfigurationManager.AppSettings("ruta_sublineas_pos") + Valor + ".JPG", ImageFormat.Png)
        End If
    End Sub
    Private Sub peFoto_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles peFoto.EditValueChanged

    End Sub
End Class
