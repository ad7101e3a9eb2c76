' Mantenimientos.Win.cIniArray: the screens' own name for the ini-file reader (files import
' Mantenimientos.Win.cIniArray); it is the reader of TelviZo.BusinessEntities.
Public Class cIniArray
    Inherits TelviZo.BusinessEntities.cIniArray
End Class
