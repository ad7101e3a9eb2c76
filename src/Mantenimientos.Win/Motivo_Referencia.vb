' A modal dialog that asks the user for a single reference text, shown under a caller-supplied
' title. The app setting flag_touch_panel picks which of two editors is shown, and the same
' setting is read again on save to decide where the text comes from. The caller sets Titulo,
' Referencia and PWD before showing the form, because loading reads them. After the form closes,
' the caller checks Tag: "1" means the text was confirmed and is in Referencia, and "0" means the
' user left.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Configuration
Imports Configuration = System.Configuration
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports System.Drawing.Printing
Imports System


Public Class Motivo_Referencia
    ''' <summary>
    ''' Read only by CargarDatos at load time, where it becomes both the field caption and the
    ''' window title.
    ''' </summary>
    Public Property Titulo As String
        Set(ByVal value As String)
            _Titulo = value
        End Set

        Get
            Return _Titulo
        End Get
    End Property
    Dim _Titulo As String

    Public Property Referencia As String
        Set(ByVal value As String)
            _Referencia = value
        End Set

        Get
            Return _Referencia
        End Get
    End Property
    Dim _Referencia As String

    ''' <summary>
    ''' The setter applies masking right away to both editors, so it needs the form's controls to
    ''' exist; ChrW(0) turns masking off.
    ''' </summary>
    Public Property PWD As Boolean
        Set(ByVal value As Boolean)
            _PWD = value
            If value = True Then
                txtReferencia.Properties.PasswordChar = "*"c
                Me.txtReferencia_TouchPanel.Password = True
            Else
                txtReferencia.Properties.PasswordChar = ChrW(0)
                Me.txtReferencia_TouchPanel.Password = False
            End If

        End Set

        Get
            Return _PWD
        End Get
    End Property
    Dim _PWD As Boolean

    Private Sub Tran_VentaRapida_GuardarDetalle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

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
    ''' Runs on Load. Only the editor chosen by flag_touch_panel is made visible and focused.
    ''' </summary>
    Sub CargarDatos()
        lbReferencia.Caption = _Titulo
        Me.Text = _Titulo


        If Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then
            'letras
            Me.txtReferencia_TouchPanel.Visible = True
            Me.txtReferencia.Visible = False
            Me.txtReferencia_TouchPanel.Focus()
        Else
            ' A caller-supplied Referencia pre-fills only the standard text box, never the
            ' touch-panel editor; an empty value leaves the box as it is.
            If Referencia <> "" Then
                Me.txtReferencia.EditValue = Referencia
            End If
            Me.txtReferencia.Visible = True
            Me.txtReferencia_TouchPanel.Visible = False
            Me.txtReferencia.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Rejects empty input with an alert and keeps the form open; otherwise it stores the text and
    ''' closes with Tag "1".
    ''' </summary>
    Sub Grabar()

        If Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then
            If Me.txtReferencia_TouchPanel.EditValue = "" Then
                AlertControl1.Show(Me, "Error", "Ingrese la referencia", "error", My.Resources.problema)
                Me.txtReferencia_TouchPanel.Focus()
                Exit Sub
            End If
        Else
            If Me.txtReferencia.EditValue = "" Then
                AlertControl1.Show(Me, "Error", "Ingrese la referencia", "error", My.Resources.problema)
                Me.txtReferencia.Focus()
                Exit Sub
            Else
                System.Configuration.ConfigurationManager.AppSettings.Set("motivo_anulacion_pos", Me.txtReferencia.EditValue)
            End If
        End If

        If Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then
            Me._Referencia = Me.txtReferencia_TouchPanel.EditValue
        Else
            Me._Referencia = Me.txtReferencia.EditValue
            System.Configuration.ConfigurationManager.AppSettings.Set("motivo_anulacion_pos", Me.txtReferencia.EditValue)
        End If

        ' Tag carries the result to the caller: "1" here, "0" in Salir.
        Me.Tag = "1"
        Me.Close()
    End Sub
    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
