<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class בונה_מתודות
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
        Me.MetodaSelect = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AddMetodaButton = New System.Windows.Forms.Button()
        Me.MetodaDescription = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MetodaTime = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MetodaType = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MetodaTools = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MetodaAttachments = New System.Windows.Forms.TextBox()
        CType(Me.MetodaTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MetodaSelect
        '
        Me.MetodaSelect.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.MetodaSelect.FormattingEnabled = True
        Me.MetodaSelect.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.MetodaSelect.Location = New System.Drawing.Point(490, 6)
        Me.MetodaSelect.Name = "MetodaSelect"
        Me.MetodaSelect.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaSelect.Size = New System.Drawing.Size(81, 27)
        Me.MetodaSelect.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(577, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = ":מספר מתודה"
        '
        'AddMetodaButton
        '
        Me.AddMetodaButton.Font = New System.Drawing.Font("Varela Round", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.AddMetodaButton.Location = New System.Drawing.Point(401, 404)
        Me.AddMetodaButton.Name = "AddMetodaButton"
        Me.AddMetodaButton.Size = New System.Drawing.Size(257, 82)
        Me.AddMetodaButton.TabIndex = 3
        Me.AddMetodaButton.Text = "הוספה"
        Me.AddMetodaButton.UseVisualStyleBackColor = True
        '
        'MetodaDescription
        '
        Me.MetodaDescription.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.MetodaDescription.Location = New System.Drawing.Point(43, 149)
        Me.MetodaDescription.Name = "MetodaDescription"
        Me.MetodaDescription.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaDescription.Size = New System.Drawing.Size(615, 236)
        Me.MetodaDescription.TabIndex = 4
        Me.MetodaDescription.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.Location = New System.Drawing.Point(610, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 19)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = ":פירוט"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.Location = New System.Drawing.Point(541, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 19)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = ":זמן מתודה(בדקות)"
        '
        'MetodaTime
        '
        Me.MetodaTime.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.MetodaTime.Location = New System.Drawing.Point(415, 91)
        Me.MetodaTime.Name = "MetodaTime"
        Me.MetodaTime.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaTime.Size = New System.Drawing.Size(120, 26)
        Me.MetodaTime.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 439)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 47)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "חזרה לתפריט הראשי"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MetodaType
        '
        Me.MetodaType.FormattingEnabled = True
        Me.MetodaType.Items.AddRange(New Object() {"משחק תחרות", "הבעה יצירתית", "הסבר", "פירוק", "שיתוף", "דיון בשאלה", "ייצוג", "משחק הדמיה", "התבוננות", "עשייה", "חשיבה משותפת", "השראה"})
        Me.MetodaType.Location = New System.Drawing.Point(415, 52)
        Me.MetodaType.Name = "MetodaType"
        Me.MetodaType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaType.Size = New System.Drawing.Size(120, 21)
        Me.MetodaType.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.Location = New System.Drawing.Point(594, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 19)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = ":סוג מתודה"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.Location = New System.Drawing.Point(270, 433)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 51)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "עדכון"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 391)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(162, 42)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "סיכום"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.Location = New System.Drawing.Point(346, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 19)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = ":ציוד"
        '
        'MetodaTools
        '
        Me.MetodaTools.Font = New System.Drawing.Font("Varela Round", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.MetodaTools.Location = New System.Drawing.Point(12, 49)
        Me.MetodaTools.Multiline = True
        Me.MetodaTools.Name = "MetodaTools"
        Me.MetodaTools.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaTools.Size = New System.Drawing.Size(328, 39)
        Me.MetodaTools.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Varela Round", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.Location = New System.Drawing.Point(269, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 19)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = ":נספחים(בקיצור)"
        '
        'MetodaAttachments
        '
        Me.MetodaAttachments.Font = New System.Drawing.Font("Varela Round", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.MetodaAttachments.Location = New System.Drawing.Point(58, 91)
        Me.MetodaAttachments.Multiline = True
        Me.MetodaAttachments.Name = "MetodaAttachments"
        Me.MetodaAttachments.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetodaAttachments.Size = New System.Drawing.Size(205, 34)
        Me.MetodaAttachments.TabIndex = 16
        '
        'בונה_מתודות
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(686, 503)
        Me.Controls.Add(Me.MetodaAttachments)
        Me.Controls.Add(Me.MetodaTools)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.MetodaType)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MetodaTime)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MetodaDescription)
        Me.Controls.Add(Me.AddMetodaButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MetodaSelect)
        Me.Name = "בונה_מתודות"
        Me.Text = "בונה_מתודות"
        CType(Me.MetodaTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MetodaSelect As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents AddMetodaButton As Button
    Friend WithEvents MetodaDescription As RichTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents MetodaTime As NumericUpDown
    Friend WithEvents Button1 As Button
    Friend WithEvents MetodaType As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents MetodaTools As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents MetodaAttachments As TextBox
End Class
