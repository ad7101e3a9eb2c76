' Loads a consignment liquidation period into the form when Id is positive, or defaults the dates
' to the first of the current month through today. Grabar checks the description and the date
' range, copies the trimmed values into BE, then updates the record or creates one and stores the
' new Id. BE keeps the object loaded at startup, so any fields the form does not show keep their
' loaded values when saved. Tag stays "0" unless a save completes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Creates (Id 0) or edits a liquidation period of consigned goods (Liquidaciones' list). Tag "1" after a save.</summary>
Public Class LiquidacionesEdit

    Public Property Id As Integer

    Private ReadOnly BL As New Liquidaciones_BL
    Private BE As New Liquidaciones_BE

    Private Sub LiquidacionesEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Setting "0" first means a load error, or closing without saving, reports no change to
        ' the caller.
        Me.Tag = "0"
        Try
            txtDescripcion.Properties.CharacterCasing = CharacterCasing.Upper
            txtDescripcion.Properties.MaxLength = 250
            txtAbreviado.Properties.CharacterCasing = CharacterCasing.Upper
            txtAbreviado.Properties.MaxLength = 50
            If Id > 0 Then
                BE = BL.traerPorId(Id)
                txtDescripcion.EditValue = BE.descripcion
                txtAbreviado.EditValue = BE.abreviado
                deFechaInicio.EditValue = BE.fecha_inicio
                deFechaFin.EditValue = BE.fecha_fin
            Else
                deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
                deFechaFin.EditValue = Now.Date
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        If CStr(If(txtDescripcion.EditValue, "")).Trim() = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la Descripción.", "", My.Resources.problema)
            txtDescripcion.Focus()
            Exit Sub
        End If
        ' IsDate rejects Nothing and non-date values, so an empty picker stops the save here
        ' before CDate below could fail.
        If Not IsDate(deFechaInicio.EditValue) Or Not IsDate(deFechaFin.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar las fechas de inicio y fin.", "", My.Resources.problema)
            Exit Sub
        End If
        ' Equal dates pass, so a one-day period is allowed, for example a start and an end that
        ' are both the 5th.
        If CDate(deFechaFin.EditValue) < CDate(deFechaInicio.EditValue) Then
            AlertControl1.Show(Me, "Denegado", "La fecha fin no puede ser anterior a la fecha de inicio.", "", My.Resources.problema)
            deFechaFin.Focus()
            Exit Sub
        End If
        Try
            BE.descripcion = CStr(txtDescripcion.EditValue).Trim()
            BE.abreviado = CStr(If(txtAbreviado.EditValue, "")).Trim()
            ' .Date drops the time of day, so both stored dates are at midnight.
            BE.fecha_inicio = CDate(deFechaInicio.EditValue).Date
            BE.fecha_fin = CDate(deFechaFin.EditValue).Date
            If Id > 0 Then
                BE.idliquidacion = Id
                ' A False result is reported as an invoiced period, and the form stays open with
                ' Tag "0".
                If Not BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Denegado", "La liquidación ya fue facturada y no puede modificarse.", "", My.Resources.problema)
                    Exit Sub
                End If
            Else
                ' Id takes the new key, so a caller that reads Id after the form closes gets the
                ' record that was created.
                Id = BL.nuevo(BE)
            End If
            Me.Tag = "1"
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
