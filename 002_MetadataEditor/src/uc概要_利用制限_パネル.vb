''' <summary>
''' Declares the panel control class with no members defined here.
''' </summary>
Public Class uc概要_利用制限_パネル

End Class
