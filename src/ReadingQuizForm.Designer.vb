<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReadingQuizForm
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
        Me.components = New System.ComponentModel.Container()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CorrectMark4 = New System.Windows.Forms.PictureBox()
        Me.CorrectMark3 = New System.Windows.Forms.PictureBox()
        Me.CorrectMark2 = New System.Windows.Forms.PictureBox()
        Me.CorrectMark1 = New System.Windows.Forms.PictureBox()
        Me.WrongMark4 = New System.Windows.Forms.PictureBox()
        Me.WrongMark3 = New System.Windows.Forms.PictureBox()
        Me.WrongMark2 = New System.Windows.Forms.PictureBox()
        Me.WrongMark1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OptionDButton = New System.Windows.Forms.RadioButton()
        Me.OptionCButton = New System.Windows.Forms.RadioButton()
        Me.OptionAButton = New System.Windows.Forms.RadioButton()
        Me.btnnext = New System.Windows.Forms.Button()
        Me.PrevButton = New System.Windows.Forms.Button()
        Me.lblque = New System.Windows.Forms.Label()
        Me.OptionBButton = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.CorrectMark4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorrectMark3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorrectMark2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorrectMark1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongMark4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongMark3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongMark2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongMark1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BackgroundImage = My.Resources.Resources.background_creative_alt2
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Location = New System.Drawing.Point(12, 114)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(679, 320)
        Me.Panel3.TabIndex = 7
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources._20150928230558
        Me.Panel5.Controls.Add(Me.CorrectMark4)
        Me.Panel5.Controls.Add(Me.CorrectMark3)
        Me.Panel5.Controls.Add(Me.CorrectMark2)
        Me.Panel5.Controls.Add(Me.CorrectMark1)
        Me.Panel5.Controls.Add(Me.WrongMark4)
        Me.Panel5.Controls.Add(Me.WrongMark3)
        Me.Panel5.Controls.Add(Me.WrongMark2)
        Me.Panel5.Controls.Add(Me.WrongMark1)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.TextBox1)
        Me.Panel5.Controls.Add(Me.OptionDButton)
        Me.Panel5.Controls.Add(Me.OptionCButton)
        Me.Panel5.Controls.Add(Me.OptionAButton)
        Me.Panel5.Controls.Add(Me.btnnext)
        Me.Panel5.Controls.Add(Me.PrevButton)
        Me.Panel5.Controls.Add(Me.lblque)
        Me.Panel5.Controls.Add(Me.OptionBButton)
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(669, 313)
        Me.Panel5.TabIndex = 1
        '
        'CorrectMark4
        '
        Me.CorrectMark4.BackColor = System.Drawing.Color.Transparent
        Me.CorrectMark4.BackgroundImage = My.Resources.Resources._1474534032_check1
        Me.CorrectMark4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CorrectMark4.Location = New System.Drawing.Point(75, 222)
        Me.CorrectMark4.Name = "CorrectMark4"
        Me.CorrectMark4.Size = New System.Drawing.Size(33, 33)
        Me.CorrectMark4.TabIndex = 27
        Me.CorrectMark4.TabStop = False
        Me.CorrectMark4.Visible = False
        '
        'CorrectMark3
        '
        Me.CorrectMark3.BackColor = System.Drawing.Color.Transparent
        Me.CorrectMark3.BackgroundImage = My.Resources.Resources._1474534032_check1
        Me.CorrectMark3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CorrectMark3.Location = New System.Drawing.Point(75, 186)
        Me.CorrectMark3.Name = "CorrectMark3"
        Me.CorrectMark3.Size = New System.Drawing.Size(33, 33)
        Me.CorrectMark3.TabIndex = 26
        Me.CorrectMark3.TabStop = False
        Me.CorrectMark3.Visible = False
        '
        'CorrectMark2
        '
        Me.CorrectMark2.BackColor = System.Drawing.Color.Transparent
        Me.CorrectMark2.BackgroundImage = My.Resources.Resources._1474534032_check1
        Me.CorrectMark2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CorrectMark2.Location = New System.Drawing.Point(75, 149)
        Me.CorrectMark2.Name = "CorrectMark2"
        Me.CorrectMark2.Size = New System.Drawing.Size(33, 33)
        Me.CorrectMark2.TabIndex = 25
        Me.CorrectMark2.TabStop = False
        Me.CorrectMark2.Visible = False
        '
        'CorrectMark1
        '
        Me.CorrectMark1.BackColor = System.Drawing.Color.Transparent
        Me.CorrectMark1.BackgroundImage = My.Resources.Resources._1474534032_check1
        Me.CorrectMark1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CorrectMark1.Location = New System.Drawing.Point(75, 113)
        Me.CorrectMark1.Name = "CorrectMark1"
        Me.CorrectMark1.Size = New System.Drawing.Size(33, 33)
        Me.CorrectMark1.TabIndex = 24
        Me.CorrectMark1.TabStop = False
        Me.CorrectMark1.Visible = False
        '
        'WrongMark4
        '
        Me.WrongMark4.BackColor = System.Drawing.Color.Transparent
        Me.WrongMark4.BackgroundImage = My.Resources.Resources._1474275339_close_delete
        Me.WrongMark4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WrongMark4.Location = New System.Drawing.Point(75, 224)
        Me.WrongMark4.Name = "WrongMark4"
        Me.WrongMark4.Size = New System.Drawing.Size(33, 33)
        Me.WrongMark4.TabIndex = 23
        Me.WrongMark4.TabStop = False
        Me.WrongMark4.Visible = False
        '
        'WrongMark3
        '
        Me.WrongMark3.BackColor = System.Drawing.Color.Transparent
        Me.WrongMark3.BackgroundImage = My.Resources.Resources._1474275339_close_delete
        Me.WrongMark3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WrongMark3.Location = New System.Drawing.Point(75, 188)
        Me.WrongMark3.Name = "WrongMark3"
        Me.WrongMark3.Size = New System.Drawing.Size(33, 33)
        Me.WrongMark3.TabIndex = 22
        Me.WrongMark3.TabStop = False
        Me.WrongMark3.Visible = False
        '
        'WrongMark2
        '
        Me.WrongMark2.BackColor = System.Drawing.Color.Transparent
        Me.WrongMark2.BackgroundImage = My.Resources.Resources._1474275339_close_delete
        Me.WrongMark2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WrongMark2.Location = New System.Drawing.Point(75, 151)
        Me.WrongMark2.Name = "WrongMark2"
        Me.WrongMark2.Size = New System.Drawing.Size(33, 33)
        Me.WrongMark2.TabIndex = 21
        Me.WrongMark2.TabStop = False
        Me.WrongMark2.Visible = False
        '
        'WrongMark1
        '
        Me.WrongMark1.BackColor = System.Drawing.Color.Transparent
        Me.WrongMark1.BackgroundImage = My.Resources.Resources._1474275339_close_delete
        Me.WrongMark1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WrongMark1.Location = New System.Drawing.Point(75, 115)
        Me.WrongMark1.Name = "WrongMark1"
        Me.WrongMark1.Size = New System.Drawing.Size(33, 33)
        Me.WrongMark1.TabIndex = 20
        Me.WrongMark1.TabStop = False
        Me.WrongMark1.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(580, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 19)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Jump To"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(565, 222)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 27)
        Me.TextBox1.TabIndex = 19
        '
        'OptionDButton
        '
        Me.OptionDButton.AutoSize = True
        Me.OptionDButton.BackColor = System.Drawing.Color.Transparent
        Me.OptionDButton.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionDButton.ForeColor = System.Drawing.Color.Purple
        Me.OptionDButton.Location = New System.Drawing.Point(111, 225)
        Me.OptionDButton.Name = "OptionDButton"
        Me.OptionDButton.Size = New System.Drawing.Size(136, 27)
        Me.OptionDButton.TabIndex = 3
        Me.OptionDButton.Text = "RadioButton4"
        Me.OptionDButton.UseVisualStyleBackColor = False
        '
        'OptionCButton
        '
        Me.OptionCButton.AutoSize = True
        Me.OptionCButton.BackColor = System.Drawing.Color.Transparent
        Me.OptionCButton.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCButton.ForeColor = System.Drawing.Color.Green
        Me.OptionCButton.Location = New System.Drawing.Point(111, 191)
        Me.OptionCButton.Name = "OptionCButton"
        Me.OptionCButton.Size = New System.Drawing.Size(136, 27)
        Me.OptionCButton.TabIndex = 2
        Me.OptionCButton.Text = "RadioButton3"
        Me.OptionCButton.UseVisualStyleBackColor = False
        '
        'OptionAButton
        '
        Me.OptionAButton.AutoSize = True
        Me.OptionAButton.BackColor = System.Drawing.Color.Transparent
        Me.OptionAButton.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionAButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionAButton.Location = New System.Drawing.Point(111, 117)
        Me.OptionAButton.Name = "OptionAButton"
        Me.OptionAButton.Size = New System.Drawing.Size(136, 27)
        Me.OptionAButton.TabIndex = 0
        Me.OptionAButton.Text = "RadioButton1"
        Me.OptionAButton.UseVisualStyleBackColor = False
        '
        'btnnext
        '
        Me.btnnext.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnnext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnnext.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnnext.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnext.ForeColor = System.Drawing.Color.White
        Me.btnnext.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnnext.Location = New System.Drawing.Point(375, 255)
        Me.btnnext.Name = "btnnext"
        Me.btnnext.Size = New System.Drawing.Size(142, 53)
        Me.btnnext.TabIndex = 9
        Me.btnnext.Text = "Next" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(આગળ જાઓ )"
        Me.btnnext.UseVisualStyleBackColor = False
        '
        'PrevButton
        '
        Me.PrevButton.BackColor = System.Drawing.Color.Teal
        Me.PrevButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrevButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PrevButton.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrevButton.ForeColor = System.Drawing.Color.White
        Me.PrevButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrevButton.Location = New System.Drawing.Point(523, 255)
        Me.PrevButton.Name = "PrevButton"
        Me.PrevButton.Size = New System.Drawing.Size(142, 53)
        Me.PrevButton.TabIndex = 10
        Me.PrevButton.Text = "Prev" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(પાછળ જાઓ)"
        Me.PrevButton.UseVisualStyleBackColor = False
        '
        'lblque
        '
        Me.lblque.BackColor = System.Drawing.Color.Transparent
        Me.lblque.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblque.ForeColor = System.Drawing.Color.Green
        Me.lblque.Location = New System.Drawing.Point(11, 36)
        Me.lblque.Name = "lblque"
        Me.lblque.Size = New System.Drawing.Size(654, 68)
        Me.lblque.TabIndex = 13
        Me.lblque.Text = "1).How To  Show Love ?"
        '
        'OptionBButton
        '
        Me.OptionBButton.AutoSize = True
        Me.OptionBButton.BackColor = System.Drawing.Color.Transparent
        Me.OptionBButton.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionBButton.ForeColor = System.Drawing.Color.Navy
        Me.OptionBButton.Location = New System.Drawing.Point(110, 153)
        Me.OptionBButton.Name = "OptionBButton"
        Me.OptionBButton.Size = New System.Drawing.Size(136, 27)
        Me.OptionBButton.TabIndex = 1
        Me.OptionBButton.Text = "RadioButton2"
        Me.OptionBButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(155, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 42)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Reading Question"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.close_icon
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(627, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(77, 76)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._1487250328_stock_task_recurring1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(111, 110)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ReadingQuizForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources._20150928230558
        Me.ClientSize = New System.Drawing.Size(705, 443)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ReadingQuizForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.CorrectMark4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrectMark3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrectMark2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrectMark1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongMark4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongMark3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongMark2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongMark1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OptionDButton As System.Windows.Forms.RadioButton
    Friend WithEvents OptionCButton As System.Windows.Forms.RadioButton
    Friend WithEvents OptionAButton As System.Windows.Forms.RadioButton
    Friend WithEvents btnnext As System.Windows.Forms.Button
    Friend WithEvents PrevButton As System.Windows.Forms.Button
    Friend WithEvents lblque As System.Windows.Forms.Label
    Friend WithEvents OptionBButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WrongMark4 As System.Windows.Forms.PictureBox
    Friend WithEvents WrongMark3 As System.Windows.Forms.PictureBox
    Friend WithEvents WrongMark2 As System.Windows.Forms.PictureBox
    Friend WithEvents WrongMark1 As System.Windows.Forms.PictureBox
    Friend WithEvents CorrectMark4 As System.Windows.Forms.PictureBox
    Friend WithEvents CorrectMark3 As System.Windows.Forms.PictureBox
    Friend WithEvents CorrectMark2 As System.Windows.Forms.PictureBox
    Friend WithEvents CorrectMark1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
