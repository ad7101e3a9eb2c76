' Prepares the form's defaults: inicio loads the sales exchange rate for currency "02" as of now,
' sets the issue date, selects document code "009" and calls Serie. Serie loads the series for the
' configured branch, selects the first one and proposes the next number. Changing the document
' reruns Serie only while Idregistro is 0.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Public Class ReciboCobranza
    Private _idregistro As Integer
    Public Property Idregistro() As Integer
        Get
            Return _idregistro
        End Get
        Set(ByVal value As Integer)
            _idregistro = value
        End Set
    End Property
    Public Sub inicio()
        Tipo_Cambio("02", Now)
        deFechaEmision.EditValue = Now
        'Documento
        Me.busDocumento.Codigo = "009"
        Serie()
    End Sub
    Public Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As DateTime)
        Try
            ' On failure the previous exchange rate stays in the box and the error shows in an
            ' alert.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub busDocumento_Actualizado(ByVal Valor As String) Handles busDocumento.Actualizado
        If busDocumento.Codigo = "" Then
        Else
            ' A nonzero Idregistro leaves the current series and number unchanged.
            If Me.Idregistro = 0 Then
                Serie()
            End If

        End If
    End Sub
    Dim TB_Serie As New DataTable
    Sub Serie()
        Try

            ' Single quotes in the branch setting are doubled before it goes into the filter text.
            TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & Replace(ConfigurationManager.AppSettings.Item("idsucursal"), "'", "''") & "'", 0)

            If TB_Serie.Rows.Count > 0 Then
                ' Busco la serie predeterminada
                cbSerie.Properties.DataSource = TB_Serie
                cbSerie.ItemIndex = 0

                ' Val reads numero_actual, so 41 gives 42, and non-numeric text gives 1.
                txtNumero.EditValue = Val(TB_Serie.Rows(0).Item("numero_actual")) + 1
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No se encontro ninguna serie, no puede continuar.", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
