''' <summary>
''' Private fields hold an id, category id, account text and a LineasBE list; each LineasBE holds
''' its own id, line id and account text.
''' </summary>
Public Class FamiliaCuentaContable_BE
    Private _idcc As Integer
    Private _idcategoria As Integer
    Private _cuenta As String
    Private _lineas As List(Of LineasBE)

    ''' <summary>
    ''' Referenced from outside as FamiliaCuentaContable_BE.LineasBE.
    ''' </summary>
    Public Class LineasBE
        Private _idcc As Integer
        Private _idlinea As Integer
        Private _cuenta As String
    End Class

End Class
