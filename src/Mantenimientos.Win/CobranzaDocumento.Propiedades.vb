' Exposes the pre-printed flag as PreImpreso, backed by the same _preImpreso field as
' ImpresionPreImpreso, so setting either property changes both.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class CobranzaDocumento
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"

    Public Property PreImpreso As Boolean
        Get
            Return _preImpreso
        End Get
        Set(value As Boolean)
            _preImpreso = value
        End Set
    End Property








#End Region

End Class
