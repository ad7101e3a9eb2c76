Imports TelviZo.BusinessLogic

''' <summary>
''' Asks for the accounting period (year and month) a document or movement is moved to, with its gloss and, when
''' Cambiar_Fecha, its date. The period must be open in the book Codigo_Libro. Tag "1" with the properties updated
''' means accepted.
''' </summary>
Public Class Tran_Periodo

    Public Property Anio_Contable As Integer
    Public Property Mes_Contable As Integer
    Public Property Codigo_Libro As String
    Public Property Fecha As Date = Now.Date
    Public Property Obs As String
    Public Property Cambiar_Fecha As Boolean

    Private Sub Tran_Periodo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        numAnio.EditValue = Anio_Contable
        numMes.EditValue = Mes_Contable
        dteFecha.EditValue = Fecha
        dteFecha.Enabled = Cambiar_Fecha
        memObs.EditValue = Obs
    End Sub

    ''' <summary>A new date moves the period to the date's month.</summary>
    Private Sub dteFecha_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dteFecha.EditValueChanged
        If Not Cambiar_Fecha OrElse dteFecha.EditValue Is Nothing OrElse Not IsDate(dteFecha.EditValue) Then Exit Sub
        numAnio.EditValue = CDate(dteFecha.EditValue).Year
        numMes.EditValue = CDate(dteFecha.EditValue).Month
    End Sub

    Public Sub Grabar()
        Dim anio = CInt(Val(numAnio.EditValue)), mes = CInt(Val(numMes.EditValue))
        If anio < 1900 OrElse mes < 1 OrElse mes > 12 Then
            AlertControl1.Show(Me, "Denegado", "Ingrese un periodo valido", "", My.Resources.problema)
        ElseIf Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(anio, mes, Codigo_Libro) = "S" Then
            AlertControl1.Show(Me, "Denegado", "El periodo " & mes.ToString("00") & "/" & anio & " se encuentra cerrado", "", My.Resources.problema)
        Else
            Anio_Contable = anio
            Mes_Contable = mes
            If IsDate(dteFecha.EditValue) Then Fecha = CDate(dteFecha.EditValue)
            Obs = If(memObs.EditValue, "").ToString()
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
