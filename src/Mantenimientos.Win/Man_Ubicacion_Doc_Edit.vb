' Edits one location record in a dialog. The caller sets Id_Registro (zero for a new record) and
' optionally TBUbicacion before showing the form. On load, Inicio fills the fields from
' Archivo_Ubicacion_BL.Obtener when editing. Grabar validates the input, rejects a description
' already present in TBUbicacion, then calls Nuevo or Actualiza and closes the form on success.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Ubicacion_Doc_Edit
    ''' <summary>
    ''' Inicio and Grabar share this entity. When editing, it is replaced by the loaded record, so
    ''' properties the form doesn't set keep their loaded values when Actualiza runs.
    ''' </summary>
    Dim BE As New Archivo_Ubicacion_BE
    Dim IdAuditoria As Integer

    ''' <summary>
    ''' Existing locations, used only for the duplicate-description check in Grabar; if this stays
    ''' Nothing, the check is skipped.
    ''' </summary>
    Private _TBUbicacion As DataTable
    ''' <summary>
    ''' Zero selects new-record mode in both Inicio and Grabar; any other value is the id to load
    ''' and update.
    ''' </summary>
    Private _Id_Registro As Integer

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    Public Property TBUbicacion() As DataTable
        Get
            Return _TBUbicacion
        End Get
        Set(ByVal value As DataTable)
            _TBUbicacion = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

    
    Private Sub Man_Zona_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call Inicio()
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
            ' A new record gets plain titles and empty fields; an existing one shows its id, so 7
            ' gives "Ubicación (# 7)".
            If _Id_Registro = 0 Then
                lbUbicacion.Caption = "Ubicación"
                Me.Text = "Ubicación"
            Else
                lbUbicacion.Caption = "Ubicación (# " & _Id_Registro & ")"
                Me.Text = "Ubicación (# " & _Id_Registro & ")"
                BE = Archivo_Ubicacion_BL.Obtener(_Id_Registro)
                txtDescripcion.EditValue = BE.Ubicacion
                txtCodigo.EditValue = BE.IdUbicacion
                txtAbreviado.Text = BE.Abreviado
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            If Not DxValidationProvider1.Validate() Then Exit Sub
            ' For a new record this sends id 0.
            BE.IdUbicacion = _Id_Registro
            BE.Ubicacion = txtDescripcion.EditValue
            BE.Abreviado = txtAbreviado.EditValue

            Dim rowsC() As DataRow
            Dim rowC As DataRow

            Dim rowsC1() As DataRow
            Dim rowC1 As DataRow

            If Id_Registro = 0 Then
                If Not IsNothing(TBUbicacion) Then

                    ' Single quotes are doubled so the description forms a valid filter literal:
                    ' O'Brien becomes ubicacion='O''Brien'. Any match blocks the save, because the
                    ' loop exits on its first pass after showing the alert.
                    rowsC = TBUbicacion.Select("ubicacion='" & Replace(txtDescripcion.EditValue & "", "'", "''") & "'")

                    Dim i As Integer = 0
                    Do While i < rowsC.Length
                        rowC = rowsC(i)
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Ubicación duplicada, verifique.", "", My.Resources.problema)

                        Exit Sub
                    Loop
                End If

            Else

                If Not IsNothing(TBUbicacion) Then

                    ' Rows whose idubicacion equals txtCodigo, the id loaded in Inicio, are
                    ' excluded so the record being edited is not its own duplicate.
                    rowsC1 = TBUbicacion.Select("ubicacion='" & Replace(txtDescripcion.EditValue & "", "'", "''") & "' and idubicacion <> " & txtCodigo.EditValue)

                    Dim i1 As Integer = 0
                    Do While i1 < rowsC1.Length
                        rowC1 = rowsC1(i1)
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Ubicación duplicada, verifique.", "", My.Resources.problema)

                        Exit Sub
                    Loop
                End If


            End If

            ' Success closes the form; a False result keeps it open with the entered values so the
            ' user can retry.
            If Id_Registro = 0 Then
                If Archivo_Ubicacion_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Ubicación: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Call Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Archivo_Ubicacion_BL.Actualiza(BE) Then

                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Ubicación: " & txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Call Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any exception, whether from the filter or the business layer, is reported and the
            ' form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
