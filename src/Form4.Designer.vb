Partial Class Form4
	Inherits System.Windows.Forms.Form
    Private listView1 As System.Windows.Forms.ListView
    Private menuStrip1 As System.Windows.Forms.MenuStrip
    Private toolStrip1 As System.Windows.Forms.ToolStrip
    Private listView2 As System.Windows.Forms.ListView
    Private toolStrip2 As System.Windows.Forms.ToolStrip
    Private splitter1 As System.Windows.Forms.Splitter
    Private toolStrip3 As System.Windows.Forms.ToolStrip
    Private radioButton1 As System.Windows.Forms.RadioButton
    Private timer1 As System.Windows.Forms.Timer
    Private toolStrip4 As System.Windows.Forms.ToolStrip
    Private pictureBox1 As System.Windows.Forms.PictureBox
    Private listBox1 As System.Windows.Forms.ListBox
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private domainUpDown1 As System.Windows.Forms.DomainUpDown
    Private hScrollBar1 As System.Windows.Forms.HScrollBar
    Private domainUpDown2 As System.Windows.Forms.DomainUpDown
    Private comboBox1 As System.Windows.Forms.ComboBox
    Private richTextBox1 As System.Windows.Forms.RichTextBox
    Private components As System.ComponentModel.IContainer = Nothing

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Me.listView1 = New System.Windows.Forms.ListView()
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.listView2 = New System.Windows.Forms.ListView()
        Me.toolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.splitter1 = New System.Windows.Forms.Splitter()
        Me.toolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.radioButton1 = New System.Windows.Forms.RadioButton()
        Me.components = New System.ComponentModel.Container()
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.toolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.listBox1 = New System.Windows.Forms.ListBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.domainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.hScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.domainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.comboBox1 = New System.Windows.Forms.ComboBox()
        Me.richTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        ' 
        ' listView1
        ' 
        Me.listView1.Location = New System.Drawing.Point(166, 129)
        Me.listView1.Name = "listView1"
        Me.listView1.Size = New System.Drawing.Size(121, 97)
        Me.listView1.TabIndex = 52
        Me.listView1.UseCompatibleStateImageBehavior = False
        ' 
        ' menuStrip1
        ' 
        Me.menuStrip1.Location = New System.Drawing.Point(174, 171)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.menuStrip1.TabIndex = 53
        Me.menuStrip1.Text = "menuStrip1"
        ' 
        ' toolStrip1
        ' 
        Me.toolStrip1.Location = New System.Drawing.Point(156, 193)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.Size = New System.Drawing.Size(284, 25)
        Me.toolStrip1.TabIndex = 54
        Me.toolStrip1.Text = "toolStrip1"
        ' 
        ' listView2
        ' 
        Me.listView2.Location = New System.Drawing.Point(68, 75)
        Me.listView2.Name = "listView2"
        Me.listView2.Size = New System.Drawing.Size(121, 97)
        Me.listView2.TabIndex = 55
        Me.listView2.UseCompatibleStateImageBehavior = False
        ' 
        ' toolStrip2
        ' 
        Me.toolStrip2.Location = New System.Drawing.Point(57, 112)
        Me.toolStrip2.Name = "toolStrip2"
        Me.toolStrip2.Size = New System.Drawing.Size(284, 25)
        Me.toolStrip2.TabIndex = 56
        Me.toolStrip2.Text = "toolStrip2"
        ' 
        ' splitter1
        ' 
        Me.splitter1.Location = New System.Drawing.Point(164, 55)
        Me.splitter1.Name = "splitter1"
        Me.splitter1.Size = New System.Drawing.Size(3, 68)
        Me.splitter1.TabIndex = 57
        Me.splitter1.TabStop = False
        ' 
        ' toolStrip3
        ' 
        Me.toolStrip3.Location = New System.Drawing.Point(73, 132)
        Me.toolStrip3.Name = "toolStrip3"
        Me.toolStrip3.Size = New System.Drawing.Size(284, 25)
        Me.toolStrip3.TabIndex = 58
        Me.toolStrip3.Text = "toolStrip3"
        ' 
        ' radioButton1
        ' 
        Me.radioButton1.AutoSize = True
        Me.radioButton1.Location = New System.Drawing.Point(16, 20)
        Me.radioButton1.Name = "radioButton1"
        Me.radioButton1.Size = New System.Drawing.Size(85, 17)
        Me.radioButton1.TabIndex = 59
        Me.radioButton1.TabStop = True
        Me.radioButton1.Text = "radioButton1"
        Me.radioButton1.UseVisualStyleBackColor = True
        ' 
        ' toolStrip4
        ' 
        Me.toolStrip4.Location = New System.Drawing.Point(16, 168)
        Me.toolStrip4.Name = "toolStrip4"
        Me.toolStrip4.Size = New System.Drawing.Size(284, 25)
        Me.toolStrip4.TabIndex = 60
        Me.toolStrip4.Text = "toolStrip4"
        ' 
        ' pictureBox1
        ' 
        Me.pictureBox1.Location = New System.Drawing.Point(173, 108)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.pictureBox1.TabIndex = 61
        Me.pictureBox1.TabStop = False
        ' 
        ' listBox1
        ' 
        Me.listBox1.FormattingEnabled = True
        Me.listBox1.Location = New System.Drawing.Point(12, 85)
        Me.listBox1.Name = "listBox1"
        Me.listBox1.Size = New System.Drawing.Size(120, 95)
        Me.listBox1.TabIndex = 62
        ' 
        ' groupBox1
        ' 
        Me.groupBox1.Location = New System.Drawing.Point(53, 138)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(200, 100)
        Me.groupBox1.TabIndex = 63
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "groupBox1"
        ' 
        ' domainUpDown1
        ' 
        Me.domainUpDown1.Location = New System.Drawing.Point(152, 59)
        Me.domainUpDown1.Name = "domainUpDown1"
        Me.domainUpDown1.Size = New System.Drawing.Size(120, 20)
        Me.domainUpDown1.TabIndex = 64
        Me.domainUpDown1.Text = "domainUpDown1"
        ' 
        ' hScrollBar1
        ' 
        Me.hScrollBar1.Location = New System.Drawing.Point(41, 125)
        Me.hScrollBar1.Name = "hScrollBar1"
        Me.hScrollBar1.Size = New System.Drawing.Size(80, 17)
        Me.hScrollBar1.TabIndex = 65
        ' 
        ' domainUpDown2
        ' 
        Me.domainUpDown2.Location = New System.Drawing.Point(185, 148)
        Me.domainUpDown2.Name = "domainUpDown2"
        Me.domainUpDown2.Size = New System.Drawing.Size(120, 20)
        Me.domainUpDown2.TabIndex = 66
        Me.domainUpDown2.Text = "domainUpDown2"
        ' 
        ' comboBox1
        ' 
        Me.comboBox1.FormattingEnabled = True
        Me.comboBox1.Location = New System.Drawing.Point(125, 29)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(121, 21)
        Me.comboBox1.TabIndex = 67
        ' 
        ' richTextBox1
        ' 
        Me.richTextBox1.Location = New System.Drawing.Point(110, 173)
        Me.richTextBox1.Name = "richTextBox1"
        Me.richTextBox1.Size = New System.Drawing.Size(100, 96)
        Me.richTextBox1.TabIndex = 68
        Me.richTextBox1.Text = ""
        ' 
        ' Form4
        ' 
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0F, 13.0F)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.listView1)
        Me.Controls.Add(Me.menuStrip1)
        Me.MainMenuStrip = Me.menuStrip1
        Me.Controls.Add(Me.toolStrip1)
        Me.Controls.Add(Me.listView2)
        Me.Controls.Add(Me.toolStrip2)
        Me.Controls.Add(Me.splitter1)
        Me.Controls.Add(Me.toolStrip3)
        Me.Controls.Add(Me.radioButton1)
        Me.Controls.Add(Me.toolStrip4)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.listBox1)
        Me.Controls.Add(Me.groupBox1)
        Me.groupBox1.ResumeLayout(False)
        Me.Controls.Add(Me.domainUpDown1)
        Me.Controls.Add(Me.hScrollBar1)
        Me.Controls.Add(Me.domainUpDown2)
        Me.Controls.Add(Me.comboBox1)
        Me.Controls.Add(Me.richTextBox1)
        Me.Name = "Form4"
        Me.Text = "Form4"
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
