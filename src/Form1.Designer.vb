<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtWinUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWinPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtWinPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtWinUserName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtWinPassword = New System.Windows.Forms.TextBox()
        Me.txtWinPassword2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.WindowsOSK = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox10,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button1.Location = New System.Drawing.Point(19, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(344, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Create a new Windows Kiosk user account"
        Me.Button1.UseVisualStyleBackColor = false
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox1.Location = New System.Drawing.Point(19, 55)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(158, 26)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "Zalsarix"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox2.Location = New System.Drawing.Point(213, 55)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(145, 26)
        Me.TextBox2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(15, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "New Kiosk user name"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(209, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Kiosk user password"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(307, 346)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(255, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "All rights reserved - talrafen 2016"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button2.Location = New System.Drawing.Point(19, 145)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(344, 40)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Make the Windows Kiosk user an Administrator"
        Me.Button2.UseVisualStyleBackColor = false
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button3.Location = New System.Drawing.Point(19, 192)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(344, 40)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Make the Windows Kiosk user a Standard User"
        Me.Button3.UseVisualStyleBackColor = false
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button4.Location = New System.Drawing.Point(19, 239)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(344, 40)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Delete the Windows Kiosk user account"
        Me.Button4.UseVisualStyleBackColor = false
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox3.Location = New System.Drawing.Point(20, 40)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = true
        Me.TextBox3.Size = New System.Drawing.Size(145, 26)
        Me.TextBox3.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(17, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Current user name"
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(196, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Current user group"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox4.Location = New System.Drawing.Point(199, 40)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = true
        Me.TextBox4.Size = New System.Drawing.Size(145, 26)
        Me.TextBox4.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(192, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 20)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Windows User"
        '
        'txtWinUserName
        '
        Me.txtWinUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtWinUserName.Location = New System.Drawing.Point(338, 53)
        Me.txtWinUserName.Name = "txtWinUserName"
        Me.txtWinUserName.Size = New System.Drawing.Size(271, 26)
        Me.txtWinUserName.TabIndex = 18
        Me.txtWinUserName.Text = "Zalsarix"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(192, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 20)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Password"
        '
        'txtWinPassword
        '
        Me.txtWinPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtWinPassword.Location = New System.Drawing.Point(338, 98)
        Me.txtWinPassword.Name = "txtWinPassword"
        Me.txtWinPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtWinPassword.Size = New System.Drawing.Size(271, 26)
        Me.txtWinPassword.TabIndex = 20
        '
        'txtWinPassword2
        '
        Me.txtWinPassword2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtWinPassword2.Location = New System.Drawing.Point(338, 144)
        Me.txtWinPassword2.Name = "txtWinPassword2"
        Me.txtWinPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtWinPassword2.Size = New System.Drawing.Size(270, 26)
        Me.txtWinPassword2.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(192, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 20)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Verify Password"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button8.Location = New System.Drawing.Point(196, 206)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(210, 40)
        Me.Button8.TabIndex = 23
        Me.Button8.Text = "Enable Auto Login on PC Start"
        Me.Button8.UseVisualStyleBackColor = true
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button9.Location = New System.Drawing.Point(435, 206)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(208, 40)
        Me.Button9.TabIndex = 24
        Me.Button9.Text = "Disable Auto Login on PC Start"
        Me.Button9.UseVisualStyleBackColor = true
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TabControl1.Location = New System.Drawing.Point(2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(831, 400)
        Me.TabControl1.TabIndex = 37
        Me.TabControl1.Visible = false
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.Button11)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Controls.Add(Me.Button34)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Controls.Add(Me.Button14)
        Me.TabPage5.Controls.Add(Me.Button13)
        Me.TabPage5.Controls.Add(Me.Button33)
        Me.TabPage5.Controls.Add(Me.Panel2)
        Me.TabPage5.Controls.Add(Me.Button15)
        Me.TabPage5.Controls.Add(Me.Button32)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(823, 371)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Admin"
        '
        'Label36
        '
        Me.Label36.AutoSize = true
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(322, 214)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(239, 16)
        Me.Label36.TabIndex = 161
        Me.Label36.Text = "Admin Panel Username and Password"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.DimGray
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button34.ForeColor = System.Drawing.Color.Black
        Me.Button34.Location = New System.Drawing.Point(29, 222)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(100, 45)
        Me.Button34.TabIndex = 160
        Me.Button34.Text = "Restart PC"
        Me.Button34.UseVisualStyleBackColor = false
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(428, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(362, 182)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Current User System Information. (Read Only)"
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(196, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(122, 16)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "Current WorkGroup"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox8.Location = New System.Drawing.Point(199, 89)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = true
        Me.TextBox8.Size = New System.Drawing.Size(145, 26)
        Me.TextBox8.TabIndex = 44
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(19, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(146, 16)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "Connected to Network?"
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(17, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 16)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "Current Domain"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox9.Location = New System.Drawing.Point(20, 139)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = true
        Me.TextBox9.Size = New System.Drawing.Size(145, 26)
        Me.TextBox9.TabIndex = 45
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox7.Location = New System.Drawing.Point(21, 89)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = true
        Me.TextBox7.Size = New System.Drawing.Size(145, 26)
        Me.TextBox7.TabIndex = 41
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(216, 88)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(145, 45)
        Me.Button14.TabIndex = 77
        Me.Button14.TabStop = false
        Me.Button14.Text = "Enable UAC Prompt"
        Me.Button14.UseVisualStyleBackColor = false
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.DimGray
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(26, 22)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(335, 45)
        Me.Button13.TabIndex = 112
        Me.Button13.TabStop = false
        Me.Button13.Text = "Re-Start Program as different Windows Admin User"
        Me.Button13.UseVisualStyleBackColor = false
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.DimGray
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Black
        Me.Button33.Location = New System.Drawing.Point(29, 152)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(100, 45)
        Me.Button33.TabIndex = 158
        Me.Button33.Text = "Log off user"
        Me.Button33.UseVisualStyleBackColor = false
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.TextBox12)
        Me.Panel2.Controls.Add(Me.TextBox13)
        Me.Panel2.Location = New System.Drawing.Point(241, 240)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(362, 93)
        Me.Panel2.TabIndex = 63
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label33.AutoSize = true
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(30, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 16)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "New Username:"
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = true
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(30, 56)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(101, 16)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "New Password:"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(216, 152)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(145, 45)
        Me.Button15.TabIndex = 78
        Me.Button15.TabStop = false
        Me.Button15.Text = "Disable UAC Prompt"
        Me.Button15.UseVisualStyleBackColor = false
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.DimGray
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.Location = New System.Drawing.Point(26, 88)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(103, 45)
        Me.Button32.TabIndex = 159
        Me.Button32.Text = "Shut down PC"
        Me.Button32.UseVisualStyleBackColor = false
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.WindowsOSK)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(823, 371)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1 - Windows User Account Control"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox18.Location = New System.Drawing.Point(176, 298)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(503, 26)
        Me.TextBox18.TabIndex = 254
        Me.TextBox18.Text = "C:\Program Files\Common Files\microsoft shared\ink\TabTip.exe"
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.keyboard__1_
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Location = New System.Drawing.Point(730, 310)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(62, 42)
        Me.Button10.TabIndex = 53
        Me.Button10.UseVisualStyleBackColor = true
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(400, 55)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(415, 224)
        Me.RichTextBox1.TabIndex = 52
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label37
        '
        Me.Label37.AutoSize = true
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label37.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label37.Location = New System.Drawing.Point(396, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(165, 20)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "Important information."
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.Location = New System.Drawing.Point(253, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(318, 24)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Create a new Windows user account"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtWinUserName)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtWinPassword)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtWinPassword2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(823, 371)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2 - Auto login Windows user on PC start"
        '
        'Label39
        '
        Me.Label39.AutoSize = true
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label39.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label39.Location = New System.Drawing.Point(29, 269)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(614, 24)
        Me.Label39.TabIndex = 44
        Me.Label39.Text = "Windows 8, 10 Auto Logon User:  Please visit our website for instructions"
        '
        'Label38
        '
        Me.Label38.AutoSize = true
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label38.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label38.Location = New System.Drawing.Point(29, 212)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 24)
        Me.Label38.TabIndex = 43
        Me.Label38.Text = "Windows 7"
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(180, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(466, 24)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Automatically login a Windows user when the PC starts"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Button36)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Button37)
        Me.TabPage3.Controls.Add(Me.Button35)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Me.TextBox5)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(823, 371)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3 - Zalsarix Start Options"
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button7.Location = New System.Drawing.Point(455, 208)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(282, 40)
        Me.Button7.TabIndex = 48
        Me.Button7.Text = "Enable Zalsarix Desktop Lock Shell Mode"
        Me.Button7.UseVisualStyleBackColor = true
        '
        'Label40
        '
        Me.Label40.AutoSize = true
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label40.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label40.Location = New System.Drawing.Point(189, 323)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(504, 16)
        Me.Label40.TabIndex = 45
        Me.Label40.Text = "You can apply shell mode to a single Windows user only and not the PC."
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label18.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label18.Location = New System.Drawing.Point(202, 178)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(464, 20)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "Do not apply Shell mode under your main admin account!"
        '
        'Button37
        '
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button37.Location = New System.Drawing.Point(306, 261)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(265, 40)
        Me.Button37.TabIndex = 43
        Me.Button37.Text = "Disable Zalsarix Shell Mode"
        Me.Button37.UseVisualStyleBackColor = true
        '
        'Button35
        '
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button35.Location = New System.Drawing.Point(118, 208)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(265, 40)
        Me.Button35.TabIndex = 40
        Me.Button35.Text = "Enable Zalsarix Standard Shell Mode"
        Me.Button35.UseVisualStyleBackColor = true
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(234, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(394, 24)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Automatically start Zalsarix when the PC starts"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.CheckBox24)
        Me.TabPage4.Controls.Add(Me.Button38)
        Me.TabPage4.Controls.Add(Me.CheckBox18)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Button16)
        Me.TabPage4.Controls.Add(Me.Button17)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Button30)
        Me.TabPage4.Controls.Add(Me.Button24)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Button23)
        Me.TabPage4.Controls.Add(Me.Button22)
        Me.TabPage4.Controls.Add(Me.Button29)
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Button28)
        Me.TabPage4.Controls.Add(Me.Button27)
        Me.TabPage4.Controls.Add(Me.Button26)
        Me.TabPage4.Controls.Add(Me.Button20)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Button25)
        Me.TabPage4.Controls.Add(Me.Button19)
        Me.TabPage4.Controls.Add(Me.Panel3)
        Me.TabPage4.Controls.Add(Me.PictureBox15)
        Me.TabPage4.Controls.Add(Me.PictureBox16)
        Me.TabPage4.Controls.Add(Me.PictureBox17)
        Me.TabPage4.Controls.Add(Me.PictureBox7)
        Me.TabPage4.Controls.Add(Me.PictureBox8)
        Me.TabPage4.Controls.Add(Me.PictureBox9)
        Me.TabPage4.Controls.Add(Me.PictureBox18)
        Me.TabPage4.Controls.Add(Me.PictureBox10)
        Me.TabPage4.Controls.Add(Me.CheckBox17)
        Me.TabPage4.Controls.Add(Me.CheckBox23)
        Me.TabPage4.Controls.Add(Me.CheckBox16)
        Me.TabPage4.Controls.Add(Me.CheckBox22)
        Me.TabPage4.Controls.Add(Me.CheckBox21)
        Me.TabPage4.Controls.Add(Me.CheckBox15)
        Me.TabPage4.Controls.Add(Me.CheckBox20)
        Me.TabPage4.Controls.Add(Me.CheckBox14)
        Me.TabPage4.Controls.Add(Me.CheckBox13)
        Me.TabPage4.Controls.Add(Me.CheckBox19)
        Me.TabPage4.Controls.Add(Me.CheckBox12)
        Me.TabPage4.Controls.Add(Me.CheckBox11)
        Me.TabPage4.Controls.Add(Me.PictureBox12)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.PictureBox13)
        Me.TabPage4.Controls.Add(Me.PictureBox5)
        Me.TabPage4.Controls.Add(Me.PictureBox14)
        Me.TabPage4.Controls.Add(Me.PictureBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(823, 371)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Win7/8 Ctrl+Alt+Del"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = true
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(41, 338)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(465, 16)
        Me.Label13.TabIndex = 194
        Me.Label13.Text = "To allow any changes please change the Windows user temporarily to Admin"
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label30.AutoSize = true
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(40, 314)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(494, 16)
        Me.Label30.TabIndex = 193
        Me.Label30.Text = "Changing Windows 7/8 Ctrl+Alt+Del  Options can be applied to an Admin user only!"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = true
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(379, 289)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(295, 16)
        Me.Label19.TabIndex = 191
        Me.Label19.Text = "Press CTRL+ALT+DEL to see changes instantly."
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = true
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label28.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label28.Location = New System.Drawing.Point(41, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(113, 16)
        Me.Label28.TabIndex = 160
        Me.Label28.Text = "Hide/Show ALL"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Silver
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(301, 15)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(50, 25)
        Me.Button16.TabIndex = 140
        Me.Button16.TabStop = false
        Me.Button16.Text = "Show "
        Me.Button16.UseVisualStyleBackColor = false
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.DimGray
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(195, 15)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(50, 25)
        Me.Button17.TabIndex = 141
        Me.Button17.TabStop = false
        Me.Button17.Text = "Hide "
        Me.Button17.UseVisualStyleBackColor = false
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = true
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(40, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 13)
        Me.Label31.TabIndex = 162
        Me.Label31.Text = "Also locks Win+L"
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = true
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label26.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label26.Location = New System.Drawing.Point(41, 266)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(151, 16)
        Me.Label26.TabIndex = 159
        Me.Label26.Text = "Shut Down PC Button"
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Silver
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(301, 255)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(50, 25)
        Me.Button30.TabIndex = 158
        Me.Button30.TabStop = false
        Me.Button30.Text = "Show"
        Me.Button30.UseVisualStyleBackColor = false
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Silver
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(195, 255)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(50, 25)
        Me.Button24.TabIndex = 157
        Me.Button24.TabStop = false
        Me.Button24.Text = "Hide"
        Me.Button24.UseVisualStyleBackColor = false
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = true
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label25.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label25.Location = New System.Drawing.Point(40, 226)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(144, 16)
        Me.Label25.TabIndex = 156
        Me.Label25.Text = "Start Task Manager"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Silver
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(301, 215)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(50, 25)
        Me.Button23.TabIndex = 155
        Me.Button23.TabStop = false
        Me.Button23.Text = "Show"
        Me.Button23.UseVisualStyleBackColor = false
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Silver
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(195, 215)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(50, 25)
        Me.Button22.TabIndex = 154
        Me.Button22.TabStop = false
        Me.Button22.Text = "Hide"
        Me.Button22.UseVisualStyleBackColor = false
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Silver
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(301, 175)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(50, 25)
        Me.Button29.TabIndex = 153
        Me.Button29.TabStop = false
        Me.Button29.Text = "Show"
        Me.Button29.UseVisualStyleBackColor = false
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Silver
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(195, 175)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(50, 25)
        Me.Button21.TabIndex = 152
        Me.Button21.TabStop = false
        Me.Button21.Text = "Hide"
        Me.Button21.UseVisualStyleBackColor = false
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = true
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label24.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label24.Location = New System.Drawing.Point(40, 186)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(145, 16)
        Me.Label24.TabIndex = 151
        Me.Label24.Text = "Change a password"
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Silver
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(301, 135)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(50, 25)
        Me.Button28.TabIndex = 150
        Me.Button28.TabStop = false
        Me.Button28.Text = "Show"
        Me.Button28.UseVisualStyleBackColor = false
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Silver
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(195, 135)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(50, 25)
        Me.Button27.TabIndex = 149
        Me.Button27.TabStop = false
        Me.Button27.Text = "Hide"
        Me.Button27.UseVisualStyleBackColor = false
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Silver
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(301, 95)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(50, 25)
        Me.Button26.TabIndex = 148
        Me.Button26.TabStop = false
        Me.Button26.Text = "Show"
        Me.Button26.UseVisualStyleBackColor = false
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.DimGray
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(195, 95)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 25)
        Me.Button20.TabIndex = 147
        Me.Button20.TabStop = false
        Me.Button20.Text = "Hide"
        Me.Button20.UseVisualStyleBackColor = false
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = true
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label23.Location = New System.Drawing.Point(40, 146)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 16)
        Me.Label23.TabIndex = 146
        Me.Label23.Text = "Log off"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = true
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label22.Location = New System.Drawing.Point(41, 106)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(89, 16)
        Me.Label22.TabIndex = 145
        Me.Label22.Text = "Switch User"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = true
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(41, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(137, 16)
        Me.Label20.TabIndex = 144
        Me.Label20.Text = "Lock this computer"
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.DimGray
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(195, 55)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(50, 25)
        Me.Button25.TabIndex = 143
        Me.Button25.TabStop = false
        Me.Button25.Text = "Hide"
        Me.Button25.UseVisualStyleBackColor = false
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Silver
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(301, 55)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(50, 25)
        Me.Button19.TabIndex = 142
        Me.Button19.TabStop = false
        Me.Button19.Text = "Show"
        Me.Button19.UseVisualStyleBackColor = false
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.Win7_Shutdown1
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Location = New System.Drawing.Point(382, 13)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(421, 266)
        Me.Panel3.TabIndex = 192
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.ok
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox14.Location = New System.Drawing.Point(261, 99)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 165
        Me.PictureBox14.TabStop = false
        Me.PictureBox14.Visible = false
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.ok
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox15.Location = New System.Drawing.Point(261, 139)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 166
        Me.PictureBox15.TabStop = false
        Me.PictureBox15.Visible = false
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.ok
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox16.Location = New System.Drawing.Point(261, 179)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 167
        Me.PictureBox16.TabStop = false
        Me.PictureBox16.Visible = false
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.ok
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox17.Location = New System.Drawing.Point(261, 219)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 168
        Me.PictureBox17.TabStop = false
        Me.PictureBox17.Visible = false
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.warning_icon
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Location = New System.Drawing.Point(261, 99)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 186
        Me.PictureBox6.TabStop = false
        Me.PictureBox6.Visible = false
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.warning_icon
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.Location = New System.Drawing.Point(261, 139)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 187
        Me.PictureBox7.TabStop = false
        Me.PictureBox7.Visible = false
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.warning_icon
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(261, 179)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 188
        Me.PictureBox8.TabStop = false
        Me.PictureBox8.Visible = false
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.warning_icon
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(261, 219)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 189
        Me.PictureBox9.TabStop = false
        Me.PictureBox9.Visible = false
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.ok
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox13.Location = New System.Drawing.Point(261, 57)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 164
        Me.PictureBox13.TabStop = false
        Me.PictureBox13.Visible = false
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.warning_icon
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(261, 57)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 185
        Me.PictureBox5.TabStop = false
        Me.PictureBox5.Visible = false
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.ok
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox12.Location = New System.Drawing.Point(261, 18)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 163
        Me.PictureBox12.TabStop = false
        Me.PictureBox12.Visible = false
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.warning_icon
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(261, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 184
        Me.PictureBox4.TabStop = false
        Me.PictureBox4.Visible = false
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.ok
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox18.Location = New System.Drawing.Point(261, 259)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 169
        Me.PictureBox18.TabStop = false
        Me.PictureBox18.Visible = false
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.warning_icon
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(261, 259)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(23, 20)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 190
        Me.PictureBox10.TabStop = false
        Me.PictureBox10.Visible = false
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(837, 408)
        Me.Panel1.TabIndex = 113
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = true
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label35.Location = New System.Drawing.Point(254, 361)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(358, 20)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "Incorrect username or Password. Please try again"
        Me.Label35.Visible = false
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Button18)
        Me.GroupBox2.Controls.Add(Me.Button31)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(240, 110)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(372, 236)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Zalsarix Admin"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = true
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Location = New System.Drawing.Point(114, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(149, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Default is empty . Press Login."
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = true
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label27.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.Location = New System.Drawing.Point(104, 57)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(169, 13)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "No username or password needed"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = true
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(81, 88)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 16)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Username:"
        '
        'Button18
        '
        Me.Button18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button18.BackColor = System.Drawing.Color.Silver
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(245, 183)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 30)
        Me.Button18.TabIndex = 5
        Me.Button18.TabStop = false
        Me.Button18.Text = "Cancel"
        Me.Button18.UseVisualStyleBackColor = false
        '
        'Button31
        '
        Me.Button31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button31.BackColor = System.Drawing.Color.Silver
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(117, 183)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(80, 30)
        Me.Button31.TabIndex = 4
        Me.Button31.TabStop = false
        Me.Button31.Text = "Login"
        Me.Button31.UseVisualStyleBackColor = false
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox10.Location = New System.Drawing.Point(178, 82)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(147, 26)
        Me.TextBox10.TabIndex = 0
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox11.Location = New System.Drawing.Point(178, 135)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox11.Size = New System.Drawing.Size(147, 26)
        Me.TextBox11.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = true
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(81, 141)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(71, 16)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Password:"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.zalsarixsitelogo
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(290, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(275, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 55
        Me.PictureBox2.TabStop = false
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "username", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox12.Location = New System.Drawing.Point(147, 15)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(174, 26)
        Me.TextBox12.TabIndex = 9
        Me.TextBox12.TabStop = false
        Me.TextBox12.Text = My.MySettings.Default.username
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "password", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox13.Location = New System.Drawing.Point(147, 50)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox13.Size = New System.Drawing.Size(174, 26)
        Me.TextBox13.TabIndex = 10
        Me.TextBox13.TabStop = false
        Me.TextBox13.Text = My.MySettings.Default.password
        '
        'WindowsOSK
        '
        Me.WindowsOSK.AutoSize = true
        Me.WindowsOSK.Checked = My.MySettings.Default.OSKYES
        Me.WindowsOSK.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OSKYES", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindowsOSK.Location = New System.Drawing.Point(19, 303)
        Me.WindowsOSK.Name = "WindowsOSK"
        Me.WindowsOSK.Size = New System.Drawing.Size(140, 20)
        Me.WindowsOSK.TabIndex = 54
        Me.WindowsOSK.Text = "Use Windows OSK"
        Me.WindowsOSK.UseVisualStyleBackColor = true
        '
        'Button5
        '
        Me.Button5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ZalsarixDesktopLockButtonConfig", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button5.Location = New System.Drawing.Point(17, 109)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(285, 40)
        Me.Button5.TabIndex = 47
        Me.Button5.Text = My.MySettings.Default.ZalsarixDesktopLockButtonConfig
        Me.Button5.UseVisualStyleBackColor = true
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ZalsarixDesktopLock", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox6.Location = New System.Drawing.Point(318, 115)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(499, 26)
        Me.TextBox6.TabIndex = 46
        Me.TextBox6.Text = My.MySettings.Default.ZalsarixDesktopLock
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ZalsarixStandard", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox5.Location = New System.Drawing.Point(318, 51)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(499, 26)
        Me.TextBox5.TabIndex = 25
        Me.TextBox5.Text = My.MySettings.Default.ZalsarixStandard
        '
        'Button6
        '
        Me.Button6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ZalsarixStandardButtonConfig", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button6.Location = New System.Drawing.Point(17, 45)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(278, 40)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = My.MySettings.Default.ZalsarixStandardButtonConfig
        Me.Button6.UseVisualStyleBackColor = true
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = true
        Me.CheckBox18.Checked = My.MySettings.Default.checkbox18
        Me.CheckBox18.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox18", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox18.Location = New System.Drawing.Point(563, 192)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox18.TabIndex = 177
        Me.CheckBox18.Text = "C18"
        Me.CheckBox18.UseVisualStyleBackColor = true
        Me.CheckBox18.Visible = false
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = true
        Me.CheckBox24.Checked = My.MySettings.Default.checkbox24
        Me.CheckBox24.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox24", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox24.Location = New System.Drawing.Point(633, 180)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox24.TabIndex = 183
        Me.CheckBox24.Text = "C24"
        Me.CheckBox24.UseVisualStyleBackColor = true
        Me.CheckBox24.Visible = false
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = true
        Me.CheckBox17.Checked = My.MySettings.Default.checkbox17
        Me.CheckBox17.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox17", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox17.Location = New System.Drawing.Point(423, 244)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox17.TabIndex = 176
        Me.CheckBox17.Text = "C17"
        Me.CheckBox17.UseVisualStyleBackColor = true
        Me.CheckBox17.Visible = false
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = true
        Me.CheckBox23.Checked = My.MySettings.Default.checkbox23
        Me.CheckBox23.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox23", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox23.Location = New System.Drawing.Point(507, 246)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox23.TabIndex = 182
        Me.CheckBox23.Text = "C23"
        Me.CheckBox23.UseVisualStyleBackColor = true
        Me.CheckBox23.Visible = false
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = true
        Me.CheckBox16.Checked = My.MySettings.Default.checkbox16
        Me.CheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox16", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox16.Location = New System.Drawing.Point(423, 199)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox16.TabIndex = 175
        Me.CheckBox16.Text = "C16"
        Me.CheckBox16.UseVisualStyleBackColor = true
        Me.CheckBox16.Visible = false
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = true
        Me.CheckBox22.Checked = My.MySettings.Default.checkbox22
        Me.CheckBox22.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox22", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox22.Location = New System.Drawing.Point(507, 199)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox22.TabIndex = 181
        Me.CheckBox22.Text = "C22"
        Me.CheckBox22.UseVisualStyleBackColor = true
        Me.CheckBox22.Visible = false
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = true
        Me.CheckBox21.Checked = My.MySettings.Default.checkbox21
        Me.CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox21", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox21.Location = New System.Drawing.Point(507, 154)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox21.TabIndex = 180
        Me.CheckBox21.Text = "C21"
        Me.CheckBox21.UseVisualStyleBackColor = true
        Me.CheckBox21.Visible = false
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = true
        Me.CheckBox15.Checked = My.MySettings.Default.checkbox15
        Me.CheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox15", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox15.Location = New System.Drawing.Point(423, 154)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox15.TabIndex = 174
        Me.CheckBox15.Text = "C15"
        Me.CheckBox15.UseVisualStyleBackColor = true
        Me.CheckBox15.Visible = false
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = true
        Me.CheckBox20.Checked = My.MySettings.Default.checkbox20
        Me.CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox20", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox20.Location = New System.Drawing.Point(507, 106)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox20.TabIndex = 179
        Me.CheckBox20.Text = "C20"
        Me.CheckBox20.UseVisualStyleBackColor = true
        Me.CheckBox20.Visible = false
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = true
        Me.CheckBox14.Checked = My.MySettings.Default.checkbox14
        Me.CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox14", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox14.Location = New System.Drawing.Point(423, 106)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox14.TabIndex = 173
        Me.CheckBox14.Text = "C14"
        Me.CheckBox14.UseVisualStyleBackColor = true
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = true
        Me.CheckBox13.Checked = My.MySettings.Default.checkbox13
        Me.CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox13", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox13.Location = New System.Drawing.Point(423, 56)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox13.TabIndex = 172
        Me.CheckBox13.Text = "C13"
        Me.CheckBox13.UseVisualStyleBackColor = true
        Me.CheckBox13.Visible = false
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = true
        Me.CheckBox19.Checked = My.MySettings.Default.checkbox19
        Me.CheckBox19.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox19", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox19.Location = New System.Drawing.Point(507, 56)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox19.TabIndex = 178
        Me.CheckBox19.Text = "C19"
        Me.CheckBox19.UseVisualStyleBackColor = true
        Me.CheckBox19.Visible = false
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = true
        Me.CheckBox12.Checked = My.MySettings.Default.checkbox12
        Me.CheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox12", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox12.Location = New System.Drawing.Point(507, 20)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox12.TabIndex = 171
        Me.CheckBox12.Text = "SALL"
        Me.CheckBox12.UseVisualStyleBackColor = true
        Me.CheckBox12.Visible = false
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = true
        Me.CheckBox11.Checked = My.MySettings.Default.checkbox11
        Me.CheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "checkbox11", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox11.Location = New System.Drawing.Point(423, 18)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(60, 20)
        Me.CheckBox11.TabIndex = 170
        Me.CheckBox11.Text = "HALL"
        Me.CheckBox11.UseVisualStyleBackColor = true
        Me.CheckBox11.Visible = false
        '
        'Button11
        '
        Me.Button11.BackgroundImage = My.Resources.Resources.keyboard__1_
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Location = New System.Drawing.Point(730, 310)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(62, 42)
        Me.Button11.TabIndex = 162
        Me.Button11.UseVisualStyleBackColor = true
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.keyboard__1_
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Location = New System.Drawing.Point(730, 310)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(62, 42)
        Me.Button12.TabIndex = 54
        Me.Button12.UseVisualStyleBackColor = true
        '
        'Button36
        '
        Me.Button36.BackgroundImage = My.Resources.Resources.keyboard__1_
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button36.Location = New System.Drawing.Point(730, 310)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(62, 42)
        Me.Button36.TabIndex = 54
        Me.Button36.UseVisualStyleBackColor = true
        '
        'Button38
        '
        Me.Button38.BackgroundImage = My.Resources.Resources.keyboard__1_
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button38.Location = New System.Drawing.Point(730, 310)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(62, 42)
        Me.Button38.TabIndex = 195
        Me.Button38.UseVisualStyleBackColor = true
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(16, 331)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(301, 16)
        Me.Label4.TabIndex = 255
        Me.Label4.Text = "Applies to DrariLix only!"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(837, 408)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DrariLix "
        Me.TopMost = true
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage5.ResumeLayout(false)
        Me.TabPage5.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage1.PerformLayout
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage2.PerformLayout
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage3.PerformLayout
        Me.TabPage4.ResumeLayout(false)
        Me.TabPage4.PerformLayout
        CType(Me.PictureBox14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox10,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
End Class
