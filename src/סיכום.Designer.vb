<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class סיכום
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ArriveTime = New System.Windows.Forms.Label()
        Me.MetodaSelect = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MetodaTime = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MetodaDescription = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MetodaType = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MetodaTools = New System.Windows.Forms.TextBox()
        Me.MetodaAttachments = New System.Windows.Forms.TextBox()
        CType(Me.MetodaTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(920, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = ":זמן הגעה"
        '
        'ArriveTime
        '
        Me.ArriveTime.AutoSize = True
        Me.ArriveTime.Location = New System.Drawing.Point(878, 59)
        Me.ArriveTime.Name = "ArriveTime"
        Me.ArriveTime.Size = New System.Drawing.Size(16, 13)
        Me.ArriveTime.TabIndex = 1
        Me.ArriveTime.Text = "..."
        '
        'MetodaSelect
        '
        Me.MetodaSelect.FormattingEnabled = True
        Me.MetodaSelect.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.MetodaSelect.Location = New System.Drawing.Point(825, 97)
        Me.MetodaSelect.Name = "MetodaSelect"
        Me.MetodaSelect.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaSelect.Size = New System.Drawing.Size(83, 21)
        Me.MetodaSelect.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(920, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = ":מתודה מספר"
        '
        'MetodaTime
        '
        Me.MetodaTime.Enabled = False
        Me.MetodaTime.Location = New System.Drawing.Point(681, 197)
        Me.MetodaTime.Name = "MetodaTime"
        Me.MetodaTime.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaTime.Size = New System.Drawing.Size(120, 20)
        Me.MetodaTime.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.Location = New System.Drawing.Point(807, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 19)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = ":זמן מתודה(בדקות)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.Location = New System.Drawing.Point(892, 249)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 19)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = ":פירוט"
        '
        'MetodaDescription
        '
        Me.MetodaDescription.Enabled = False
        Me.MetodaDescription.Font = New System.Drawing.Font("Varela Round", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.MetodaDescription.Location = New System.Drawing.Point(249, 294)
        Me.MetodaDescription.Name = "MetodaDescription"
        Me.MetodaDescription.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaDescription.Size = New System.Drawing.Size(691, 220)
        Me.MetodaDescription.TabIndex = 7
        Me.MetodaDescription.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 483)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 47)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "חזרה לתפריט הראשי"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.Location = New System.Drawing.Point(860, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 19)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = ":סוג מתודה"
        '
        'MetodaType
        '
        Me.MetodaType.AutoSize = True
        Me.MetodaType.Enabled = False
        Me.MetodaType.Location = New System.Drawing.Point(768, 224)
        Me.MetodaType.Name = "MetodaType"
        Me.MetodaType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaType.Size = New System.Drawing.Size(86, 13)
        Me.MetodaType.TabIndex = 12
        Me.MetodaType.Text = "לא נבחר מתודה"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.Location = New System.Drawing.Point(581, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 19)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = ":ציוד"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.Location = New System.Drawing.Point(529, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 19)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = ":נספחים של המתודה"
        '
        'MetodaTools
        '
        Me.MetodaTools.Enabled = False
        Me.MetodaTools.Location = New System.Drawing.Point(246, 186)
        Me.MetodaTools.Multiline = True
        Me.MetodaTools.Name = "MetodaTools"
        Me.MetodaTools.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaTools.Size = New System.Drawing.Size(260, 28)
        Me.MetodaTools.TabIndex = 13
        '
        'MetodaAttachments
        '
        Me.MetodaAttachments.Enabled = False
        Me.MetodaAttachments.Location = New System.Drawing.Point(249, 220)
        Me.MetodaAttachments.Multiline = True
        Me.MetodaAttachments.Name = "MetodaAttachments"
        Me.MetodaAttachments.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaAttachments.Size = New System.Drawing.Size(257, 30)
        Me.MetodaAttachments.TabIndex = 14
        '
        'סיכום
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1047, 542)
        Me.Controls.Add(Me.MetodaAttachments)
        Me.Controls.Add(Me.MetodaTools)
        Me.Controls.Add(Me.MetodaType)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MetodaTime)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MetodaDescription)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MetodaSelect)
        Me.Controls.Add(Me.ArriveTime)
        Me.Controls.Add(Me.Label1)
        Me.Name = "סיכום"
        Me.Text = "סיכום"
        CType(Me.MetodaTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents ArriveTime As Label
    Friend WithEvents MetodaSelect As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents MetodaTime As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents MetodaDescription As RichTextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents MetodaType As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents MetodaTools As TextBox
    Friend WithEvents MetodaAttachments As TextBox
End Class
