''' <summary>
''' Form that shows a transaction's retention, lets the user edit it and signals the outcome through
''' Tag. On load, inicio copies a stored retention into the text boxes and public properties, but
''' only when Idtransaccion is positive, so it has to be set before the form loads. Editing the
''' percentage recomputes the amount from Importe_documento. Grabar sets Tag to 1 only after every
''' required field passes; Salir sets it to 0.
''' </summary>
Public Class Retencion

    Dim importe_retencion As Decimal
    Private be As New TelviZo.BusinessEntities.Retencion_BE
    Private _idtransaccion As Integer
    Private _importe_documento As Decimal
    ''' <summary>
    ''' Holds "S" or "N" once inicio has looked up a retention; it stays unset when Idtransaccion is
    ''' not positive.
    ''' </summary>
    Private _existeRetencion As String
    Private _idmovimiento As Integer
    Private _idretencion As Integer

    Public Property Idmovimiento() As Integer
        Get
            Return Me._idmovimiento
        End Get
        Set(ByVal value As Integer)
            Me._idmovimiento = value
        End Set
    End Property
    Public Property ExisteRetencion() As String
        Get
            Return Me._existeRetencion
        End Get
        Set(ByVal value As String)
            Me._existeRetencion = value
        End Set
    End Property
    Public Property Idretencion() As Integer
        Get
            Return Me._idretencion
        End Get
        Set(ByVal value As Integer)
            Me._idretencion = value
        End Set
    End Property
    Public Property Idtransaccion() As Integer
        Get
            Return Me._idtransaccion
        End Get
        Set(ByVal value As Integer)
            Me._idtransaccion = value
        End Set
    End Property
    Public Property Importe_documento() As Decimal
        Get
            Return Me._importe_documento
        End Get
        Set(ByVal value As Decimal)
            Me._importe_documento = value
        End Set
    End Property

    Private Sub Retencion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Sub inicio()

        If Idtransaccion > 0 Then
            ' The fetched entity replaces the default one, and a positive Idretencion marks a
            ' stored record.
            be = TelviZo.BusinessLogic.Documento_Transaccion_BL.traerRetencion(Idtransaccion)
            If be.Idretencion > 0 Then
                txtEstablecimiento.EditValue = be.Numero_establecimiento
                txtPuntoEmision.EditValue = be.Punto_emision
                txtNumero.EditValue = be.Numero_documento
                txtAutorizacion.EditValue = be.Autorizacion
                txtRubro.EditValue = be.Rubro
                ' Setting the percentage fires txtPorcentaje_EditValueChanged, which writes a
                ' computed amount. The next line then overwrites it with the stored amount, so the
                ' saved value is what appears.
                txtPorcentaje.EditValue = be.Porcentaje
                txtImporte.EditValue = be.Importe
                Me.Importe_documento = be.Importe_documento
                ExisteRetencion = "S"
                Idmovimiento = be.Idmovimiento
                Idretencion = be.Idretencion
            Else
                ExisteRetencion = "N"
            End If
        End If
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = 0
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        ' Val reads only leading digits, so empty or non-numeric text yields 0 and is rejected, as
        ' is "000".
        If Val(txtEstablecimiento.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar un Nro De Establecimiento.", "", My.Resources.problema)
            txtEstablecimiento.Focus()
            Exit Sub
        End If
        If Val(txtPuntoEmision.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar un punto de emisión.", "", My.Resources.problema)
            txtPuntoEmision.Focus()
            Exit Sub
        End If
        If Val(txtNumero.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar un Nro de Documento.", "", My.Resources.problema)
            txtNumero.Focus()
            Exit Sub
        End If
        If Val(txtAutorizacion.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar una Autorización.", "", My.Resources.problema)
            txtAutorizacion.Focus()
            Exit Sub
        End If
        ' Rubro is only checked for being empty, not for its content.
        If txtRubro.EditValue = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar un Rubro.", "", My.Resources.problema)
            txtRubro.Focus()
            Exit Sub
        End If

        ' Nothing is saved here. Tag 1 marks the fields as accepted, and the values stay in the
        ' text boxes and properties.
        Me.Tag = 1
        Me.Close()

    End Sub

    Private Sub txtPorcentaje_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPorcentaje.EditValueChanged
        ' Example: Importe_documento 250 and percentage 2 give 250 × 0.02 = 5, formatted as
        ' "5.00". Format rounds the product to two decimals before it is stored.
        importe_retencion = Format(Convert.ToDouble(Importe_documento) * Val(txtPorcentaje.EditValue / 100), "0.00")
        txtImporte.EditValue = importe_retencion
    End Sub

End Class
