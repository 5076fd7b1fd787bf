''' <summary>
''' A designer-built control whose constructor, after InitializeComponent, adds three grid rows
''' pairing each datum name (JGD2011, JGD2000, TD) with the legal source it rests on, the last one
''' split over two lines, then widens the name column to 100.
''' </summary>
Public Class ucZahyoHorei

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.DataGridView1.Rows.Add(3)
        Me.DataGridView1.Rows(0).Cells(0).Value = "JGD2011"
        Me.DataGridView1.Rows(0).Cells(1).Value = "2011年（平成24年）10月21日改正の測量法施行令（昭和24年政令第322号）"
        Me.DataGridView1.Rows(1).Cells(0).Value = "JGD2000"
        Me.DataGridView1.Rows(1).Cells(1).Value = "2001年（平成14年）12月28日改正の測量法施行令（昭和24年政令第322号）"
        Me.DataGridView1.Rows(2).Cells(0).Value = "TD"
        Me.DataGridView1.Rows(2).Cells(1).Value = "1949年（昭和24年）6月3日制定の測量法（昭和24年法律第188号）及び" + System.Environment.NewLine + "1949年（昭和24年）8月31日制定の測量法施行令（昭和24年政令第322号）"

        Me.DataGridView1.Columns(0).Width = 100
    End Sub


End Class
