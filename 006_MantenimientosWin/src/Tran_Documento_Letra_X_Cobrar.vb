Imports TelviZo.BusinessEntities.Documento_Transaccion_BE
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

Partial Public Class Tran_Documento_Letra_X_Cobrar

#Region "Declaraciones"
    Dim BE_Vou As New Voucher_BE
    Dim BE_Seg As New SeguimientoBE
    Dim TB As New DataTable
    Dim TB_C As New DataTable
    Dim Filas() As DataRow
    Dim fechaIni As Date
    Dim fechaFin As Date
    Dim Msje_Error As String
#End Region

    ''' <summary>
    ''' InitializeComponent must run first; every designer-declared control stays Nothing until it
    ''' creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
