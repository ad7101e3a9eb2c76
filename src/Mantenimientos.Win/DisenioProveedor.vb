''' <summary>
''' Dialog that collects a code, a design name and a status, and saves them through the business
''' layer. The caller sets Idpersona before showing the form, and Load passes it to the entity. On a
''' successful save, the form sets Tag to 1, keeps the returned id in Iddisenio and closes.
''' </summary>
Public Class DisenioProveedor
    Dim BE As New TelviZo.BusinessEntities.DisenioProveedor_BE
    Dim BLDisenio As New TelviZo.BusinessLogic.DisenioProveedor_BL

    Dim _iddisenio, _idpersona As Integer

    Public Property Idpersona() As Integer
        Get
            Return _idpersona
        End Get
        Set(ByVal value As Integer)
            _idpersona = value
        End Set
    End Property

    Public Property Iddisenio() As Integer
        Get
            Return _iddisenio
        End Get
        Set(ByVal value As Integer)
            _iddisenio = value
        End Set
    End Property

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Sub guardar()
        ' valida returns True when input is invalid, so True stops the save here.
        If valida() Then Exit Sub
        Dim tipo As Integer
        BE.Codigo = txtCodigo.EditValue
        BE.Disenio = txtDisenio.EditValue
        BE.Codigo_estado = chkEstado.EditValue

        tipo = BLDisenio.nuevo(BE)

        ' A nonzero return is taken as the new id. On zero, the form stays open and shows no
        ' message.
        If tipo <> 0 Then
            Me.Tag = 1
            Me.Iddisenio = tipo
            Me.Close()
        Else

        End If
    End Sub

    Sub inicio()
        ' Idpersona is read only at load, so setting it after the form loads never reaches the
        ' entity.
        BE.Idpersona = Idpersona
        chkEstado.EditValue = "01"
    End Sub

    Function valida() As Boolean
        Dim blnValida As Boolean
        blnValida = False
        ' Only the code is required; the design name may be left empty.
        If txtCodigo.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Código.", "", My.Resources.problema)
            txtCodigo.Focus()
            blnValida = True
        End If
        Return blnValida
    End Function


    Private Sub DisenioProveedor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
