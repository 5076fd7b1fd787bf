''' <summary>
''' Declares a panel class with no members or logic here.
''' </summary>
Public Class uc概要_概要の図示_パネル

End Class
