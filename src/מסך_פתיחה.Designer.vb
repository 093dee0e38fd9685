<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class מסך_פתיחה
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
        Button1 = New Button()
        Label1 = New Label()
        Button2 = New Button()
        Label2 = New Label()
        SuspendLayout()
        ' 
        ' Button1
        ' 
        Button1.Location = New Point(423, 142)
        Button1.Name = "Button1"
        Button1.Size = New Size(73, 53)
        Button1.TabIndex = 0
        Button1.Text = "פתיחה"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(420, 114)
        Label1.Name = "Label1"
        Label1.Size = New Size(76, 13)
        Label1.TabIndex = 1
        Label1.Text = "פתיחת פעולה"
        ' 
        ' Button2
        ' 
        Button2.Location = New Point(75, 124)
        Button2.Name = "Button2"
        Button2.Size = New Size(165, 88)
        Button2.TabIndex = 2
        Button2.Text = "יצירה"
        Button2.UseVisualStyleBackColor = True
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(177))
        Label2.Location = New Point(80, 82)
        Label2.Name = "Label2"
        Label2.Size = New Size(151, 20)
        Label2.TabIndex = 3
        Label2.Text = "יצירת פעולה חדשה"
        ' 
        ' מסך_פתיחה
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(519, 389)
        Controls.Add(Label2)
        Controls.Add(Button2)
        Controls.Add(Label1)
        Controls.Add(Button1)
        Name = "מסך_פתיחה"
        Text = "מסך_פתיחה"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Label2 As Label
End Class
