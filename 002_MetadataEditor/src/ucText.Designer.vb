<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucText
    Inherits ucControlCommon

    'UserControl overrIdes dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        txtText = New TextBox()
        Panel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.Controls.Add(txtText)
        Panel1.Size = New Size(249, 22)
        ' 
        ' txtText
        ' 
        txtText.Dock = DockStyle.Fill
        txtText.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        txtText.Location = New Point(0, 0)
        txtText.Name = "txtText"
        txtText.Size = New Size(249, 20)
        txtText.TabIndex = 2
        ' 
        ' ucText
        ' 
        Name = "ucText"
        Size = New Size(498, 22)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        ResumeLayout(False)
    End Sub

    Protected Friend WithEvents txtText As TextBox
End Class
