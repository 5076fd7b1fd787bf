''' <summary>
''' Declares a public class whose body here holds no members.
''' </summary>
Public Class ucデータ品質情報_報告_パネル

End Class
