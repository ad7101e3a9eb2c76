' Shows a survey question and collects one answer. Load fetches question rows into TB, sets up the
' input control that matches each row's question type, and stores the survey and question ids.
' Send reads the answer from the control for that type, writes it to shared fields on General with
' the ids and IdPersona, and closes the form. If no rows come back, the form closes during Load.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic


Public Class Encuesta
    Dim IdEncuesta As Int32
    Dim IdPregunta As Int32
    Public Property IdPersona As Integer
    Dim Respuesta As String
    ''' <summary>
    ''' Load and send both loop over every row, so with several rows the last row decides the ids,
    ''' the control shown and which control is read.
    ''' </summary>
    Dim TB As New DataTable

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        For Each DR As DataRow In TB.Rows
            ' Type 1 stores the scale number as the item value, so EditValue gives that number.
            ' Type 2 reads the selected item's Description, so the answer is the valor1 or valor2
            ' text, or Nothing when no item is selected.
            If DR.Item("idtipopregunta") = 1 Then
                Respuesta = RadioGroup1.EditValue
            ElseIf DR.Item("idtipopregunta") = 2 Then
                Respuesta = If(RadioGroup1.SelectedIndex >= 0, RadioGroup1.Properties.Items(RadioGroup1.SelectedIndex).Description, Nothing)
            ElseIf DR.Item("idtipopregunta") = 3 Then
                Respuesta = ComboBox1.Text
            ElseIf DR.Item("idtipopregunta") = 4 Then
                Respuesta = txtRespuesta.Text
            End If
        Next

        ' General is how the result leaves this form. These fields are written even when no answer
        ' was chosen.
        General.Enc_IdEncuesta = IdEncuesta
        General.Enc_IdPregunta = IdPregunta
        General.Enc_IdPe = IdPersona
        General.Enc_Respuesta = Respuesta

        Me.Close()
    End Sub

    Private Sub Encuesta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CargarDatos()
            For Each DR As DataRow In TB.Rows
                IdEncuesta = DR.Item("idencuesta")
                IdPregunta = DR.Item("idpregunta")

                lblPregunta.Text = DR.Item("pregunta")
                If DR.Item("idtipopregunta") = 1 Then
                    lblMensaje1.Text = DR.Item("valor1")
                    lblMensaje2.Text = DR.Item("valor2")

                    lblPregunta.Text = DR.Item("pregunta")

                    ' With rango = 5, items 1 through 5 are added, each using the number as both
                    ' value and caption.
                    For Rango = 1 To DR.Item("rango")
                        RadioGroup1.Properties.Items.Add(New RadioGroupItem(Rango, Rango))
                    Next
                    lblMensaje1.Visible = True
                    lblMensaje2.Visible = True
                    btnSiguiente.Visible = False
                    RadioGroup1.Visible = True
                    txtRespuesta.Visible = False
                    ComboBox1.Visible = False
                ElseIf DR.Item("idtipopregunta") = 2 Then
                    ' The values are 1 and 2, and the captions are the stored option texts, which
                    ' send returns instead of the numbers.
                    RadioGroup1.Properties.Items.Add(New RadioGroupItem(1, DR.Item("valor1")))
                    RadioGroup1.Properties.Items.Add(New RadioGroupItem(2, DR.Item("valor2")))
                    lblMensaje1.Visible = False
                    lblMensaje2.Visible = False
                    btnSiguiente.Visible = False
                    RadioGroup1.Visible = True
                    txtRespuesta.Visible = False
                    ComboBox1.Visible = False
                ElseIf DR.Item("idtipopregunta") = 3 Then
                    lblMensaje1.Visible = False
                    lblMensaje2.Visible = False
                    btnSiguiente.Visible = False
                    RadioGroup1.Visible = False
                    txtRespuesta.Visible = False
                    ComboBox1.Visible = True

                    Dim Contador = 0, indicador = 0
                    Dim DtListado = New DataTable
                    DtListado.Columns.Add("Codigo", Type.GetType("System.Int32"))
                    DtListado.Columns.Add("Descripcion", Type.GetType("System.String"))
                    Dim fila As DataRow

                    ' The scan starts at index 1, and each "/" closes an item whose Codigo is its
                    ' start offset. "Si/No/" gives "Si" (0) and "No" (3), so every option must be
                    ' followed by a slash to be listed.
                    For j = 1 To DR.Item("Listado").ToString().Length - 1
                        If (DR.Item("Listado").ToString().Substring(j, 1) = "/") Then
                            fila = DtListado.NewRow()
                            fila.Item("Codigo") = indicador
                            fila.Item("Descripcion") = DR.Item("Listado").ToString().Substring(indicador, j - indicador)
                            DtListado.Rows.Add(fila)
                            indicador = j + 1
                            Contador = Contador + 1
                        End If
                        ' Binding happens only when j reaches the last index. A Listado shorter
                        ' than two characters skips the loop and leaves the combo unbound.
                        If (DR.Item("Listado").ToString().Length - 1 = j) Then
                            ComboBox1.ValueMember = "Codigo"
                            ComboBox1.DisplayMember = "Descripcion"
                            ComboBox1.DataSource = DtListado
                        End If
                    Next
                ElseIf DR.Item("idtipopregunta") = 4 Then
                    lblMensaje1.Visible = False
                    lblMensaje2.Visible = False
                    btnSiguiente.Visible = False
                    RadioGroup1.Visible = False
                    txtRespuesta.Visible = True
                    ComboBox1.Visible = False
                End If
            Next
        Catch ex As Exception
            ' Any failure is rethrown as a plain Exception that keeps only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Public Sub CargarDatos()
        ' The company and branch ids come from the idempresa and idsucursal app settings.
        TB = Encuesta_BL.Traer_Preguntas(Configuration.ConfigurationManager.AppSettings("idempresa"), Configuration.ConfigurationManager.AppSettings("idsucursal"))
        ' Because this runs inside Load, an empty result closes the form before any control is set
        ' up, and General is left unwritten.
        If TB.Rows.Count = 0 Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente.Click

    End Sub
End Class
