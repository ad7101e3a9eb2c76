' Holds one brand as auto-properties with no logic; unset strings stay Nothing, flags False and Id
' zero.
Namespace API.EC

    Public Class Brand
        Public Property Name As String
        Public Property Text As String
        Public Property Keywords As String
        Public Property SiteTitle As String
        Public Property Active As Boolean
        Public Property MenuHome As Boolean
        Public Property AdWordsRemarketingCode As String
        Public Property LomadeeCampaignCode As String
        ''' <summary>
        ''' Typed Object, so any value or Nothing fits and readers must test its runtime type before
        ''' using it.
        ''' </summary>
        Public Property Score As Object
        Public Property LinkId As String
        Public Property Id As Integer
    End Class

End Namespace
