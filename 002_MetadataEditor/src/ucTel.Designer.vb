<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTel
    Inherits ucControlCommon

    'UserControl overrides dispose to clean up the component list.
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
        ' 
        ' txtText
        ' 
        txtText.Dock = DockStyle.Fill
        txtText.ImeMode = ImeMode.Off
        txtText.Location = New Point(0, 0)
        txtText.MaxLength = 13
        txtText.Name = "txtText"
        txtText.Size = New Size(247, 20)
        txtText.TabIndex = 0
        ' 
        ' ucTel
        ' 
        AutoScaleDimensions = New SizeF(7F, 13F)
        Name = "ucTel"
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents txtText As TextBox
End Class
