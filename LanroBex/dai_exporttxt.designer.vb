Partial Class Dai_exporttxt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btopen = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Txtdir = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btback2 = New System.Windows.Forms.Button
        Me.btback1 = New System.Windows.Forms.Button
        Me.btadd2 = New System.Windows.Forms.Button
        Me.btadd1 = New System.Windows.Forms.Button
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.comboBox2 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtaciiback = New System.Windows.Forms.TextBox
        Me.txtChboxback = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtaciifont = New System.Windows.Forms.TextBox
        Me.txtChboxfont = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtsingle = New System.Windows.Forms.RadioButton
        Me.txtRdascii = New System.Windows.Forms.RadioButton
        Me.txtChboxmidle = New System.Windows.Forms.CheckBox
        Me.txtaciimidle = New System.Windows.Forms.TextBox
        Me.txtsendtext = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btopen)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Txtdir)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(485, 59)
        Me.Panel1.TabIndex = 0
        '
        'btopen
        '
        Me.btopen.Location = New System.Drawing.Point(341, 12)
        Me.btopen.Name = "btopen"
        Me.btopen.Size = New System.Drawing.Size(75, 23)
        Me.btopen.TabIndex = 3
        Me.btopen.Text = "Save as..."
        Me.btopen.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(44, 34)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Open file after export "
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Txtdir
        '
        Me.Txtdir.BackColor = System.Drawing.Color.White
        Me.Txtdir.Location = New System.Drawing.Point(44, 12)
        Me.Txtdir.Name = "Txtdir"
        Me.Txtdir.ReadOnly = True
        Me.Txtdir.Size = New System.Drawing.Size(291, 20)
        Me.Txtdir.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(485, 221)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.RadioButton4)
        Me.TabPage1.Controls.Add(Me.RadioButton3)
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(477, 192)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "File Type"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(115, 25)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "CSV File"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(115, 59)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "MS Word"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(32, 59)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "MS Excel"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(32, 25)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Text File"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.btback2)
        Me.TabPage2.Controls.Add(Me.btback1)
        Me.TabPage2.Controls.Add(Me.btadd2)
        Me.TabPage2.Controls.Add(Me.btadd1)
        Me.TabPage2.Controls.Add(Me.ListBox2)
        Me.TabPage2.Controls.Add(Me.ListBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(477, 192)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Fields"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btback2
        '
        Me.btback2.Location = New System.Drawing.Point(208, 146)
        Me.btback2.Name = "btback2"
        Me.btback2.Size = New System.Drawing.Size(27, 23)
        Me.btback2.TabIndex = 5
        Me.btback2.Text = "<<"
        Me.btback2.UseVisualStyleBackColor = True
        '
        'btback1
        '
        Me.btback1.Location = New System.Drawing.Point(208, 117)
        Me.btback1.Name = "btback1"
        Me.btback1.Size = New System.Drawing.Size(27, 23)
        Me.btback1.TabIndex = 4
        Me.btback1.Text = "<"
        Me.btback1.UseVisualStyleBackColor = True
        '
        'btadd2
        '
        Me.btadd2.Location = New System.Drawing.Point(208, 35)
        Me.btadd2.Name = "btadd2"
        Me.btadd2.Size = New System.Drawing.Size(27, 23)
        Me.btadd2.TabIndex = 3
        Me.btadd2.Text = ">>"
        Me.btadd2.UseVisualStyleBackColor = True
        '
        'btadd1
        '
        Me.btadd1.Location = New System.Drawing.Point(208, 6)
        Me.btadd1.Name = "btadd1"
        Me.btadd1.Size = New System.Drawing.Size(27, 23)
        Me.btadd1.TabIndex = 2
        Me.btadd1.Text = ">"
        Me.btadd1.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.White
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListBox2.ForeColor = System.Drawing.Color.Blue
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(256, 3)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(218, 186)
        Me.ListBox2.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.White
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(3, 3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(199, 186)
        Me.ListBox1.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.CheckBox2)
        Me.TabPage4.Controls.Add(Me.TextBox6)
        Me.TabPage4.Controls.Add(Me.comboBox2)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(477, 192)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Data Format"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(155, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.Text = "000000"
        Me.TextBox1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Employee No."
        Me.Label3.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(142, 96)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.Text = "extract date and time"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(155, 60)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(128, 20)
        Me.TextBox6.TabIndex = 11
        Me.TextBox6.Text = "dd/MM/yyyy HH:mm"
        '
        'comboBox2
        '
        Me.comboBox2.Enabled = False
        Me.comboBox2.Location = New System.Drawing.Point(236, 149)
        Me.comboBox2.Name = "comboBox2"
        Me.comboBox2.Size = New System.Drawing.Size(100, 20)
        Me.comboBox2.TabIndex = 10
        Me.comboBox2.Text = "HH:mm"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(236, 123)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 9
        Me.TextBox2.Text = "dd/MM/yyyy"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(155, 23)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.Text = "000000"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(37, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Date and Time Format"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Location = New System.Drawing.Point(139, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Time Format"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Location = New System.Drawing.Point(139, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Date Format"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Numeric"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.RadioButton8)
        Me.TabPage3.Controls.Add(Me.RadioButton7)
        Me.TabPage3.Controls.Add(Me.RadioButton6)
        Me.TabPage3.Controls.Add(Me.RadioButton5)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(477, 192)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Option Format"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(22, 85)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton8.TabIndex = 10
        Me.RadioButton8.Tag = ""
        Me.RadioButton8.Text = "Custom"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(22, 60)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(27, 17)
        Me.RadioButton7.TabIndex = 9
        Me.RadioButton7.Tag = ""
        Me.RadioButton7.Text = "'"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(22, 37)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton6.TabIndex = 8
        Me.RadioButton6.Text = "Commas (,)"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(22, 14)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton5.TabIndex = 7
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "TAB"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(31, 252)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "ค่าเริ่มต้น 00001 yyyy/MM/dd  HH:mm"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtaciiback)
        Me.GroupBox4.Controls.Add(Me.txtChboxback)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(183, 135)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 53)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Back Symbol"
        '
        'txtaciiback
        '
        Me.txtaciiback.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtaciiback.Location = New System.Drawing.Point(58, 25)
        Me.txtaciiback.MaxLength = 10
        Me.txtaciiback.Name = "txtaciiback"
        Me.txtaciiback.Size = New System.Drawing.Size(134, 22)
        Me.txtaciiback.TabIndex = 0
        Me.txtaciiback.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChboxback
        '
        Me.txtChboxback.AutoSize = True
        Me.txtChboxback.Location = New System.Drawing.Point(58, 10)
        Me.txtChboxback.Name = "txtChboxback"
        Me.txtChboxback.Size = New System.Drawing.Size(86, 17)
        Me.txtChboxback.TabIndex = 1
        Me.txtChboxback.Text = "Back symbol"
        Me.txtChboxback.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtaciifont)
        Me.GroupBox3.Controls.Add(Me.txtChboxfont)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(183, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(269, 62)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Front Sysbol"
        '
        'txtaciifont
        '
        Me.txtaciifont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtaciifont.Location = New System.Drawing.Point(58, 31)
        Me.txtaciifont.MaxLength = 10
        Me.txtaciifont.Name = "txtaciifont"
        Me.txtaciifont.Size = New System.Drawing.Size(134, 22)
        Me.txtaciifont.TabIndex = 0
        Me.txtaciifont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChboxfont
        '
        Me.txtChboxfont.AutoSize = True
        Me.txtChboxfont.Location = New System.Drawing.Point(58, 15)
        Me.txtChboxfont.Name = "txtChboxfont"
        Me.txtChboxfont.Size = New System.Drawing.Size(88, 17)
        Me.txtChboxfont.TabIndex = 1
        Me.txtChboxfont.Text = "Front symbol "
        Me.txtChboxfont.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtsingle)
        Me.GroupBox8.Controls.Add(Me.txtRdascii)
        Me.GroupBox8.Controls.Add(Me.txtChboxmidle)
        Me.GroupBox8.Controls.Add(Me.txtaciimidle)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Location = New System.Drawing.Point(183, 65)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(269, 71)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Midle Symbol"
        '
        'txtsingle
        '
        Me.txtsingle.AutoSize = True
        Me.txtsingle.Location = New System.Drawing.Point(175, 19)
        Me.txtsingle.Name = "txtsingle"
        Me.txtsingle.Size = New System.Drawing.Size(56, 17)
        Me.txtsingle.TabIndex = 3
        Me.txtsingle.Text = "Space"
        Me.txtsingle.UseVisualStyleBackColor = True
        '
        'txtRdascii
        '
        Me.txtRdascii.AutoSize = True
        Me.txtRdascii.Checked = True
        Me.txtRdascii.Location = New System.Drawing.Point(108, 20)
        Me.txtRdascii.Name = "txtRdascii"
        Me.txtRdascii.Size = New System.Drawing.Size(56, 17)
        Me.txtRdascii.TabIndex = 2
        Me.txtRdascii.TabStop = True
        Me.txtRdascii.Text = "Sysbol"
        Me.txtRdascii.UseVisualStyleBackColor = True
        '
        'txtChboxmidle
        '
        Me.txtChboxmidle.AutoSize = True
        Me.txtChboxmidle.Location = New System.Drawing.Point(20, 20)
        Me.txtChboxmidle.Name = "txtChboxmidle"
        Me.txtChboxmidle.Size = New System.Drawing.Size(88, 17)
        Me.txtChboxmidle.TabIndex = 1
        Me.txtChboxmidle.Text = "Between info"
        Me.txtChboxmidle.UseVisualStyleBackColor = True
        '
        'txtaciimidle
        '
        Me.txtaciimidle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtaciimidle.Location = New System.Drawing.Point(58, 43)
        Me.txtaciimidle.MaxLength = 10
        Me.txtaciimidle.Name = "txtaciimidle"
        Me.txtaciimidle.Size = New System.Drawing.Size(134, 22)
        Me.txtaciimidle.TabIndex = 0
        Me.txtaciimidle.Text = "0"
        Me.txtaciimidle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtsendtext
        '
        Me.txtsendtext.Location = New System.Drawing.Point(368, 282)
        Me.txtsendtext.Name = "txtsendtext"
        Me.txtsendtext.Size = New System.Drawing.Size(117, 34)
        Me.txtsendtext.TabIndex = 119
        Me.txtsendtext.Text = "Start Export"
        Me.txtsendtext.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 303)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 120
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(4, 276)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 25)
        Me.Button1.TabIndex = 121
        Me.Button1.Text = "Format Default"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Dai_exporttxt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 316)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtsendtext)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dai_exporttxt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export file to file format"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btopen As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents btback2 As System.Windows.Forms.Button
    Friend WithEvents btback1 As System.Windows.Forms.Button
    Friend WithEvents btadd2 As System.Windows.Forms.Button
    Friend WithEvents btadd1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtsendtext As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
