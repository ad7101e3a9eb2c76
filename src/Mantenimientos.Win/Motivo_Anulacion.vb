''' <summary>
''' Shows a dialog where the user picks a coded reason for a credit or debit note and returns the
''' choice through public properties. The caller sets TipoDocumento, Titulo and optionally
''' MotivoAnulacion before showing the form. On Load, CargarDatos fills the lookup through
''' LLenarMotivos and then preselects the preset reason. Grabar insists on a selection, copies the
''' reason's text into MotivoAnulacion and its key into CodigoTipoNota, and sets Tag to "1" before
''' closing. Salir sets Tag to "0", so the caller reads Tag after the form closes to tell a saved
''' choice from a cancel.
''' </summary>
Public Class Motivo_Anulacion

    ''' <summary>
    ''' Output only: Grabar fills it with the lookup's key value for the chosen row, such as "04"
    ''' for "Descuento global" when TipoDocumento is "NC".
    ''' </summary>
    Public Property CodigoTipoNota As String
    Property TipoDocumento As String
    Property Titulo As String
    ''' <summary>
    ''' Serves as both input and output. Before the form loads it holds the text to preselect, and
    ''' Grabar overwrites it with the display text of the row that was chosen.
    ''' </summary>
    Property MotivoAnulacion As String
    Private _PWD As Boolean
    ''' <summary>
    ''' Setting True masks the editor's text with '*'. Setting False clears the mask character, so
    ''' the text shows as typed.
    ''' </summary>
    Property PWD As Boolean
        Get
            Return _PWD
        End Get
        Set(value As Boolean)
            _PWD = value
            If value = True Then
                cbMotivoAnulacion.Properties.PasswordChar = "*"
            Else
                cbMotivoAnulacion.Properties.PasswordChar = ""
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Handles clause ties this to the form's own Load event. CargarDatos therefore runs once,
    ''' after the caller has set the properties.
    ''' </summary>
    Private Sub Tran_VentaRapida_GuardarDetalle_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.CargarDatos()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Me.Grabar()
    End Sub
    Public Sub CargarDatos()
        Me.LLenarMotivos()
        Me.lbReferencia.Caption = _Titulo
        Me.Text = _Titulo
        ' The preset is applied only when this setting does not convert to True. Both paths still
        ' end by showing and focusing the editor below.
        If Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then

        Else
            ' For strings, "<> Nothing" compares against the empty string. Both Nothing and ""
            ' skip the preset.
            If Me.MotivoAnulacion <> Nothing Then
                ' The preset is the reason's text, as Grabar stores it, so the code shown with that
                ' text is selected.
                Me.cbMotivoAnulacion.EditValue = Me.cbMotivoAnulacion.Properties.GetKeyValueByDisplayText(Me.MotivoAnulacion)
            End If
            Me.cbMotivoAnulacion.Visible = True
            Me.cbMotivoAnulacion.Focus()
        End If

        Me.cbMotivoAnulacion.Visible = True
        Me.cbMotivoAnulacion.Focus()
    End Sub
    Public Sub Grabar()
        ' With no reason chosen, the method shows an alert, puts focus back on the editor and
        ' exits. The form stays open and Tag is left as it was.
        If Me.cbMotivoAnulacion.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Error", "Ingrese el motivo", "error", My.Resources.problema)
            Me.cbMotivoAnulacion.Focus()
            Exit Sub
        Else

            MotivoAnulacion = cbMotivoAnulacion.Text
            CodigoTipoNota = cbMotivoAnulacion.EditValue
            ' The value "1" marks a saved choice for the caller. Salir uses "0" for a cancel.
            Tag = "1"
            Me.Close()
        End If

    End Sub
    Public Sub Salir()
        Tag = "0"
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds a new in-memory table with the columns codigo_motivo and motivo. "NC" gets ten rows
    ''' coded 01 to 10, and "ND" gets three rows coded 01 to 03. The same code means different
    ''' reasons under each type, so CodigoTipoNota can only be read together with TipoDocumento. Any
    ''' other TipoDocumento, Nothing included, leaves the list empty.
    ''' </summary>
    Sub LLenarMotivos()

        Dim dtTempMotivoAnulacion As New DataTable()
        dtTempMotivoAnulacion.TableName = "MotivoAnulacion"
        dtTempMotivoAnulacion.Columns.Add("codigo_motivo")
        dtTempMotivoAnulacion.Columns.Add("motivo")
        If TipoDocumento = "NC" Then
            Dim dtrowMotivoAnulacion01 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion01("codigo_motivo") = "01"
            dtrowMotivoAnulacion01("motivo") = "Anulacion de la operacion"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion01)
            Dim dtrowMotivoAnulacion02 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion02("codigo_motivo") = "02"
            dtrowMotivoAnulacion02("motivo") = "Anulacion por error en el RUC"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion02)
            Dim dtrowMotivoAnulacion03 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion03("codigo_motivo") = "03"
            dtrowMotivoAnulacion03("motivo") = "Correccion por error en la descripcion"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion03)
            Dim dtrowMotivoAnulacion04 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion04("codigo_motivo") = "04"
            dtrowMotivoAnulacion04("motivo") = "Descuento global"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion04)
            Dim dtrowMotivoAnulacion05 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion05("codigo_motivo") = "05"
            dtrowMotivoAnulacion05("motivo") = "Descuento por item"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion05)
            Dim dtrowMotivoAnulacion06 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion06("codigo_motivo") = "06"
            dtrowMotivoAnulacion06("motivo") = "Devolucion total"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion06)
            Dim dtrowMotivoAnulacion07 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion07("codigo_motivo") = "07"
            dtrowMotivoAnulacion07("motivo") = "Devolucion por item"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion07)
            Dim dtrowMotivoAnulacion08 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion08("codigo_motivo") = "08"
            dtrowMotivoAnulacion08("motivo") = "Bonificacion"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion08)
            Dim dtrowMotivoAnulacion09 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion09("codigo_motivo") = "09"
            dtrowMotivoAnulacion09("motivo") = "Disminucion en el valor"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion09)
            Dim dtrowMotivoAnulacion10 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion10("codigo_motivo") = "10"
            dtrowMotivoAnulacion10("motivo") = "Otros Conceptos"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion10)
        End If
        If TipoDocumento = "ND" Then

            Dim dtrowMotivoAnulacion11 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion11("codigo_motivo") = "01"
            dtrowMotivoAnulacion11("motivo") = "Intereses por Mora"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion11)
            Dim dtrowMotivoAnulacion12 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion12("codigo_motivo") = "02"
            dtrowMotivoAnulacion12("motivo") = "Aumento en el valor"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion12)
            Dim dtrowMotivoAnulacion13 = dtTempMotivoAnulacion.NewRow()
            dtrowMotivoAnulacion13("codigo_motivo") = "03"
            dtrowMotivoAnulacion13("motivo") = "Penalidades / Otros Conceptos"
            dtTempMotivoAnulacion.Rows.Add(dtrowMotivoAnulacion13)
        End If
        ' Each call replaces the whole list. CargarDatos runs this before the preset lookup
        ' because GetKeyValueByDisplayText searches this data.
        Me.cbMotivoAnulacion.Properties.DataSource = dtTempMotivoAnulacion


    End Sub

    Private Sub cbMotivoAnulacion_EditValueChanged(sender As Object, e As EventArgs) Handles cbMotivoAnulacion.EditValueChanged

    End Sub

End Class
