' Adds or edits one warehouse location record on a form. On load, a nonzero Id_Registro makes
' Inicio fetch the record through Obtener and fill the description, code and abbreviation editors.
' With zero, the editors are left empty for a new entry. Grabar validates the editors and looks in
' the caller-supplied TBUbicacion_Almacen table for another row with the same description. It then
' calls Nuevo or Actualiza, depending on whether Id_Registro is zero, and closes the form on
' success. Id_Registro is read only during Load, so the caller must set it before showing the
' form. Errors are caught and shown through AlertControl1.
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessEntities.Archivo_Ubicacion_Almacen_BE
Imports TelviZo.BusinessLogic.Archivo_Ubicacion_Almacen_BL
Imports Utilitarios.ClsUtilitarios

Public Class Man_Almacen_Doc_Edit

#Region " Atributos "

#End Region

#Region " Propiedades "

    ''' <summary>
    ''' Grabar overwrites only the id, description and abbreviation on this instance, so anything
    ''' else Obtener loaded into it is passed to Actualiza unchanged.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.Archivo_Ubicacion_Almacen_BE
    Private IdAuditoria As Integer
    Dim _Id_Registro As integer

    Public Property Id_Registro As Integer
        Get
            Return _id_Registro
        End Get
        Set(ByVal value As Integer)

            _Id_Registro = value
        End Set
    End Property


    Dim _TBUbicacion_Almacen As DataTable
    ''' <summary>
    ''' Grabar filters this table on its ubicacion_almacen and idubicacion_almacen columns to find
    ''' duplicates; when it is Nothing the duplicate check is skipped entirely.
    ''' </summary>
    Public Property TBUbicacion_Almacen() As DataTable
        Get
            Return _TBUbicacion_Almacen
        End Get
        Set(ByVal value As DataTable)
            _TBUbicacion_Almacen = value
        End Set
    End Property

#End Region


#Region " Botonera "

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

#Region " Metodos "


    Private Sub Man_Zona_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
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

    Sub Inicio()
        Try
            ValidaUsuario()
            ' Zero marks a new record: the captions carry no number and nothing is loaded.
            If _Id_Registro = 0 Then
                lbAlmacen.Caption = "Almacén"
                Me.Text = "Almacén"
            Else
                lbAlmacen.Caption = "Almacén (# " & _Id_Registro & ")"
                Me.Text = "Almacén (# " & _Id_Registro & ")"
                BE = TelviZo.BusinessLogic.Archivo_Ubicacion_Almacen_BL.Obtener(_Id_Registro)
                txtDescripcion.EditValue = BE.Ubicacion_Almacen
                txtCodigo.EditValue = BE.IdUbicacion_Almacen
                txtAbreviado.EditValue = BE.Abreviado
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            ' When any validation rule fails, Grabar stops here without touching BE or calling the
            ' business layer.
            If DxValidationProvider1.Validate = False Then
                Exit Sub
            End If

            BE.IdUbicacion_Almacen = _Id_Registro
            BE.Ubicacion_Almacen = txtDescripcion.EditValue
            BE.Abreviado = txtAbreviado.EditValue
            Dim flagGrabar As Boolean

            If Id_Registro = 0 Then
                If Not IsNothing(TBUbicacion_Almacen) Then
                    ' Single quotes are doubled so the filter expression stays well formed, e.g.
                    ' Depósito 'A' becomes 'Depósito ''A'''. The first matching row rejects the
                    ' save and leaves the form open.
                    Dim dv() As DataRow = TBUbicacion_Almacen.Select("ubicacion_almacen='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "'")
                    For Each dr As DataRow In dv
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un almacén duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(TBUbicacion_Almacen) Then
                    ' When editing, the record's own row is excluded by its code, so saving an
                    ' unchanged description passes; editing id 5 named X fails only if another id
                    ' is also named X.
                    Dim dv() As DataRow = TBUbicacion_Almacen.Select("ubicacion_almacen='" & Replace(CStr(txtDescripcion.EditValue), "'", "''") & "' and idubicacion_almacen <> " & txtCodigo.EditValue)
                    For Each dr As DataRow In dv
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un almacén duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            ' Salir runs only after a successful save, so after a failure the form stays open with
            ' the user's input for another attempt.
            If Id_Registro = 0 Then
                flagGrabar = TelviZo.BusinessLogic.Archivo_Ubicacion_Almacen_BL.Nuevo(BE)
                If flagGrabar Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo almacén: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If

            Else
                flagGrabar = TelviZo.BusinessLogic.Archivo_Ubicacion_Almacen_BL.Actualiza(BE)
                If flagGrabar Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el almacén: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
