' Edits one channel: on load it blanks the form or fills it from the channel fetched by Idcanal,
' and on save it validates, copies the fields into BE and asks BL to insert or update. Idcanal
' must be set before the form loads, since both inicio and guardar treat zero as a new channel.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class CanalesEdit

    Private BL As New Canal_BL
    ''' <summary>
    ''' Replaced by the loaded channel when editing, so preparar writes the form values over that
    ''' object.
    ''' </summary>
    Private BE As New Canal_BE
    ''' <summary>
    ''' Audit id kept from load to save: zero for a new channel, otherwise the loaded value.
    ''' </summary>
    Private idauditoria As Integer
    Private _idcanal As Integer
    Public Property Idcanal() As Integer
        Get
            Return _idcanal
        End Get

        Set(ByVal Value As Integer)
            _idcanal = Value
        End Set
    End Property
    Private Sub CanalesEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Sub inicio()
        If Idcanal = 0 Then
            ' A new channel starts with state code "01".
            chkEstado.EditValue = "01"
            idauditoria = 0
        Else
            BE = BL.traerCanalPoriD(Idcanal)
            txtCanal.EditValue = BE.Canal
            txtAbreviado.EditValue = BE.Abreviado
            txtPorcDescuento.EditValue = BE.Porc_descuento
            chkEstado.EditValue = BE.Codigo_estado
            cboTipoPrecio.Codigo = BE.Tipo_precios
            idauditoria = BE.Idauditoria
        End If
    End Sub
    Sub preparar()
        BE.Idauditoria = idauditoria
        BE.Canal = txtCanal.EditValue
        BE.Abreviado = txtAbreviado.EditValue
        BE.Tipo_precios = cboTipoPrecio.Codigo
        BE.Codigo_estado = chkEstado.EditValue
        BE.Porc_descuento = txtPorcDescuento.EditValue
        ' Always "P", whatever the form shows.
        BE.Flag_precio = "P"
    End Sub
    ''' <summary>
    ''' Returns True when input is invalid; both checks run, so two alerts can appear together.
    ''' </summary>
    Function valida() As Boolean
        Dim resultado As Boolean = False
        If txtCanal.EditValue = "" Then
            resultado = True
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el nombre del Canal.", "", My.Resources.problema)
        End If

        ' Val gives 0 for an empty or non-numeric code, so that code is rejected; "05" gives 5 and
        ' passes.
        If Val(cboTipoPrecio.Codigo) = 0 Then
            resultado = True
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un tipo de precio.", "", My.Resources.problema)
        End If
        Return resultado
    End Function

    Sub guardar()
        Try
            If valida() = True Then
                Exit Sub
            End If
            preparar()
            If Idcanal = 0 Then
                ' The form closes only on success; a False result leaves it open without a
                ' message.
                If BL.nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    Me.Close()
                End If
            Else
                If BL.actualizar(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

End Class
