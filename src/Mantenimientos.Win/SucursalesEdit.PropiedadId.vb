' Exposes the form's integer Id, which is stored directly in the _id field.
Imports DevExpress.XtraGrid.Utils
Imports TelviZo.BusinessEntities


Partial Public Class SucursalesEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            ' Stores any integer unchecked, including zero or negatives.
            _id = value
        End Set
    End Property

#End Region
End Class
