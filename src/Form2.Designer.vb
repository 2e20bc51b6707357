<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Away Messages")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Word Filter")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Auto Responder")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Contact Alerts")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Status Pictures")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Current Mood")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Options", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6})
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Commands and Tags")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", New System.Windows.Forms.TreeNode() {TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Changelog")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("About", New System.Windows.Forms.TreeNode() {TreeNode10})
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.comboBox4 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.textBox9 = New System.Windows.Forms.TextBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label30 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(478, 57)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TreeView1
        '
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(6, 63)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "awaymessages"
        TreeNode1.Text = "Away Messages"
        TreeNode2.Name = "wordfilter"
        TreeNode2.Text = "Word Filter"
        TreeNode3.Name = "autoresponder"
        TreeNode3.Text = "Auto Responder"
        TreeNode4.Name = "contactalerts"
        TreeNode4.Text = "Contact Alerts"
        TreeNode5.Name = "statusdp"
        TreeNode5.Text = "Status Pictures"
        TreeNode6.Name = "currentmood"
        TreeNode6.Text = "Current Mood"
        TreeNode7.Name = "options"
        TreeNode7.Text = "Options"
        TreeNode8.Name = "commandsandtags"
        TreeNode8.Text = "Commands and Tags"
        TreeNode9.Name = "help"
        TreeNode9.Text = "Help"
        TreeNode10.Name = "changelog"
        TreeNode10.Text = "Changelog"
        TreeNode11.Name = "about"
        TreeNode11.Text = "About"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode9, TreeNode11})
        Me.TreeView1.Size = New System.Drawing.Size(130, 273)
        Me.TreeView1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(395, 345)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox9)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Location = New System.Drawing.Point(142, 63)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 273)
        Me.Panel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Options"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(13, 35)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Enable IM Window Commands"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(13, 58)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Parse Tags"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(13, 81)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.TabIndex = 3
        Me.CheckBox9.Text = "Ignore Unknown Commands (send them as typed)"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(13, 104)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 4
        Me.CheckBox8.Text = "Keep a Last Said log (!lastsaid)"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(13, 127)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 5
        Me.CheckBox4.Text = "Show Options On Load"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(13, 150)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 6
        Me.CheckBox5.Text = "Show Bye Message On Shutdown"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.CheckBox6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.comboBox4)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.textBox9)
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Location = New System.Drawing.Point(0, 436)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(328, 273)
        Me.Panel2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Away Messages"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(13, 35)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 1
        Me.CheckBox6.Text = "Enable Away Message"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Send it while my status is:"
        '
        'comboBox4
        '
        Me.comboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBox4.FormattingEnabled = True
        Me.comboBox4.Items.AddRange(New Object() {"Away", "Be Right Back", "Busy", "Idle"})
        Me.comboBox4.Location = New System.Drawing.Point(163, 60)
        Me.comboBox4.Name = "comboBox4"
        Me.comboBox4.Size = New System.Drawing.Size(150, 21)
        Me.comboBox4.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Away message:"
        '
        'textBox9
        '
        Me.textBox9.Location = New System.Drawing.Point(13, 108)
        Me.textBox9.Multiline = True
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Size = New System.Drawing.Size(300, 80)
        Me.textBox9.TabIndex = 5
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(13, 200)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 6
        Me.CheckBox3.Text = "Ask to redefine it when I change to this status"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.CheckBox7)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.ListBox2)
        Me.Panel3.Controls.Add(Me.ListBox3)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.TextBox5)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.TextBox6)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Location = New System.Drawing.Point(0, 437)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(328, 273)
        Me.Panel3.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Word Filter"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(13, 30)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 1
        Me.CheckBox7.Text = "Enable Word Filter"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Words"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(165, 55)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Replacements"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(13, 71)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(145, 108)
        Me.ListBox2.TabIndex = 4
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(168, 71)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(145, 108)
        Me.ListBox3.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 185)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Add a word filter (double-click a row to remove it):"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Word:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(95, 205)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(140, 20)
        Me.TextBox5.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 234)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Replace with:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(95, 231)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(140, 20)
        Me.TextBox6.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(245, 230)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Add"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.CheckBox10)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.ListBox1)
        Me.Panel4.Controls.Add(Me.ListBox4)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Location = New System.Drawing.Point(0, 438)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(328, 273)
        Me.Panel4.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Auto Responder"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(13, 30)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 1
        Me.CheckBox10.Text = "Enable Auto Responder"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "When a contact says"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(165, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Reply with"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(13, 71)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(145, 108)
        Me.ListBox1.TabIndex = 4
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(168, 71)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(145, 108)
        Me.ListBox4.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 185)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Add an auto response (double-click a row to remove it):"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Contact says:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(95, 205)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(140, 20)
        Me.TextBox2.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 234)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Reply:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(95, 231)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(140, 20)
        Me.TextBox1.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(245, 230)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Add"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.ListBox5)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.TextBox3)
        Me.Panel5.Location = New System.Drawing.Point(0, 439)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(328, 273)
        Me.Panel5.TabIndex = 6
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Help"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Topics:"
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Items.AddRange(New Object() {"Commands", "Tags", "Auto Responder", "Away Message", "Word Filter", "Last Said", "Current Mood"})
        Me.ListBox5.Location = New System.Drawing.Point(13, 46)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(120, 212)
        Me.ListBox5.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(140, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Help:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(143, 46)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(170, 212)
        Me.TextBox3.TabIndex = 4
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Controls.Add(Me.ListBox6)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.TextBox8)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Controls.Add(Me.TextBox7)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.TextBox4)
        Me.Panel6.Location = New System.Drawing.Point(0, 440)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(328, 273)
        Me.Panel6.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Commands and Tags"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "All Commands:"
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Items.AddRange(New Object() {"(!N)", "(!T)", "(!D)", "(!M)", "(!PSM)", "(!NP)", "(!MP)", "(!MYPSM)", "(!ROLL)", "(!S)", "(!SP)", "!menu", "!action", "!google", "!nudge", "!!", "!online", "!away", "!busy", "!brb", "!lunch", "!phone", "!psm", "!awaymsg", "!about", "!repeat", "!lastsaid", "!leet", "!roll", "!reverse", "!slap", "!slap <object>", "!encode", "!decode", "!8ball"})
        Me.ListBox6.Location = New System.Drawing.Point(13, 46)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(120, 212)
        Me.ListBox6.Sorted = True
        Me.ListBox6.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(140, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Type:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(143, 46)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(170, 20)
        Me.TextBox8.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(140, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Explanation:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(143, 88)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(170, 40)
        Me.TextBox7.TabIndex = 6
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(140, 134)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "Example:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(143, 150)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(170, 108)
        Me.TextBox4.TabIndex = 8
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label32)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.Label33)
        Me.Panel7.Controls.Add(Me.Label29)
        Me.Panel7.Controls.Add(Me.LinkLabel1)
        Me.Panel7.Controls.Add(Me.Label30)
        Me.Panel7.Controls.Add(Me.LinkLabel2)
        Me.Panel7.Location = New System.Drawing.Point(0, 441)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(328, 273)
        Me.Panel7.TabIndex = 8
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Messenger Fusion"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label35.Location = New System.Drawing.Point(13, 50)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Messenger Fusion Version"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(13, 68)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "(Click the version for the changelog)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 100)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Home page:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 116)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.addinhome.example"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 142)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Design:"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(13, 158)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabIndex = 6
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.designstudio.example"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Controls.Add(Me.TextBox10)
        Me.Panel8.Location = New System.Drawing.Point(0, 442)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(328, 273)
        Me.Panel8.TabIndex = 9
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(10, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Changelog"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(13, 30)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox10.Size = New System.Drawing.Size(300, 228)
        Me.TextBox10.TabIndex = 1
        Me.TextBox10.Text = "Version 1.42" & vbCrLf & _
            "- New options window with a page for each feature" & vbCrLf & _
            "- Contact alerts when a contact goes offline" & vbCrLf & _
            "- Status display pictures and current mood" & vbCrLf & _
            "- Last Said conversation log" & vbCrLf & _
            "- New commands: !lastsaid, !repeat, !leet, !roll, !8ball, !reverse, !encode, !decode, !slap, !about" & vbCrLf & _
            "- New tags: (!ROLL), (!S), (!SP)"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Controls.Add(Me.CheckBox11)
        Me.Panel9.Controls.Add(Me.Label37)
        Me.Panel9.Controls.Add(Me.ListBox7)
        Me.Panel9.Controls.Add(Me.Label39)
        Me.Panel9.Controls.Add(Me.PictureBox16)
        Me.Panel9.Controls.Add(Me.CheckBox12)
        Me.Panel9.Location = New System.Drawing.Point(0, 442)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(328, 273)
        Me.Panel9.TabIndex = 10
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Status Display Pictures"
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(13, 30)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 1
        Me.CheckBox11.Text = "Change my display picture with my status"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 55)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Status:"
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Items.AddRange(New Object() {"Online", "Away", "Busy", "Be Right Back", "Out To Lunch", "On The Phone"})
        Me.ListBox7.Location = New System.Drawing.Point(13, 71)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(140, 95)
        Me.ListBox7.TabIndex = 3
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(165, 55)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Display picture:"
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(168, 71)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 5
        Me.PictureBox16.TabStop = False
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(13, 180)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 6
        Me.CheckBox12.Text = "Use this picture for the selected status"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label46)
        Me.Panel10.Controls.Add(Me.CheckBox13)
        Me.Panel10.Controls.Add(Me.Label38)
        Me.Panel10.Controls.Add(Me.RadioButton1)
        Me.Panel10.Controls.Add(Me.RadioButton2)
        Me.Panel10.Controls.Add(Me.RadioButton3)
        Me.Panel10.Controls.Add(Me.Label41)
        Me.Panel10.Controls.Add(Me.TextBox11)
        Me.Panel10.Controls.Add(Me.Label42)
        Me.Panel10.Location = New System.Drawing.Point(0, 442)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(328, 273)
        Me.Panel10.TabIndex = 11
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(10, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Contact Alerts"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(13, 30)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 1
        Me.CheckBox13.Text = "Alert me when a contact goes offline"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(10, 58)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Alert style:"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(13, 76)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Messenger toast"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(13, 99)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Halflife style"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(13, 122)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 5
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Message box"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(10, 152)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "Alert text:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(13, 168)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(300, 20)
        Me.TextBox11.TabIndex = 7
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 194)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "{0} is the contact's email and {1} the contact's name"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label44)
        Me.Panel11.Controls.Add(Me.CheckBox15)
        Me.Panel11.Controls.Add(Me.Label45)
        Me.Panel11.Controls.Add(Me.ListBox8)
        Me.Panel11.Controls.Add(Me.Label48)
        Me.Panel11.Controls.Add(Me.PictureBox18)
        Me.Panel11.Controls.Add(Me.Label47)
        Me.Panel11.Controls.Add(Me.TextBox13)
        Me.Panel11.Controls.Add(Me.CheckBox14)
        Me.Panel11.Controls.Add(Me.CheckBox16)
        Me.Panel11.Controls.Add(Me.Label49)
        Me.Panel11.Controls.Add(Me.TextBox12)
        Me.Panel11.Location = New System.Drawing.Point(0, 442)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(328, 273)
        Me.Panel11.TabIndex = 12
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(10, 8)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Current Mood"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(13, 30)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.TabIndex = 1
        Me.CheckBox15.Text = "Enable Current Mood"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 55)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Mood:"
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Items.AddRange(New Object() {"Happy", "Sad", "Angry", "Confused"})
        Me.ListBox8.Location = New System.Drawing.Point(13, 71)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(140, 69)
        Me.ListBox8.TabIndex = 3
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(165, 55)
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "Display picture:"
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(168, 71)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 5
        Me.PictureBox18.TabStop = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 148)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "Emoticon:"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(75, 145)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(50, 20)
        Me.TextBox13.TabIndex = 7
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(13, 175)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.TabIndex = 8
        Me.CheckBox14.Text = "Change my display picture"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(13, 198)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.TabIndex = 9
        Me.CheckBox16.Text = "Change my personal message"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(10, 226)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "Personal message:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(125, 223)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(188, 20)
        Me.TextBox12.TabIndex = 11
        '
        'Form2
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(478, 385)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Messenger Fusion Options"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents Panel1 As Panel
    Private WithEvents CheckBox1 As CheckBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Private WithEvents CheckBox2 As CheckBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Private WithEvents comboBox4 As ComboBox
    Friend WithEvents CheckBox3 As CheckBox
    Public WithEvents textBox9 As TextBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents ListBox4 As ListBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label26 As Label
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents ListBox5 As ListBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label24 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents PictureBox10 As PictureBox
    Private WithEvents ListBox6 As ListBox
    Private WithEvents TextBox4 As TextBox
    Private WithEvents TextBox7 As TextBox
    Private WithEvents TextBox8 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
