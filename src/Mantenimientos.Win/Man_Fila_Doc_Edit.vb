' Edit form for one row-location ("Fila") record. When the caller sets a nonzero Id_Registro
' before the form loads, Inicio fetches that record into BE and shows it; zero opens an empty form
' for a new record. Grabar validates the fields and rejects a description already present in the
' caller-supplied TBUbicacion_Fila table. It then inserts or updates through the business layer
' and closes the form only on success.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic


Public Class Man_Fila_Doc_Edit


    ''' <summary>
    ''' Shared by Inicio, which fills it when editing, and Grabar, which overwrites its id,
    ''' description and abbreviation before saving.
    ''' </summary>
    Dim BE As New Archivo_Ubicacion_Fila_BE
    Dim IdAuditoria As Integer

    ''' <summary>
    ''' Rows already in use, supplied by the caller and read only by the duplicate check in Grabar;
    ''' when it is Nothing that check is skipped.
    ''' </summary>
    Private _TBUbicacion_Fila As DataTable
    ''' <summary>
    ''' Zero means a new record, and any other value is the id to load and later update. It must be
    ''' set before Load fires, because Inicio reads it there.
    ''' </summary>
    Private _Id_Registro As Integer
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal Value As Integer)
            _Id_Registro = Value
        End Set
    End Property
    Public Property TBUbicacion_Fila() As DataTable
        Get
            Return _TBUbicacion_Fila
        End Get
        Set(ByVal Value As DataTable)
            _TBUbicacion_Fila = Value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Fila_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()

    End Sub


    Public Sub ValidaUsuario()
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

            Call ValidaUsuario()
            ' Id_Registro 0 gives the caption "Fila" and empty fields; 15 gives "Fila (# 15)" and
            ' loads record 15.
            If _Id_Registro = 0 Then
                Me.lbFila.Caption = "Fila"
                Me.Text = "Fila"

            Else
                Me.lbFila.Caption = "Fila" & " (# " & _Id_Registro & ")"
                Me.Text = "Fila" & " (# " & _Id_Registro & ")"
                BE = Archivo_Ubicacion_Fila_BL.Obtener(_Id_Registro)
                Me.txtDescripcion.EditValue = BE.Ubicacion_Fila
                Me.txtCodigo.EditValue = BE.IdUbicacion_Fila
                Me.txtAbreviado.EditValue = BE.Abreviado

            End If

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub


    Sub Grabar()

        Try

            ' Leaves BE untouched when any field fails validation.
            If Not Me.DxValidationProvider1.Validate Then Exit Sub

            ' For a new record this writes 0 as the id.
            BE.IdUbicacion_Fila = _Id_Registro
            BE.Ubicacion_Fila = Me.txtDescripcion.EditValue
            BE.Abreviado = Me.txtAbreviado.EditValue

            If Id_Registro = 0 Then

                If Not IsNothing(TBUbicacion_Fila) Then
                    ' Quotes are doubled so the filter stays a valid string literal: O'Neil
                    ' becomes 'O''Neil'. Any matching row blocks the save, and the loop exits on
                    ' the first one.
                    Dim selectDupli As DataRow() = TBUbicacion_Fila.Select("ubicacion_fila='" & Replace(CStr(Me.txtDescripcion.EditValue), "'", "''") & "'")
                    For Each DupliRow As DataRow In selectDupli
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Fila duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If

            Else

                If Not IsNothing(TBUbicacion_Fila) Then
                    ' Rows with the record's own code are excluded, so saving an edited record
                    ' with its unchanged description does not flag it as a duplicate of itself.
                    Dim selectDupli As DataRow() = TBUbicacion_Fila.Select("ubicacion_fila='" & Replace(CStr(Me.txtDescripcion.EditValue), "'", "''") & "' and idubicacion_fila <> " & Me.txtCodigo.EditValue)
                    For Each DupliRow As DataRow In selectDupli
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Fila duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If

            End If


            If Id_Registro = 0 Then

                ' On failure the form stays open with the entered values, so the user can retry.
                If Archivo_Ubicacion_Fila_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Fila: " & Me.txtDescripcion.EditValue, "Ok", My.Resources.ok)

                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If

            Else

                If Archivo_Ubicacion_Fila_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Fila: " & Me.txtDescripcion.EditValue, "Ok", My.Resources.ok)
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


End Class
