''' <summary>
''' Fills the grid with two datum rows on construction: Tokyo Bay mean sea level with its legal
''' basis, then a free-text placeholder.
''' </summary>
Public Class ucデータの整備範囲_垂直要素_パネル
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        DataGridView1.Rows.Add(2)
        ' Rows.Add(2) must run first, or rows 0 and 1 would not exist here.
        DataGridView1.Rows(0).Cells(0).Value = "TP / H:東京湾平均海面"
        DataGridView1.Rows(0).Cells(1).Value = "1949年（昭和24年）6月3日制定の測量法" & System.Environment.NewLine & "（昭和24年6月3日法律第188号）"

        DataGridView1.Rows(1).Cells(0).Value = "○○ / H:離島や河川基準面等の場合は自由記述してください。"
        DataGridView1.Rows(1).Cells(1).Value = "基準面ごとに定められている根拠を自由記述してください。"

    End Sub

End Class
