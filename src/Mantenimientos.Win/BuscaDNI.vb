' Dialog that takes a number typed into txtDNI and leaves it in the public NumeroDniPromo field,
' which a caller reads after the form closes.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Drawing2D

Public Class BuscaDNI
    Public NumeroDniPromo As String

    Private Sub ImagenesEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        


    End Sub

    ''' <summary>
    ''' VB names are case-insensitive, so NUmeroDniPromo below sets the same public field.
    ''' </summary>
    Public Sub guardar()
        NUmeroDniPromo = txtDNI.EditValue


    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
        Close()

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Clearing the field before closing means a caller gets no number when the user exits.
        NumeroDniPromo = ""
        Close()
    End Sub

    Private Sub peFirma_EditValueChanged(sender As Object, e As EventArgs)


    End Sub
End Class
