' Defines a DevExpress form whose fields hold its state (a data table, filter text, a row array,
' an error message and an ePrograma), and whose constructor only builds the designer controls.
Imports DevExpress.Utils.Menu
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports Utilitarios
Imports TelviZo.BusinessEntities.Log
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository

Partial Public Class Tran_Solicitud_Registrado
    Inherits DevExpress.XtraEditors.XtraForm
    Dim TB As New DataTable
    Dim Msje_Error As String
    Dim _Filtro As String
    Dim _Filas() As DataRow
    Dim _Programa As ePrograma

    ''' <summary>
    ''' InitializeComponent runs here so the designer-created controls exist before any other form
    ''' code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
