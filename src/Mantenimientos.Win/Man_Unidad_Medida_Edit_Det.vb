''' <summary>
''' Edits one presentation entry of a unit of measure in a form. Setting Id_Registro retitles the
''' form, and Grabar validates the editors, copies their values into BE, sets Tag to "1" and closes.
''' Both exit controls route to Salir, which sets Tag to "0" and closes, leaving BE unfilled.
''' </summary>
Public Class Man_Unidad_Medida_Edit_Det

    Private _Id_Registro As Integer
    Private _BE As TelviZo.BusinessEntities.Unidad_Medida_BE.DetalleBE

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
            ' Setting the id retitles the form at once; an id of 12 gives "Presentacion (# 12)".
            Call CargarDatos()
        End Set
    End Property

    Public Property BE() As TelviZo.BusinessEntities.Unidad_Medida_BE.DetalleBE
        Get
            Return _BE
        End Get
        Set(ByVal value As TelviZo.BusinessEntities.Unidad_Medida_BE.DetalleBE)
            _BE = value
        End Set
    End Property

    Public Sub New()
        ' Created up front so Grabar has an entity to fill even if BE is never assigned.
        Me._BE = New TelviZo.BusinessEntities.Unidad_Medida_BE.DetalleBE()
        InitializeComponent()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub


    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Me.Grabar()
    End Sub

    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

    Sub CargarDatos()
        If _Id_Registro = 0 Then
            lbFPV.Caption = "Presentacion"
            Me.Text = "Presentacion"
        Else
            lbFPV.Caption = "Presentacion (# " & _Id_Registro & ")"
            Me.Text = "Presentacion (# " & _Id_Registro & ")"
        End If
    End Sub

    Sub Grabar()
        ' On failed validation the form stays open, and BE and Tag are left unchanged.
        If DxValidationProvider1.Validate() = False Then
            Exit Sub
        End If

        ' An id of 0 is copied as is.
        Me.BE.Codigo_Presentacion = Me._Id_Registro
        Me.BE.Presentacion = Me.txtDesc.EditValue
        Me.BE.Abreviado = Me.txtAbrev.EditValue
        Me.BE.Flag_Predeterminado = Me.chPredeterminado.EditValue
        Me.BE.Factor_Alm_Dividir_Entre = Me.txtEntre.EditValue
        Me.BE.Factor_Alm_Multiplica_Por = Me.txtPor.EditValue

        Me.Tag = "1"
        Me.Close()
    End Sub
End Class
