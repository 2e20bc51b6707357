<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.label10 = New System.Windows.Forms.Label
        Me.label9 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.listBox1 = New System.Windows.Forms.ListBox
        Me.textBox3 = New System.Windows.Forms.TextBox
        Me.textBox2 = New System.Windows.Forms.TextBox
        Me.Commands = New System.Windows.Forms.TabPage
        Me.textBox1 = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.About = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.label7 = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.checkBox6 = New System.Windows.Forms.CheckBox
        Me.groupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.checkBox3 = New System.Windows.Forms.CheckBox
        Me.comboBox4 = New System.Windows.Forms.ComboBox
        Me.textBox9 = New System.Windows.Forms.TextBox
        Me.groupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.label19 = New System.Windows.Forms.Label
        Me.checkBox4 = New System.Windows.Forms.CheckBox
        Me.label20 = New System.Windows.Forms.Label
        Me.General = New System.Windows.Forms.TabPage
        Me.tabControl1 = New System.Windows.Forms.TabControl
        Me.WordFilter = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.AutoResonder = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.Commands.SuspendLayout()
        Me.About.SuspendLayout()
        Me.groupBox3.SuspendLayout()
        Me.groupBox5.SuspendLayout()
        Me.General.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.WordFilter.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.AutoResonder.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(11, 205)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(268, 13)
        Me.label10.TabIndex = 5
        Me.label10.Text = "Pixel (bots.example), Robin (fans.example), Casey, DanaLee"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label9.Location = New System.Drawing.Point(11, 189)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(57, 16)
        Me.label9.TabIndex = 4
        Me.label9.Text = "Credits"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(152, 83)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(65, 13)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Explanation:"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(152, 34)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(34, 13)
        Me.label2.TabIndex = 3
        Me.label2.Text = "Type:"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(11, 165)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(166, 13)
        Me.label8.TabIndex = 3
        Me.label8.Text = "Jordan Pike (Quill), Falcon™"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(3, 18)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(76, 13)
        Me.label1.TabIndex = 2
        Me.label1.Text = "All Commands:"
        '
        'listBox1
        '
        Me.listBox1.FormattingEnabled = True
        Me.listBox1.Location = New System.Drawing.Point(7, 34)
        Me.listBox1.Name = "listBox1"
        Me.listBox1.Size = New System.Drawing.Size(142, 225)
        Me.listBox1.TabIndex = 0
        '
        'textBox3
        '
        Me.textBox3.Location = New System.Drawing.Point(155, 171)
        Me.textBox3.Multiline = True
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New System.Drawing.Size(268, 88)
        Me.textBox3.TabIndex = 8
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(155, 99)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(268, 42)
        Me.textBox2.TabIndex = 7
        '
        'Commands
        '
        Me.Commands.Controls.Add(Me.listBox1)
        Me.Commands.Controls.Add(Me.textBox3)
        Me.Commands.Controls.Add(Me.textBox2)
        Me.Commands.Controls.Add(Me.textBox1)
        Me.Commands.Controls.Add(Me.label4)
        Me.Commands.Controls.Add(Me.label3)
        Me.Commands.Controls.Add(Me.label2)
        Me.Commands.Controls.Add(Me.label1)
        Me.Commands.Location = New System.Drawing.Point(4, 22)
        Me.Commands.Name = "Commands"
        Me.Commands.Padding = New System.Windows.Forms.Padding(3)
        Me.Commands.Size = New System.Drawing.Size(451, 280)
        Me.Commands.TabIndex = 1
        Me.Commands.Text = "IM Commands"
        Me.Commands.UseVisualStyleBackColor = True
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(155, 50)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(268, 20)
        Me.textBox1.TabIndex = 6
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(152, 155)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(50, 13)
        Me.label4.TabIndex = 5
        Me.label4.Text = "Example:"
        '
        'About
        '
        Me.About.Controls.Add(Me.Label15)
        Me.About.Controls.Add(Me.Label14)
        Me.About.Controls.Add(Me.Label13)
        Me.About.Controls.Add(Me.label10)
        Me.About.Controls.Add(Me.label9)
        Me.About.Controls.Add(Me.label8)
        Me.About.Controls.Add(Me.label7)
        Me.About.Controls.Add(Me.label6)
        Me.About.Controls.Add(Me.label5)
        Me.About.Location = New System.Drawing.Point(4, 22)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(451, 280)
        Me.About.TabIndex = 2
        Me.About.Text = "About"
        Me.About.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(302, 250)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "(Click Here For ChangeLog)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(346, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Version: 1.2 BETA"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(446, 56)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Messenger Fusion"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label7.Location = New System.Drawing.Point(10, 149)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(179, 16)
        Me.label7.TabIndex = 2
        Me.label7.Text = "Messenger Fusion Team"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(11, 115)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(124, 13)
        Me.label6.TabIndex = 1
        Me.label6.Text = "Jordan Pike (Quill)"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label5.Location = New System.Drawing.Point(11, 99)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(85, 16)
        Me.label5.TabIndex = 0
        Me.label5.Text = "Created By"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(365, 306)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'checkBox6
        '
        Me.checkBox6.AutoSize = True
        Me.checkBox6.Location = New System.Drawing.Point(9, 51)
        Me.checkBox6.Name = "checkBox6"
        Me.checkBox6.Size = New System.Drawing.Size(80, 17)
        Me.checkBox6.TabIndex = 2
        Me.checkBox6.Text = "Parse Tags"
        Me.checkBox6.UseVisualStyleBackColor = True
        '
        'groupBox3
        '
        Me.groupBox3.Controls.Add(Me.CheckBox15)
        Me.groupBox3.Controls.Add(Me.CheckBox7)
        Me.groupBox3.Controls.Add(Me.checkBox6)
        Me.groupBox3.Controls.Add(Me.checkBox3)
        Me.groupBox3.Location = New System.Drawing.Point(3, 167)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(445, 110)
        Me.groupBox3.TabIndex = 3
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "Messenger Fusion"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(9, 74)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox7.TabIndex = 3
        Me.CheckBox7.Text = "Show Options On Load"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'checkBox3
        '
        Me.checkBox3.AutoSize = True
        Me.checkBox3.Location = New System.Drawing.Point(9, 28)
        Me.checkBox3.Name = "checkBox3"
        Me.checkBox3.Size = New System.Drawing.Size(171, 17)
        Me.checkBox3.TabIndex = 0
        Me.checkBox3.Text = "Enable IM Window Commands"
        Me.checkBox3.UseVisualStyleBackColor = True
        '
        'comboBox4
        '
        Me.comboBox4.FormattingEnabled = True
        Me.comboBox4.Items.AddRange(New Object() {"Away", "Be Right Back", "Busy", "Idle"})
        Me.comboBox4.Location = New System.Drawing.Point(290, 36)
        Me.comboBox4.Name = "comboBox4"
        Me.comboBox4.Size = New System.Drawing.Size(147, 21)
        Me.comboBox4.TabIndex = 3
        Me.comboBox4.Text = "Away"
        '
        'textBox9
        '
        Me.textBox9.Location = New System.Drawing.Point(6, 85)
        Me.textBox9.Multiline = True
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Size = New System.Drawing.Size(431, 65)
        Me.textBox9.TabIndex = 2
        '
        'groupBox5
        '
        Me.groupBox5.Controls.Add(Me.CheckBox2)
        Me.groupBox5.Controls.Add(Me.comboBox4)
        Me.groupBox5.Controls.Add(Me.textBox9)
        Me.groupBox5.Controls.Add(Me.label19)
        Me.groupBox5.Controls.Add(Me.checkBox4)
        Me.groupBox5.Controls.Add(Me.label20)
        Me.groupBox5.Location = New System.Drawing.Point(3, 5)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(445, 156)
        Me.groupBox5.TabIndex = 2
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Away Messages"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(6, 42)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(237, 17)
        Me.CheckBox2.TabIndex = 5
        Me.CheckBox2.Text = "Ask To Redefine Settings On Status Change"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(287, 20)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(40, 13)
        Me.label19.TabIndex = 4
        Me.label19.Text = "Status:"
        '
        'checkBox4
        '
        Me.checkBox4.AutoSize = True
        Me.checkBox4.Location = New System.Drawing.Point(6, 19)
        Me.checkBox4.Name = "checkBox4"
        Me.checkBox4.Size = New System.Drawing.Size(156, 17)
        Me.checkBox4.TabIndex = 1
        Me.checkBox4.Text = "Allow Auto Away Messages"
        Me.checkBox4.UseVisualStyleBackColor = True
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(6, 69)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(97, 13)
        Me.label20.TabIndex = 0
        Me.label20.Text = "Message To Send:"
        '
        'General
        '
        Me.General.Controls.Add(Me.groupBox3)
        Me.General.Controls.Add(Me.groupBox5)
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Size = New System.Drawing.Size(451, 280)
        Me.General.TabIndex = 5
        Me.General.Text = "General"
        Me.General.UseVisualStyleBackColor = True
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.General)
        Me.tabControl1.Controls.Add(Me.WordFilter)
        Me.tabControl1.Controls.Add(Me.AutoResonder)
        Me.tabControl1.Controls.Add(Me.Commands)
        Me.tabControl1.Controls.Add(Me.About)
        Me.tabControl1.Location = New System.Drawing.Point(-3, -1)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(459, 306)
        Me.tabControl1.TabIndex = 6
        '
        'WordFilter
        '
        Me.WordFilter.Controls.Add(Me.GroupBox1)
        Me.WordFilter.Location = New System.Drawing.Point(4, 22)
        Me.WordFilter.Name = "WordFilter"
        Me.WordFilter.Size = New System.Drawing.Size(451, 280)
        Me.WordFilter.TabIndex = 6
        Me.WordFilter.Text = "Word Filter"
        Me.WordFilter.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.ListBox2)
        Me.GroupBox1.Controls.Add(Me.ListBox3)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(445, 258)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Word Filter"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Location = New System.Drawing.Point(292, 82)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(145, 147)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Add New Word Filter"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 13)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Text:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(9, 42)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(128, 20)
        Me.TextBox5.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Replace With:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(9, 81)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(128, 20)
        Me.TextBox6.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(36, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 19)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(73, 232)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(132, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "(Double Click To Remove)"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(113, 17)
        Me.CheckBox5.TabIndex = 9
        Me.CheckBox5.Text = "Enable Word Filter"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(6, 82)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(130, 147)
        Me.ListBox2.TabIndex = 0
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(142, 82)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(130, 147)
        Me.ListBox3.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(139, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Changed To:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Sent:"
        '
        'AutoResonder
        '
        Me.AutoResonder.Controls.Add(Me.GroupBox4)
        Me.AutoResonder.Location = New System.Drawing.Point(4, 22)
        Me.AutoResonder.Name = "AutoResonder"
        Me.AutoResonder.Size = New System.Drawing.Size(451, 280)
        Me.AutoResonder.TabIndex = 7
        Me.AutoResonder.Text = "Auto Resonder"
        Me.AutoResonder.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListBox7)
        Me.GroupBox4.Controls.Add(Me.ListBox8)
        Me.GroupBox4.Controls.Add(Me.GroupBox11)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.CheckBox14)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(445, 270)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Auto Responder"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox15)
        Me.GroupBox11.Controls.Add(Me.TextBox14)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.Controls.Add(Me.Label46)
        Me.GroupBox11.Controls.Add(Me.Button4)
        Me.GroupBox11.Location = New System.Drawing.Point(291, 84)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(145, 147)
        Me.GroupBox11.TabIndex = 14
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Add New Responder"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 13)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "Recieved:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(9, 42)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(128, 20)
        Me.TextBox14.TabIndex = 4
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 65)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(62, 13)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "Reply With:"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(9, 81)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(128, 20)
        Me.TextBox15.TabIndex = 5
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(36, 107)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(74, 19)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Add"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(72, 234)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(132, 13)
        Me.Label47.TabIndex = 13
        Me.Label47.Text = "(Double Click To Remove)"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(9, 24)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(144, 17)
        Me.CheckBox14.TabIndex = 12
        Me.CheckBox14.Text = "Enable Auto Responding"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(6, 87)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(130, 147)
        Me.ListBox7.TabIndex = 4
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(142, 87)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(130, 147)
        Me.ListBox8.TabIndex = 5
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(139, 71)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(62, 13)
        Me.Label43.TabIndex = 7
        Me.Label43.Text = "Reply With:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 71)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 13)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "Recieved:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Away", "Be Right Back", "Busy", "Idle"})
        Me.ComboBox1.Location = New System.Drawing.Point(301, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(116, 21)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = "Away"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(6, 59)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(411, 46)
        Me.TextBox4.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(255, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Status:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(156, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Allow Auto Away Messages"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Message To Send:"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(451, 280)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox8)
        Me.GroupBox6.Controls.Add(Me.CheckBox9)
        Me.GroupBox6.Controls.Add(Me.CheckBox10)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 175)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(422, 85)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Messenger Fusion"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(270, 28)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox8.TabIndex = 3
        Me.CheckBox8.Text = "Show Options On Load"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(9, 51)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox9.TabIndex = 2
        Me.CheckBox9.Text = "Parse Tags"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(9, 28)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(171, 17)
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.Text = "Enable IM Window Commands"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox11)
        Me.GroupBox7.Controls.Add(Me.ComboBox2)
        Me.GroupBox7.Controls.Add(Me.TextBox7)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.CheckBox12)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 13)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(423, 156)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Away Messages"
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(6, 42)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(196, 17)
        Me.CheckBox11.TabIndex = 5
        Me.CheckBox11.Text = "Ask To Redefine On Status Change"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Away", "Be Right Back", "Busy", "Idle"})
        Me.ComboBox2.Location = New System.Drawing.Point(290, 36)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(116, 21)
        Me.ComboBox2.TabIndex = 3
        Me.ComboBox2.Text = "Away"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 85)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(411, 65)
        Me.TextBox7.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(287, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Status:"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(156, 17)
        Me.CheckBox12.TabIndex = 1
        Me.CheckBox12.Text = "Allow Auto Away Messages"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 69)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(97, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Message To Send:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(451, 280)
        Me.TabPage2.TabIndex = 6
        Me.TabPage2.Text = "Word Filter"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.CheckBox13)
        Me.GroupBox8.Controls.Add(Me.ListBox4)
        Me.GroupBox8.Controls.Add(Me.ListBox5)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(445, 258)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Word Filter"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.TextBox8)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.TextBox10)
        Me.GroupBox9.Controls.Add(Me.Button3)
        Me.GroupBox9.Location = New System.Drawing.Point(292, 82)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(145, 147)
        Me.GroupBox9.TabIndex = 11
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Add New Word Filter"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Text:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(9, 42)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(128, 20)
        Me.TextBox8.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 65)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Replace With:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(9, 81)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(128, 20)
        Me.TextBox10.TabIndex = 5
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(36, 107)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(74, 19)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Add"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(73, 232)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(132, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "(Double Click To Remove)"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(113, 17)
        Me.CheckBox13.TabIndex = 9
        Me.CheckBox13.Text = "Enable Word Filter"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(6, 82)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(130, 147)
        Me.ListBox4.TabIndex = 0
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(142, 82)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(130, 147)
        Me.ListBox5.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(139, 66)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 13)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Changed To:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 66)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Sent:"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(451, 280)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.Text = "Auto Resonder"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(445, 270)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Auto Responder"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ListBox6)
        Me.TabPage4.Controls.Add(Me.TextBox11)
        Me.TabPage4.Controls.Add(Me.TextBox12)
        Me.TabPage4.Controls.Add(Me.TextBox13)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(451, 280)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "IM Commands"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(7, 34)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(142, 225)
        Me.ListBox6.TabIndex = 0
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(155, 171)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(268, 88)
        Me.TextBox11.TabIndex = 8
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(155, 99)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(268, 42)
        Me.TextBox12.TabIndex = 7
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(155, 50)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(268, 20)
        Me.TextBox13.TabIndex = 6
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(152, 155)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 13)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Example:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(152, 83)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 13)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Explanation:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(152, 34)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 13)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Type:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(3, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(76, 13)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "All Commands:"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(451, 280)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "About"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(302, 250)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(138, 13)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "(Click Here For ChangeLog)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(346, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(94, 13)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "Version: 1.2 BETA"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(446, 56)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "Messenger Fusion"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(11, 205)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(268, 13)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "Pixel (bots.example), Robin (fans.example), Casey, DanaLee"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(11, 189)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 16)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Credits"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(11, 165)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(166, 13)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "Jordan Pike (Quill), Falcon™"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(10, 149)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(179, 16)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "Messenger Fusion Team"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(11, 115)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(124, 13)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Jordan Pike (Quill)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(11, 99)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 16)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Created By"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(249, 28)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(188, 17)
        Me.CheckBox15.TabIndex = 4
        Me.CheckBox15.Text = "Show Bye Message On Shutdown"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(453, 331)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.tabControl1)
        Me.Name = "Form1"
        Me.Text = "Messenger Fusion"
        Me.Commands.ResumeLayout(False)
        Me.Commands.PerformLayout()
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox3.PerformLayout()
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        Me.General.ResumeLayout(False)
        Me.tabControl1.ResumeLayout(False)
        Me.WordFilter.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.AutoResonder.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents listBox1 As System.Windows.Forms.ListBox
    Private WithEvents textBox3 As System.Windows.Forms.TextBox
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents Commands As System.Windows.Forms.TabPage
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents About As System.Windows.Forms.TabPage
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents Button2 As System.Windows.Forms.Button
    Private WithEvents checkBox6 As System.Windows.Forms.CheckBox
    Private WithEvents groupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents checkBox3 As System.Windows.Forms.CheckBox
    Private WithEvents comboBox4 As System.Windows.Forms.ComboBox
    Public WithEvents textBox9 As System.Windows.Forms.TextBox
    Private WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents label19 As System.Windows.Forms.Label
    Friend WithEvents checkBox4 As System.Windows.Forms.CheckBox
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents General As System.Windows.Forms.TabPage
    Private WithEvents tabControl1 As System.Windows.Forms.TabControl
    Private WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox4 As System.Windows.Forms.TextBox
    Private WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Private WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents WordFilter As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents AutoResonder As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Private WithEvents TabPage1 As System.Windows.Forms.TabPage
    Private WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Private WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Private WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox7 As System.Windows.Forms.TextBox
    Private WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Private WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Private WithEvents TabPage4 As System.Windows.Forms.TabPage
    Private WithEvents ListBox6 As System.Windows.Forms.ListBox
    Private WithEvents TextBox11 As System.Windows.Forms.TextBox
    Private WithEvents TextBox12 As System.Windows.Forms.TextBox
    Private WithEvents TextBox13 As System.Windows.Forms.TextBox
    Private WithEvents Label30 As System.Windows.Forms.Label
    Private WithEvents Label31 As System.Windows.Forms.Label
    Private WithEvents Label32 As System.Windows.Forms.Label
    Private WithEvents Label33 As System.Windows.Forms.Label
    Private WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Private WithEvents Label37 As System.Windows.Forms.Label
    Private WithEvents Label38 As System.Windows.Forms.Label
    Private WithEvents Label39 As System.Windows.Forms.Label
    Private WithEvents Label40 As System.Windows.Forms.Label
    Private WithEvents Label41 As System.Windows.Forms.Label
    Private WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox

End Class
