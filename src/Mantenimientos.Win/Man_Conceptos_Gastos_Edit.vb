' Edit form for one expense concept, handling both creating a new one and changing an existing
' one. On load, Inicio sets the captions and, when Id_Registro is nonzero, fills the fields from
' the business layer. Grabar validates the input and rejects names already present in the
' TBConceptos_Gastos table the caller supplies. It then inserts or updates through
' Conceptos_Gastos_BL, closing the form only on success. The caller must set Id_Registro, and
' optionally the table, before the form loads.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities


Public Class Man_Conceptos_Gastos_Edit
    ''' <summary>
    ''' Shared by Inicio and Grabar: when editing, it holds the entity loaded by Obtener, so Grabar
    ''' saves that same object with only its ID and name overwritten.
    ''' </summary>
    Dim BE As New Conceptos_Gastos_BE
    Dim IdAuditoria As Integer
    Private _TBConceptos_Gastos As DataTable
    ''' <summary>
    ''' Zero means a new record; any other value is the ID of the concept being edited.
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
    Public Property TBConceptos_Gastos() As DataTable
        Get
            Return _TBConceptos_Gastos
        End Get
        Set(ByVal value As DataTable)
            _TBConceptos_Gastos = value
        End Set
    End Property
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()

    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub Man_Concepto_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
            ' A caption for ID 5 reads "Concepto (# 5)"; a new record gets just "Concepto".
            If Id_Registro = 0 Then
                lbConcepto.Caption = "Concepto"
                Me.Text = "Concepto"
            Else

                lbConcepto.Caption = "Concepto (# " & Id_Registro & ")"
                Me.Text = "Concepto (# " & Id_Registro & ")"
                BE = Conceptos_Gastos_BL.Obtener(Id_Registro)
                txtConcepto.EditValue = BE.Concepto
                txtCodigo.EditValue = BE.IdConcepto
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
   
    Sub Grabar()
        Try

            If Not DxValidationProvider1.Validate Then Exit Sub

            ' For a new record this sets the ID to zero before calling Nuevo.
            BE.IdConcepto = Id_Registro

            BE.Concepto = txtConcepto.EditValue

            If Id_Registro = 0 Then
                ' When the caller has not supplied the table, no duplicate check is made and
                ' saving goes straight on.
                If Not IsNothing(TBConceptos_Gastos) Then
                    Dim foundRows() As Data.DataRow
                    ' Single quotes are doubled so the name stays inside the filter literal:
                    ' O'Neil becomes 'O''Neil'.
                    foundRows = TBConceptos_Gastos.Select("Concepto='" & Replace(CStr(txtConcepto.EditValue), "'", "''") & "'")
                    Dim row As DataRow
                    ' Any matching row shows the alert and stops the save at the first match.
                    For Each row In foundRows
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una Concepto duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub 'para el condigo
                    Next
                End If
            Else
                If Not IsNothing(TBConceptos_Gastos) Then
                    Dim foundRows() As Data.DataRow
                    ' Excludes the record being edited by its own code, so saving an unchanged
                    ' name is not reported as a duplicate.
                    foundRows = TBConceptos_Gastos.Select("Concepto='" & Replace(CStr(txtConcepto.EditValue), "'", "''") & "' and idConcepto <> " & txtCodigo.EditValue)
                    Dim row As DataRow
                    For Each row In foundRows
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un Concepto duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub  'para el condigo
                    Next
                End If
            End If

            ' Nuevo and Actualiza report success as a Boolean. On failure the form stays open with
            ' the entered values, so the user can try again.
            If Id_Registro = 0 Then
                If Conceptos_Gastos_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Concepto: " & txtConcepto.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Conceptos_Gastos_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Concepto: " & txtConcepto.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If

            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
