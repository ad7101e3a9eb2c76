' Form for entering a fabric's description, composition and status and saving it as a new record
' through Telas_BL. The caller sets Idcategoria, Idlinea and Idpersona before showing it, and Load
' copies them into the shared BE entity. Guardar runs validar, fills BE from the editors and calls
' nuevo. On success the form reports the new id through Idtela and Tag, then closes.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class TelaEdit
    Private BLTelas As New Telas_BL
    Private BE As New Telas_BE

    Private _idtela As Integer
    Public Property Idtela() As Integer
        Get
            Return _idtela
        End Get
        Set(value As Integer)
            _idtela = value
        End Set
    End Property
    Private _idcategoria As Integer
    Public Property Idcategoria() As Integer
        Get
            Return _idcategoria
        End Get
        Set(value As Integer)
            _idcategoria = value
        End Set
    End Property
    Private _idlinea As Integer
    Public Property Idlinea() As Integer
        Get
            Return _idlinea
        End Get
        Set(value As Integer)
            _idlinea = value
        End Set
    End Property
    Private _idpersona As Integer
    Public Property Idpersona() As Integer
        Get
            Return _idpersona
        End Get
        Set(value As Integer)
            _idpersona = value
        End Set
    End Property

    Private Sub TelaEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Sub inicio()
        BE.Idcategoria = Idcategoria
        BE.Idlinea = Idlinea
        BE.Idpersona = Idpersona
        ' The status editor starts at code "01" before the user changes it.
        chkEstado.EditValue = "01"
    End Sub

    Sub grabar()
        ' validar returns True when the input is rejected, so the save runs in the Else branch.
        If validar() Then

        Else
            BE.Descripcion = txtNombre.EditValue
            BE.Composicion = txtComposicion.EditValue
            BE.Codigo_estado = chkEstado.EditValue

            ' An Idtela of 0 on BE marks a record that does not exist yet.
            If BE.Idtela = 0 Then
                ' Nueva Tela
                Dim IdCatProveedor As Integer = BLTelas.nuevo(BE)
                ' A returned id of 0 means nothing was saved, so the form stays open.
                If Not IdCatProveedor = 0 Then
                    AlertControl1.Show(Me, "Éxito", "Se guardo la nueva Tela " & txtNombre.EditValue, "", My.Resources.accept)
                    ' Tag = 1 and Idtela let the opener tell a completed save from a plain close
                    ' and read the new id.
                    Me.Tag = 1
                    Idtela = IdCatProveedor
                    Me.Close()
                End If
            Else
                ' Edicion Tela
            End If
        End If

    End Sub

    Function validar() As Boolean
        Dim resultado As Boolean = False
        If txtNombre.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Descripción", "", My.Resources.problema)
            txtNombre.Focus()
            resultado = True
        End If
        ' An empty composition also blocks saving, but it shows no alert and moves no focus.
        If txtComposicion.EditValue = "" Then resultado = True
        Return resultado
    End Function


    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        grabar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
