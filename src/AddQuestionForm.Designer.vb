<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddQuestionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddQuestionForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnnext = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.OptionDRadio = New System.Windows.Forms.RadioButton()
        Me.OptionCRadio = New System.Windows.Forms.RadioButton()
        Me.OptionBRadio = New System.Windows.Forms.RadioButton()
        Me.OptionARadio = New System.Windows.Forms.RadioButton()
        Me.OptionDTextBox = New System.Windows.Forms.TextBox()
        Me.OptionCTextBox = New System.Windows.Forms.TextBox()
        Me.OptionBTextBox = New System.Windows.Forms.TextBox()
        Me.OptionATextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.QuestionTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AnswerLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.btnnext)
        Me.GroupBox1.Controls.Add(Me.DeleteButton)
        Me.GroupBox1.Controls.Add(Me.OptionDRadio)
        Me.GroupBox1.Controls.Add(Me.OptionCRadio)
        Me.GroupBox1.Controls.Add(Me.OptionBRadio)
        Me.GroupBox1.Controls.Add(Me.OptionARadio)
        Me.GroupBox1.Controls.Add(Me.OptionDTextBox)
        Me.GroupBox1.Controls.Add(Me.OptionCTextBox)
        Me.GroupBox1.Controls.Add(Me.OptionBTextBox)
        Me.GroupBox1.Controls.Add(Me.OptionATextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.QuestionTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(17, 146)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 385)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'btnnext
        '
        Me.btnnext.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnnext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnnext.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnnext.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnext.ForeColor = System.Drawing.Color.White
        Me.btnnext.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnnext.Location = New System.Drawing.Point(293, 315)
        Me.btnnext.Name = "btnnext"
        Me.btnnext.Size = New System.Drawing.Size(108, 53)
        Me.btnnext.TabIndex = 6
        Me.btnnext.Text = "Save"
        Me.btnnext.UseVisualStyleBackColor = False
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.Red
        Me.DeleteButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteButton.Enabled = False
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteButton.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.ForeColor = System.Drawing.Color.White
        Me.DeleteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteButton.Location = New System.Drawing.Point(407, 315)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(108, 53)
        Me.DeleteButton.TabIndex = 7
        Me.DeleteButton.Text = "Delete"
        Me.DeleteButton.UseVisualStyleBackColor = False
        '
        'OptionDRadio
        '
        Me.OptionDRadio.AutoSize = True
        Me.OptionDRadio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptionDRadio.Location = New System.Drawing.Point(341, 219)
        Me.OptionDRadio.Name = "OptionDRadio"
        Me.OptionDRadio.Size = New System.Drawing.Size(107, 30)
        Me.OptionDRadio.TabIndex = 15
        Me.OptionDRadio.Text = "Option D"
        Me.OptionDRadio.UseVisualStyleBackColor = True
        '
        'OptionCRadio
        '
        Me.OptionCRadio.AutoSize = True
        Me.OptionCRadio.ForeColor = System.Drawing.Color.Green
        Me.OptionCRadio.Location = New System.Drawing.Point(83, 219)
        Me.OptionCRadio.Name = "OptionCRadio"
        Me.OptionCRadio.Size = New System.Drawing.Size(105, 30)
        Me.OptionCRadio.TabIndex = 14
        Me.OptionCRadio.Text = "Option C"
        Me.OptionCRadio.UseVisualStyleBackColor = True
        '
        'OptionBRadio
        '
        Me.OptionBRadio.AutoSize = True
        Me.OptionBRadio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionBRadio.Location = New System.Drawing.Point(341, 141)
        Me.OptionBRadio.Name = "OptionBRadio"
        Me.OptionBRadio.Size = New System.Drawing.Size(105, 30)
        Me.OptionBRadio.TabIndex = 13
        Me.OptionBRadio.Text = "Option B"
        Me.OptionBRadio.UseVisualStyleBackColor = True
        '
        'OptionARadio
        '
        Me.OptionARadio.AutoSize = True
        Me.OptionARadio.Checked = True
        Me.OptionARadio.ForeColor = System.Drawing.Color.Teal
        Me.OptionARadio.Location = New System.Drawing.Point(83, 141)
        Me.OptionARadio.Name = "OptionARadio"
        Me.OptionARadio.Size = New System.Drawing.Size(106, 30)
        Me.OptionARadio.TabIndex = 12
        Me.OptionARadio.TabStop = True
        Me.OptionARadio.Text = "Option A"
        Me.OptionARadio.UseVisualStyleBackColor = True
        '
        'OptionDTextBox
        '
        Me.OptionDTextBox.Location = New System.Drawing.Point(282, 259)
        Me.OptionDTextBox.Name = "OptionDTextBox"
        Me.OptionDTextBox.Size = New System.Drawing.Size(239, 33)
        Me.OptionDTextBox.TabIndex = 5
        '
        'OptionCTextBox
        '
        Me.OptionCTextBox.Location = New System.Drawing.Point(16, 259)
        Me.OptionCTextBox.Name = "OptionCTextBox"
        Me.OptionCTextBox.Size = New System.Drawing.Size(239, 33)
        Me.OptionCTextBox.TabIndex = 4
        '
        'OptionBTextBox
        '
        Me.OptionBTextBox.Location = New System.Drawing.Point(282, 173)
        Me.OptionBTextBox.Name = "OptionBTextBox"
        Me.OptionBTextBox.Size = New System.Drawing.Size(239, 33)
        Me.OptionBTextBox.TabIndex = 3
        '
        'OptionATextBox
        '
        Me.OptionATextBox.Location = New System.Drawing.Point(16, 173)
        Me.OptionATextBox.Name = "OptionATextBox"
        Me.OptionATextBox.Size = New System.Drawing.Size(239, 33)
        Me.OptionATextBox.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(11, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 26)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Question"
        '
        'QuestionTextBox
        '
        Me.QuestionTextBox.AcceptsReturn = True
        Me.QuestionTextBox.Location = New System.Drawing.Point(16, 56)
        Me.QuestionTextBox.Multiline = True
        Me.QuestionTextBox.Name = "QuestionTextBox"
        Me.QuestionTextBox.Size = New System.Drawing.Size(505, 80)
        Me.QuestionTextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(158, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(286, 42)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Add New Question"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Green
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(472, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 38)
        Me.Button1.TabIndex = 18
        Me.Button1.TabStop = False
        Me.Button1.Text = "List"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'txtid
        '
        Me.txtid.Location = New System.Drawing.Point(205, 107)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(39, 20)
        Me.txtid.TabIndex = 18
        Me.txtid.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.close_icon
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(487, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(77, 76)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._1487886931_house_shelf
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(149, 140)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'AnswerLabel
        '
        Me.AnswerLabel.AutoSize = True
        Me.AnswerLabel.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerLabel.ForeColor = System.Drawing.SystemColors.Highlight
        Me.AnswerLabel.Location = New System.Drawing.Point(280, 130)
        Me.AnswerLabel.Name = "AnswerLabel"
        Me.AnswerLabel.Size = New System.Drawing.Size(20, 23)
        Me.AnswerLabel.TabIndex = 19
        Me.AnswerLabel.Text = "0"
        Me.AnswerLabel.Visible = False
        '
        'AddQuestionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(565, 543)
        Me.ControlBox = False
        Me.Controls.Add(Me.AnswerLabel)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Name = "AddQuestionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents QuestionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OptionDRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionCRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionBRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionARadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionATextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnnext As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents AnswerLabel As System.Windows.Forms.Label
End Class
