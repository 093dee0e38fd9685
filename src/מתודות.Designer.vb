<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class מתודות
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Button2 = New Button()
        Button3 = New Button()
        OpenFileDialog1 = New OpenFileDialog()
        WebBrowser1 = New WebBrowser()
        Button1 = New Button()
        SuspendLayout()
        ' 
        ' Button2
        ' 
        Button2.Location = New Point(49, 452)
        Button2.Name = "Button2"
        Button2.Size = New Size(199, 79)
        Button2.TabIndex = 3
        Button2.Text = "Button2"
        Button2.UseVisualStyleBackColor = True
        ' 
        ' Button3
        ' 
        Button3.Location = New Point(371, 452)
        Button3.Name = "Button3"
        Button3.Size = New Size(233, 79)
        Button3.TabIndex = 4
        Button3.Text = "Button3"
        Button3.UseVisualStyleBackColor = True
        ' 
        ' OpenFileDialog1
        ' 
        OpenFileDialog1.FileName = "OpenFileDialog1"
        ' 
        ' WebBrowser1
        ' 
        WebBrowser1.Location = New Point(668, 12)
        WebBrowser1.MinimumSize = New Size(20, 20)
        WebBrowser1.Name = "WebBrowser1"
        WebBrowser1.Size = New Size(671, 434)
        WebBrowser1.TabIndex = 5
        WebBrowser1.Url = New Uri("https://www.drive.google.com/drive/my-drive", UriKind.Absolute)
        ' 
        ' Button1
        ' 
        Button1.Location = New Point(362, 334)
        Button1.Name = "Button1"
        Button1.Size = New Size(242, 78)
        Button1.TabIndex = 6
        Button1.Text = "Button1"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' מתודות
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1351, 651)
        Controls.Add(Button1)
        Controls.Add(WebBrowser1)
        Controls.Add(Button3)
        Controls.Add(Button2)
        Name = "מתודות"
        Text = "מתודות"
        ResumeLayout(False)
    End Sub

    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents Button1 As Button
End Class
